''' <summary>
''' Read-only grid of transformation algorithms loaded by a stored procedure; its add, edit and
''' delete buttons are hidden.
''' </summary>
Public Class ConsolidationAlgorithmsRef
    Inherits ConstructionProject.UniversalGrid

    Public Sub New()
        MyBase.New("[ss].[ConsolidationAlgorithms_Select]", "№")
        Me.Text = "Алгоритмы трансформации"
        tsbAdd.Visible = False : tsbEdit.Visible = False : tsbDelete.Visible = False
    End Sub

End Class
