' Stand-in for the java.util types that MPXJ (converted from Java) hands out and takes:
' Date (milliseconds since 1970 UTC), Calendar, TimeZone, Locale, UUID, List/ArrayList with their
' iterators, and Map/Set. Only the members the callers use.
Namespace java.util

    Public Class [Date]
        Implements IComparable
        Private Shared ReadOnly Epoch As New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)
        Private ReadOnly _ms As Long

        Public Sub New(ms As Long)
            _ms = ms
        End Sub

        Public Function getTime() As Long
            Return _ms
        End Function

        Public Function compareTo(other As [Date]) As System.Int32
            Return _ms.CompareTo(other._ms)
        End Function

        Private Function CompareTo1(obj As Object) As System.Int32 Implements IComparable.CompareTo
            Return compareTo(DirectCast(obj, [Date]))
        End Function

        Public Overrides Function Equals(obj As Object) As System.Boolean
            Return TypeOf obj Is [Date] AndAlso DirectCast(obj, [Date])._ms = _ms
        End Function

        Public Overrides Function GetHashCode() As System.Int32
            Return _ms.GetHashCode()
        End Function

        ''' <summary>The date for a wall-clock time of the local time zone.</summary>
        Friend Shared Function FromLocal(value As DateTime) As [Date]
            Dim utc = TimeZoneInfo.ConvertTimeToUtc(DateTime.SpecifyKind(value, DateTimeKind.Unspecified), TimeZoneInfo.Local)
            Return New [Date](CLng((utc - Epoch).TotalMilliseconds))
        End Function

        ''' <summary>The wall-clock time of the local time zone.</summary>
        Friend Function ToLocal() As DateTime
            Return DateTime.SpecifyKind(TimeZoneInfo.ConvertTimeFromUtc(Epoch.AddMilliseconds(_ms), TimeZoneInfo.Local), DateTimeKind.Unspecified)
        End Function

        Public Overrides Function ToString() As System.String
            Return ToLocal().ToString("yyyy-MM-ddTHH:mm:ss")
        End Function
    End Class

    Public Class TimeZone
        Private Shared ReadOnly Epoch As New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)

        Public Shared Function getDefault() As TimeZone
            Return New TimeZone
        End Function

        ''' <summary>Offset of the local time zone from UTC at the given instant, in milliseconds.</summary>
        Public Function getOffset(ms As Long) As System.Int32
            Return CInt(TimeZoneInfo.Local.GetUtcOffset(Epoch.AddMilliseconds(ms)).TotalMilliseconds)
        End Function
    End Class

    ''' <summary>A point in local time with Java's field numbers.</summary>
    Public Class Calendar
        Public Const DAY_OF_MONTH As System.Int32 = 5
        Public Const DAY_OF_WEEK As System.Int32 = 7
        Public Const HOUR_OF_DAY As System.Int32 = 11
        Public Const MINUTE As System.Int32 = 12
        Private _value As DateTime

        Public Shared Function getInstance() As Calendar
            Return New Calendar With {._value = DateTime.Now}
        End Function

        Public Sub setTime(value As [Date])
            _value = value.ToLocal()
        End Sub

        Public Function getTime() As [Date]
            Return [Date].FromLocal(_value)
        End Function

        Public Sub add(field As System.Int32, amount As System.Int32)
            Select Case field
                Case DAY_OF_MONTH, DAY_OF_WEEK : _value = _value.AddDays(amount)
                Case HOUR_OF_DAY : _value = _value.AddHours(amount)
                Case MINUTE : _value = _value.AddMinutes(amount)
                Case Else : Throw New ArgumentException("Calendar field " & field)
            End Select
        End Sub

        Public Function [get](field As System.Int32) As System.Int32
            Select Case field
                Case DAY_OF_MONTH : Return _value.Day
                Case DAY_OF_WEEK : Return CInt(_value.DayOfWeek) + 1 ' Sunday = 1
                Case HOUR_OF_DAY : Return _value.Hour
                Case MINUTE : Return _value.Minute
                Case Else : Throw New ArgumentException("Calendar field " & field)
            End Select
        End Function

        Public Sub [set](field As System.Int32, value As System.Int32)
            add(field, value - [get](field))
        End Sub
    End Class

    Public Class Locale
        Private ReadOnly _language As System.String

        Public Sub New(language As System.String)
            _language = If(language, "")
        End Sub

        Public Shared Function getDefault() As Locale
            Return New Locale(Globalization.CultureInfo.CurrentCulture.TwoLetterISOLanguageName)
        End Function

        Friend Function Culture() As Globalization.CultureInfo
            Try
                Return Globalization.CultureInfo.GetCultureInfo(_language)
            Catch ex As Globalization.CultureNotFoundException
                Return Globalization.CultureInfo.InvariantCulture
            End Try
        End Function
    End Class

    Public Class UUID
        Private ReadOnly _value As Guid

        Public Sub New(value As Guid)
            _value = value
        End Sub

        Public Shared Function randomUUID() As UUID
            Return New UUID(Guid.NewGuid())
        End Function

        Public Overrides Function toString() As System.String
            Return _value.ToString()
        End Function

        Public Function compareTo(other As UUID) As System.Int32
            Return System.String.CompareOrdinal(toString(), other.toString())
        End Function

        Public Overrides Function Equals(obj As Object) As System.Boolean
            Return TypeOf obj Is UUID AndAlso DirectCast(obj, UUID)._value = _value
        End Function

        Public Overrides Function GetHashCode() As System.Int32
            Return _value.GetHashCode()
        End Function
    End Class

    Public Interface Iterator
        Function hasNext() As System.Boolean
        Function [next]() As Object
    End Interface

    Public Interface ListIterator
        Inherits Iterator
    End Interface

    Public Interface [Set]
        Inherits IEnumerable
        Function iterator() As Iterator
    End Interface

    Public Interface List
        Inherits IEnumerable
        Function size() As System.Int32
        Function isEmpty() As System.Boolean
        Function [get](index As System.Int32) As Object
        Function add(item As Object) As System.Boolean
        Function remove(index As System.Int32) As Object
        Function iterator() As Iterator
        Function listIterator() As ListIterator
    End Interface

    Public Interface Map
        Function [get](key As Object) As Object
        Function keySet() As [Set]
    End Interface

    Public Class ArrayList
        Implements List, [Set]
        Protected ReadOnly Items As New Generic.List(Of Object)

        Public Function size() As System.Int32 Implements List.size
            Return Items.Count
        End Function

        Public Function isEmpty() As System.Boolean Implements List.isEmpty
            Return Items.Count = 0
        End Function

        Public Function [get](index As System.Int32) As Object Implements List.get
            Return Items(index)
        End Function

        Public Function add(item As Object) As System.Boolean Implements List.add
            Items.Add(item)
            Return True
        End Function

        Public Function remove(index As System.Int32) As Object Implements List.remove
            Dim item = Items(index)
            Items.RemoveAt(index)
            Return item
        End Function

        Public Function iterator() As Iterator Implements List.iterator, [Set].iterator
            Return New ListItr(Items)
        End Function

        Public Function listIterator() As ListIterator Implements List.listIterator
            Return New ListItr(Items)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function

        Private Class ListItr
            Implements ListIterator
            Private ReadOnly _items As Generic.List(Of Object)
            Private _pos As System.Int32

            Public Sub New(items As Generic.List(Of Object))
                _items = items
            End Sub

            Public Function hasNext() As System.Boolean Implements Iterator.hasNext
                Return _pos < _items.Count
            End Function

            Public Function [next]() As Object Implements Iterator.next
                _pos += 1
                Return _items(_pos - 1)
            End Function
        End Class
    End Class

    ''' <summary>A map that keeps its keys in the order they were put.</summary>
    Public Class HashMap
        Implements Map
        Private ReadOnly _keys As New ArrayList
        Private ReadOnly _values As New Dictionary(Of Object, Object)

        Public Function put(key As Object, value As Object) As Object
            Dim old As Object = Nothing
            If _values.TryGetValue(key, old) Then
                _values(key) = value
            Else
                _keys.add(key)
                _values.Add(key, value)
            End If
            Return old
        End Function

        Public Function [get](key As Object) As Object Implements Map.get
            Dim value As Object = Nothing
            _values.TryGetValue(key, value)
            Return value
        End Function

        Public Function keySet() As [Set] Implements Map.keySet
            Return _keys
        End Function
    End Class
End Namespace
