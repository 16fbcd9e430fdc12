''' <summary>
''' Holds an integer value, a code and a name behind read-write properties. The DisplayMember and
''' ValueMember constants name the Name and Value properties, so a list control bound to these
''' objects can show the name and return the value. The constructor sets all three fields, and any
''' of them can be changed later.
''' </summary>
Class SettingValue
    Protected _Value As Integer
    Protected _Code As String
    Protected _Name As String
    Public Const DisplayMember = "Name"
    Public Const ValueMember = "Value"
    Public Sub New(ByVal Value As Integer, ByVal Code As String, ByVal Name As String)
        _Value = Value
        _Code = Code
        _Name = Name
    End Sub
    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(ByVal Val As Integer)
            _Value = Val
        End Set
    End Property
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal Val As String)
            _Code = Val
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal Val As String)
            _Name = Val
        End Set
    End Property
End Class
