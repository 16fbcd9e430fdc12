' Shows an ExecutionSteps run in a grid. The constructor binds the grid to the steps list. The
' StepCompleted handler colours each finished step's status link, and the Completed handler stores
' the overall outcome in ok. Clicking a status cell asks that step to show its details.
Partial Public Class ExecutionStepsControl
    Private WithEvents steps As ExecutionSteps
    Private ok As Boolean = False
    Public Sub New(ByVal steps As ExecutionSteps)
        InitializeComponent()
        Me.steps = steps
        Me.Text = steps.Name
        dgv_Steps.DataSource = steps.Steps
        dgv_Steps.Columns("StatusColor").Visible = False
    End Sub
    Private WithEvents thread As System.Threading.Thread
    Private Sub steps_Completed(ByVal ok As Boolean, ByVal cancelled As Boolean) Handles steps.Completed
        dgv_Steps.Refresh()
        Me.ok = ok
        If cancelled Then Me.ok = False
    End Sub
    Private Sub steps_StepCompleted(ByVal s As ExecutionStep) Handles steps.StepCompleted
        Dim color As System.Drawing.Color = s.StatusColor
        If Not s.Ok Then color = System.Drawing.Color.Red
        ' The row index is No minus one, so step numbers must be 1-based and match their position
        ' in the list.
        Dim cell As DataGridViewLinkCell = dgv_Steps.Rows(s.No - 1).Cells("colStatus")
        cell.ActiveLinkColor = color
        cell.LinkColor = color
        cell.VisitedLinkColor = color
        dgv_Steps.Refresh()
    End Sub

  Private Sub dgv_Steps_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_Steps.CellClick
    If e.RowIndex >= 0 AndAlso dgv_Steps.Columns(e.ColumnIndex).DataPropertyName = colStatus.DataPropertyName Then
      Dim [step] = CType(dgv_Steps.Rows(e.RowIndex).DataBoundItem, ExecutionStep)
      [step].DetalizeStatus()
    End If
  End Sub
End Class
