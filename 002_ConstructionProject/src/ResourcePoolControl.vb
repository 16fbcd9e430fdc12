' Shows a resource pool in the shared grid, using rows returned by the stored procedure
' pm.ResourcePool_SelectUG. The constructor builds the command with one parameter per filter
' property. Each property setter stores its value and also writes it into the matching parameter,
' so the command always carries the current filter values. ResourcePool_Get looks up the focused
' row's code through ResourcePoolAdapter and converts the result's type for MS Project.
Imports System.Data.SqlClient
Imports UltraXLS

Public Class ResourcePoolControl
    Inherits UniversalGridControl

    Private _PoolProjectCode As String = String.Empty
    Property PoolProjectCode() As String
        Get
            Return _PoolProjectCode
        End Get
        Set(ByVal Value As String)
            _PoolProjectCode = Value
            ' Setters look parameters up by name, so these names must match the ones added in New,
            ' where Command is assigned.
            Command.Parameters("@PoolProjectCode").Value = Value
        End Set
    End Property
    Private _PoolType As ResPoolType = ResPoolType.ResKindPool
    Property PoolType() As ResPoolType
        Get
            Return _PoolType
        End Get
        Set(ByVal Value As ResPoolType)
            _PoolType = Value
            Command.Parameters("@PoolType").Value = Value
        End Set
    End Property

    Private _ProjectCode As String = String.Empty
    Property ProjectCode() As String
        Get
            Return _ProjectCode
        End Get
        Set(ByVal Value As String)
            _ProjectCode = Value
            Command.Parameters("@ProjectCode").Value = Value
        End Set
    End Property

    Private _OnlyMyResources As Boolean = False
    Property OnlyMyResources() As Boolean
        Get
            Return _OnlyMyResources
        End Get
        Set(ByVal value As Boolean)
            _OnlyMyResources = value
            Command.Parameters("@OnlyMyResources").Value = value
        End Set
    End Property
    Private _ResType As Integer = -1
    Property ResType() As Integer
        Get
            Return _ResType
        End Get

        Set(ByVal value As Integer)
            _ResType = value
            Command.Parameters("@ResType").Value = value
        End Set
    End Property
    Public Enum ResPoolType As Integer
        ResKindPool = 1
        ResPool = 2
        Project = 3
    End Enum

    Public Sub New()
        MyBase.New("Код")

        ' The initial parameter values come from the field defaults: empty codes, ResKindPool,
        ' False and -1.
        Dim sc As SqlClient.SqlCommand = New SqlCommand("pm.ResourcePool_SelectUG", CommonMisc.db)
        sc.CommandType = CommandType.StoredProcedure
        sc.Parameters.AddWithValue("@ProjectCode", ProjectCode)
        sc.Parameters.AddWithValue("@PoolType", PoolType)
        sc.Parameters.AddWithValue("@PoolProjectCode", PoolProjectCode)
        sc.Parameters.AddWithValue("@OnlyMyResources", OnlyMyResources)
        sc.Parameters.AddWithValue("@ResType", ResType)

        Me.Command = sc
    End Sub

    Class Resource
        Public Code As String
        Public Name As String
        Public Type As Integer
        Public Measure As String
    End Class

    Public Function ResourcePool_Get() As Resource
        Dim code As String = GetFocusedCode()
        ' Without a focused code there is nothing to fetch, so Nothing is returned.
        If String.IsNullOrEmpty(code) Then
            Return Nothing
        End If
        Dim Res = ResourcePoolAdapter.ResourcePool_Get(PoolType, code)
        ' Type is rewritten in place by ResTypeConverter.ToMSP for the current PoolType, so
        ' callers receive the converted value rather than the pool's own.
        Res.Type = CInt(ResTypeConverter.ToMSP(PoolType, Res.Type))
        Return Res
    End Function

End Class
