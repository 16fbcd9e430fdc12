' Grid report from ss.LocalSmeta_IncorrectStorn for one local estimate, with the search box
' hidden.
Imports UltraXLS

Public Class IncorrectStornRep
    Inherits UniversalGridControl

    Public Sub New(SmetaId As Integer)
        MyBase.New("Line")
        Command = New SqlClient.SqlCommand("ss.LocalSmeta_IncorrectStorn", db)
        Command.CommandType = CommandType.StoredProcedure
        ' The constructor's SmetaId argument is sent as @LocalSmetaId.
        Command.Parameters.AddWithValue("@LocalSmetaId", SmetaId)
        Me.tbSearch.Visible = False
        Me.Label1.Visible = False
    End Sub


End Class
