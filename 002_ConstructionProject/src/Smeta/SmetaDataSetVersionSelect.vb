Namespace Smeta
    ''' <summary>
    ''' Choice of a version (slice) of the estimate data from the given procedure:
    ''' SelectedVersionId is the chosen row's id, SelectedObjectId its object (column "ObjectId",
    ''' -1 without one).
    ''' </summary>
    Public Class SmetaDataSetVersionSelect
        Inherits UniversalGrid

        Public Sub New(spName As String)
            MyBase.New(spName, "Ид.")
            Text = "Выберите срез"
            tsbAdd.Visible = False
            tsbEdit.Visible = False
            tsbDelete.Visible = False
        End Sub

        Public ReadOnly Property SelectedVersionId As Integer
            Get
                Return CInt(Ugc.GetFocusedKey())
            End Get
        End Property

        Public ReadOnly Property SelectedObjectId As Integer
            Get
                Dim row = Ugc.dgv.CurrentRow
                If row Is Nothing OrElse Not Ugc.dgv.Columns.Contains("ObjectId") OrElse IsDBNull(row.Cells("ObjectId").Value) Then Return -1
                Return CInt(row.Cells("ObjectId").Value)
            End Get
        End Property
    End Class
End Namespace
