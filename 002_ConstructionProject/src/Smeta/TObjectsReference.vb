Namespace Smeta
    ''' <summary>
    ''' Choice of a construction object (ss.TObjects_Get): SelectedId is its id and
    ''' SelectedObjectName its name.
    ''' </summary>
    Public Class TObjectsReference
        Inherits UniversalGrid

        Public Sub New()
            MyBase.New("ss.TObjects_Get", "Ид.")
            Text = "Объекты"
            tsbAdd.Visible = False
            tsbEdit.Visible = False
            tsbDelete.Visible = False
        End Sub

        Public ReadOnly Property SelectedId As Integer
            Get
                Return CInt(Ugc.GetFocusedKey())
            End Get
        End Property

        Public ReadOnly Property SelectedObjectName As String
            Get
                Dim row = Ugc.dgv.CurrentRow
                If row Is Nothing OrElse Not Ugc.dgv.Columns.Contains("Наименование") Then Return String.Empty
                Return Convert.ToString(row.Cells("Наименование").Value)
            End Get
        End Property
    End Class
End Namespace
