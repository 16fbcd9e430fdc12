' Stand-in for MPXJ's value types (net.sf.mpxj): Duration, TimeUnit, Rate, DateRange, Day and the
' small enumerations (ResourceType, RelationType, TaskMode, Priority, AccrueType, BookingType, FieldTypeClass,
' mpp.TimescaleUnits), with the members the callers use.
Namespace net.sf.mpxj

    ''' <summary>A named value with a number, as Java enumerations are.</summary>
    Public MustInherit Class NamedValue
        Private ReadOnly _name As String
        Private ReadOnly _value As Integer

        Protected Sub New(name As String, value As Integer)
            _name = name
            _value = value
        End Sub

        Public Function name() As String
            Return _name
        End Function

        Public Function getValue() As Integer
            Return _value
        End Function

        Public Function compareTo(other As NamedValue) As Integer
            Return _value.CompareTo(other._value)
        End Function

        Public Overrides Function ToString() As String
            Return _name
        End Function

        Friend Shared Function ByValue(Of T As NamedValue)(values As T(), value As Integer) As T
            Return values.FirstOrDefault(Function(v) v._value = value)
        End Function
    End Class

    Public Class TimeUnit
        Inherits NamedValue
        Public Shared ReadOnly MINUTES As New TimeUnit("MINUTES", 0, "m")
        Public Shared ReadOnly HOURS As New TimeUnit("HOURS", 1, "h")
        Public Shared ReadOnly DAYS As New TimeUnit("DAYS", 2, "d")
        Public Shared ReadOnly WEEKS As New TimeUnit("WEEKS", 3, "w")
        Public Shared ReadOnly MONTHS As New TimeUnit("MONTHS", 4, "mo")
        Friend Shared ReadOnly All As TimeUnit() = {MINUTES, HOURS, DAYS, WEEKS, MONTHS}
        Private ReadOnly _abbreviation As String

        Private Sub New(name As String, value As Integer, abbreviation As String)
            MyBase.New(name, value)
            _abbreviation = abbreviation
        End Sub

        ''' <summary>The unit's short name: m, h, d, w, mo.</summary>
        Public Function getName() As String
            Return _abbreviation
        End Function

        ''' <summary>Minutes in one unit, for a project day, week and month of the given lengths.</summary>
        Friend Function MinutesIn(props As ProjectProperties) As Double
            Select Case Me.getValue
                Case 0 : Return 1
                Case 1 : Return 60
                Case 2 : Return props.getMinutesPerDay.doubleValue
                Case 3 : Return props.getMinutesPerWeek.doubleValue
                Case Else : Return props.getMinutesPerMonth.doubleValue
            End Select
        End Function
    End Class

    Public Class Duration
        Private ReadOnly _duration As Double
        Private ReadOnly _units As TimeUnit

        Private Sub New(duration As Double, units As TimeUnit)
            _duration = duration
            _units = units
        End Sub

        Public Shared Function getInstance(duration As Double, units As TimeUnit) As Duration
            Return New Duration(duration, If(units, TimeUnit.HOURS))
        End Function

        Public Function getDuration() As Double
            Return _duration
        End Function

        Public Function getUnits() As TimeUnit
            Return _units
        End Function

        ' The same two values as properties, for callers that reach them late-bound.
        Public ReadOnly Property Duration As Double
            Get
                Return _duration
            End Get
        End Property

        Public ReadOnly Property Units As TimeUnit
            Get
                Return _units
            End Get
        End Property

        ''' <summary>This duration in another unit.</summary>
        Friend Function ConvertTo(units As TimeUnit, props As ProjectProperties) As Duration
            If units Is _units Then Return Me
            Return New Duration(_duration * _units.MinutesIn(props) / units.MinutesIn(props), units)
        End Function

        Public Overrides Function ToString() As String
            Return _duration.ToString(Globalization.CultureInfo.InvariantCulture) & _units.getName
        End Function
    End Class

    Public Class Rate
        Private ReadOnly _amount As Double
        Private ReadOnly _units As TimeUnit

        Public Sub New(amount As Double, units As TimeUnit)
            _amount = amount
            _units = units
        End Sub

        Public Function getAmount() As Double
            Return _amount
        End Function

        Public Function getUnits() As TimeUnit
            Return _units
        End Function
    End Class

    ''' <summary>A span of time from start to end; two ranges are equal when both ends are.</summary>
    Public Class DateRange
        Private ReadOnly _start As java.util.Date
        Private ReadOnly _end As java.util.Date

        Public Sub New(start As java.util.Date, [end] As java.util.Date)
            _start = start
            _end = [end]
        End Sub

        Public Function getStart() As java.util.Date
            Return _start
        End Function

        Public Function getEnd() As java.util.Date
            Return _end
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim other = TryCast(obj, DateRange)
            Return other IsNot Nothing AndAlso Object.Equals(_start, other._start) AndAlso Object.Equals(_end, other._end)
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return If(_start?.GetHashCode, 0) Xor If(_end?.GetHashCode, 0) * 31
        End Function
    End Class

    ''' <summary>A day of the week: 0 is Sunday, 6 is Saturday.</summary>
    Public Class Day
        Inherits NamedValue
        Private Shared ReadOnly Days As Day() = Enumerable.Range(0, 7).Select(Function(i) New Day(CType(i, DayOfWeek).ToString.ToUpperInvariant, i)).ToArray

        Private Sub New(name As String, value As Integer)
            MyBase.New(name, value)
        End Sub

        Public Shared Function getInstance(value As Integer) As Day
            If value < 0 OrElse value > 6 Then Return Nothing
            Return Days(value)
        End Function
    End Class

    Public Class ResourceType
        Inherits NamedValue
        Public Shared ReadOnly MATERIAL As New ResourceType("MATERIAL", 0)
        Public Shared ReadOnly WORK As New ResourceType("WORK", 1)
        Public Shared ReadOnly COST As New ResourceType("COST", 2)
        Friend Shared ReadOnly All As ResourceType() = {MATERIAL, WORK, COST}

        Private Sub New(name As String, value As Integer)
            MyBase.New(name, value)
        End Sub
    End Class

    ''' <summary>How a link ties its task to its predecessor; the values are MSPDI's link types.</summary>
    Public Class RelationType
        Inherits NamedValue
        Public Shared ReadOnly FINISH_FINISH As New RelationType("FINISH_FINISH", 0, "FF")
        Public Shared ReadOnly FINISH_START As New RelationType("FINISH_START", 1, "FS")
        Public Shared ReadOnly START_FINISH As New RelationType("START_FINISH", 2, "SF")
        Public Shared ReadOnly START_START As New RelationType("START_START", 3, "SS")
        Friend Shared ReadOnly All As RelationType() = {FINISH_FINISH, FINISH_START, START_FINISH, START_START}
        ''' <summary>The type's code in MPX: FS, SS, FF, SF.</summary>
        Friend ReadOnly Code As String

        Private Sub New(name As String, value As Integer, code As String)
            MyBase.New(name, value)
            Me.Code = code
        End Sub
    End Class

    Public Class TaskMode
        Inherits NamedValue
        Public Shared ReadOnly MANUALLY_SCHEDULED As New TaskMode("MANUALLY_SCHEDULED", 0)
        Public Shared ReadOnly AUTO_SCHEDULED As New TaskMode("AUTO_SCHEDULED", 1)

        Private Sub New(name As String, value As Integer)
            MyBase.New(name, value)
        End Sub
    End Class

    Public Class Priority
        Inherits NamedValue

        Private Sub New(value As Integer)
            MyBase.New(value.ToString, value)
        End Sub

        Public Shared Function getInstance(value As Integer) As Priority
            Return New Priority(value)
        End Function
    End Class

    Public Class AccrueType
        Inherits NamedValue
        Public Shared ReadOnly START As New AccrueType("START", 1)
        Public Shared ReadOnly [END] As New AccrueType("END", 2)
        Public Shared ReadOnly PRORATED As New AccrueType("PRORATED", 3)
        Friend Shared ReadOnly All As AccrueType() = {START, [END], PRORATED}

        Private Sub New(name As String, value As Integer)
            MyBase.New(name, value)
        End Sub
    End Class

    Public Class BookingType
        Inherits NamedValue
        Public Shared ReadOnly COMMITTED As New BookingType("COMMITTED", 0)
        Public Shared ReadOnly PROPOSED As New BookingType("PROPOSED", 1)
        Friend Shared ReadOnly All As BookingType() = {COMMITTED, PROPOSED}

        Private Sub New(name As String, value As Integer)
            MyBase.New(name, value)
        End Sub
    End Class

    Public Class FieldTypeClass
        Inherits NamedValue
        Public Shared ReadOnly TASK As New FieldTypeClass("TASK", 0)
        Public Shared ReadOnly RESOURCE As New FieldTypeClass("RESOURCE", 1)
        Public Shared ReadOnly ASSIGNMENT As New FieldTypeClass("ASSIGNMENT", 2)

        Private Sub New(name As String, value As Integer)
            MyBase.New(name, value)
        End Sub
    End Class

    Public Class MPXJException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class
End Namespace

Namespace net.sf.mpxj.mpp
    Public Class TimescaleUnits
        Inherits NamedValue
        Public Shared ReadOnly MINUTES As New TimescaleUnits("MINUTES", 0)
        Public Shared ReadOnly HOURS As New TimescaleUnits("HOURS", 1)
        Public Shared ReadOnly DAYS As New TimescaleUnits("DAYS", 2)
        Public Shared ReadOnly WEEKS As New TimescaleUnits("WEEKS", 3)
        Public Shared ReadOnly MONTHS As New TimescaleUnits("MONTHS", 5)
        Public Shared ReadOnly QUARTERS As New TimescaleUnits("QUARTERS", 6)
        Public Shared ReadOnly YEARS As New TimescaleUnits("YEARS", 8)

        Private Sub New(name As String, value As Integer)
            MyBase.New(name, value)
        End Sub
    End Class
End Namespace
