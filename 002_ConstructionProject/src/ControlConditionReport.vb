' Grid control that runs the ss.LocalSmeta_ControlCondition stored procedure for one estimate and
' shows the result with the search box hidden.
Imports UltraXLS

Public Class ControlConditionReport
    Inherits UniversalGridControl
    'Показатель
    Public Sub New(SmetaId As Integer)
        MyBase.New("Показатель")
        Command = New SqlClient.SqlCommand("ss.LocalSmeta_ControlCondition", db)
        Command.CommandType = CommandType.StoredProcedure
        Command.Parameters.AddWithValue("@SmetaId", SmetaId)
        Me.tbSearch.Visible = False
        Me.Label1.Visible = False
    End Sub


End Class
