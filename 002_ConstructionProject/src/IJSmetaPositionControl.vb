' Grid control that lists the positions of one estimate from ss.Position_Select, like the
' izm-based position control but reading the ss schema.
Imports UltraXLS

Public Class IJSmetaPositionControl
    Inherits UniversalGridControl
    'Запасная часть. ГрадСмета
    Public Sub New(SmetaId As Integer)
        MyBase.New("Line")
        Command = New SqlClient.SqlCommand("ss.Position_Select", db)
        Command.CommandType = CommandType.StoredProcedure
        Command.Parameters.AddWithValue("@SmetaId", SmetaId)
        Me.tbSearch.Visible = False
        Me.Label1.Visible = False
    End Sub

    ''' <summary>
    ''' Reads and writes the selection through the base SelectedKey member.
    ''' </summary>
    Public Property SelectedLine As Integer
        Get
            Return SelectedKey
        End Get
        Set(id As Integer)
            SelectedKey = id
        End Set
    End Property

End Class
