' Holds one sheet cell: its coordinates, value, formula, data type, style id and owning sheet.
' Column and Row look up the sheet's XColumn and XRow by the cell's x and y. Coordinates gives
' value equality by x and y, and the cell tables and ranges use it to place and compare cells.
Namespace ExcelDocument
Public Class XCell
    ''' <summary>The data types a cell is written with (the dataType argument of the part writers).</summary>
    Public NotInheritable Class XCellType
        ''' <summary>
        ''' The data type names the value formatter tests for. It also recognises "DateTime".
        ''' </summary>
        Public Const ct_String As String = "String"
        Public Const ct_Number As String = "Number"
    End Class

    Private _formula As String = String.Empty
    Private _coors As Coordinates
    Private _value As Object
    Private _dataType As String = "String"
    Private _styleId As String = "General"

    Private _sheet As XSheet

    Public Property Sheet As XSheet
        Get
            Return _sheet
        End Get
        Set(value As XSheet)
            _sheet = value
        End Set
    End Property

    Public ReadOnly Property Column As XColumn
        Get
            Dim ret As XColumn
            ' Any failure in the lookup, such as the sheet not being set, gives Nothing instead of
            ' an exception.
            Try
                ret = _sheet.Columns.Item(_coors.x)
            Catch ex As Exception
                ret = Nothing
            End Try
            Return ret
        End Get
    End Property

    Public ReadOnly Property Row As XRow
        Get
            Dim ret As XRow
            Try
                ret = _sheet.Rows.Item(_coors.y)
            Catch ex As Exception
                ret = Nothing
            End Try
            Return ret
        End Get
    End Property

    Public Property Formula As String
        Get
            Return _formula
        End Get
        Set(value As String)
            _formula = value
        End Set
    End Property

    Public Property StyleId As String
        Get
            Return _styleId
        End Get
        Set(value As String)
            _styleId = value
        End Set
    End Property

    Public ReadOnly Property Coors As Coordinates
        Get
            Return _coors
        End Get
    End Property

    Public Property Value As Object
        Get
            Return _value
        End Get
        Set(value As Object)
            _value = value
        End Set
    End Property

    Public Property DataType As String
        Get
            Return _dataType
        End Get
        Set(value As String)
            _dataType = value
        End Set
    End Property

    ''' <summary>
    ''' Normalises value and dataType in place (ByRef) for writing. A Nothing or empty value is left
    ''' as it is.
    ''' </summary>
    Private Shared Sub formatCellValue(ByRef value As Object, ByRef dataType As String, ByVal style As String)
        If value IsNot Nothing AndAlso value.ToString <> String.Empty Then
            Select Case dataType
                Case "DateTime"
                    ' A value that cannot be read as a date is downgraded to a plain string.
                    If Not IsDate(value) Then
                        value = value.ToString
                        dataType = "String"
                    End If
                Case "Number"
                    ' Percent styles (ids beginning "sPCT") remove the percent sign and scale the
                    ' value. For example, "12.5%" becomes 12.5, then 0.125.
                    If style.StartsWith("sPCT") Then
                        value = value.ToString.Replace("%", String.Empty)
                        If IsNumeric(value) Then value = value / 100
                    End If
                    ' Numbers are written in XmlConvert's culture-independent form, so 0.125 stays
                    ' "0.125" under any locale. Text that is not numeric becomes a String cell.
                    If IsNumeric(value) Then
                        value = Xml.XmlConvert.ToString(CDbl(value))
                    Else
                        value = value.ToString
                        dataType = "String"
                    End If
                Case Else
                    value = value.ToString
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The value is stored as given. The style defaults to an empty id here, not to the "General"
    ''' field default.
    ''' </summary>
    Public Sub New(ByVal coors As Coordinates, Optional ByVal value As Object = Nothing, Optional ByVal dataType As String = "String", Optional ByVal style As String = "")
        Me._coors = coors
        Me._dataType = dataType
        Me._styleId = style
        Me.Value = value
    End Sub

End Class

''' <summary>
''' A cell position, where x is the column index and y the row index.
''' </summary>
Public Structure Coordinates
    Public x As Integer
    Public y As Integer

    Public Sub New(ByVal x As Integer, ByVal y As Integer)
        Me.x = x
        Me.y = y
    End Sub

    Public Overrides Function Equals(obj As Object) As Boolean
        If obj Is Nothing Then
            Return False
        Else
            ' Only another boxed Coordinates can be equal. Any other type gives False.
            If obj.GetType Is GetType(Coordinates) Then
                Dim other As Coordinates = CType(obj, Coordinates)
                Return (Me.x = other.x And Me.y = other.y)
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Equal coordinates always hash alike. Mirrored pairs such as (1,2) and (2,1) also collide.
    ''' </summary>
    Public Overrides Function GetHashCode() As Integer
        Return x Xor y
    End Function

    Public Shared Operator =(ByVal first As Coordinates, ByVal second As Coordinates) As Boolean
        If Object.ReferenceEquals(first, second) Then
            Return True
        Else
            Return (first.x = second.x And first.y = second.y)
        End If
    End Operator

    Public Shared Operator <>(ByVal first As Coordinates, ByVal second As Coordinates) As Boolean
        Return Not (first = second)
    End Operator

End Structure
End Namespace
