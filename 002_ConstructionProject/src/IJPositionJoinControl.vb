' Grid control that shows join rows from izm.PositionJoin_Select, filtered by both an estimate id
' and a local estimate id, and exposes the selection as SelectedId.
Imports UltraXLS

Public Class IJPositionJoinControl
    Inherits UniversalGridControl
    'Объединение Калми
    Public Sub New(SmetaId As Integer, LocalSmetaId As Integer)
        MyBase.New("Id")
        Command = New SqlClient.SqlCommand("izm.PositionJoin_Select", db)
        Command.CommandType = CommandType.StoredProcedure
        Command.Parameters.AddWithValue("@SmetaId", SmetaId)
        Command.Parameters.AddWithValue("@LocalSmetaId", LocalSmetaId)
        Me.tbSearch.Visible = False
        Me.Label1.Visible = False
    End Sub

    ''' <summary>
    ''' Wraps the base SelectedKey so callers work with the Id column value.
    ''' </summary>
    Public Property SelectedId As Integer
        Get
            Return SelectedKey
        End Get
        Set(id As Integer)
            SelectedKey = id
        End Set
    End Property


End Class
