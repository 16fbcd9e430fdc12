' Grid control that lists records from ss.Izm_Select, filtered by a version id that callers can
' change through VersionId after construction.
Imports UltraXLS

Public Class IzmListControl
    Inherits UniversalGridControl

    Public Sub New()
        MyBase.New("Ид.")
        Command = New SqlClient.SqlCommand("ss.Izm_Select", db)
        Command.CommandType = CommandType.StoredProcedure
        ' Holds -1 until VersionId is set.
        Command.Parameters.AddWithValue("@VersionId", -1)
    End Sub

    ''' <summary>
    ''' The getter returns the focused row's key, while the setter assigns SelectedCode instead.
    ''' </summary>
    Public Property SelectedSmetaId As Integer
        Get
            Return GetFocusedKey()
        End Get
        Set(id As Integer)
            SelectedCode = id
        End Set
    End Property

    Public Property VersionId As Integer
        Get
            Return Command.Parameters("@VersionId").Value
        End Get
        Set(value As Integer)
            Command.Parameters("@VersionId").Value = value
        End Set
    End Property

End Class
