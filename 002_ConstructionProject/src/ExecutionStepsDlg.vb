''' <summary>
''' Shows an ExecutionSteps list in a grid and runs it from the same dialog in two presses of
''' OK_Button. The first press calls StartDoSteps, and the steps' Completed event re-enables the
''' buttons and stores the outcome in ok. The second press closes with OK only if that outcome was a
''' success. Each StepCompleted event colors that step's status link, and clicking a status cell
''' asks the step to detail its status.
''' </summary>
Public Class ExecutionStepsDlg

    Private WithEvents steps As ExecutionSteps
    Private ok As Boolean = False

    Public Sub New(ByVal steps As ExecutionSteps)

        InitializeComponent()

        Me.steps = steps
        Me.Text = steps.Name


        dgv_Steps.DataSource = steps.Steps
        ' StatusColor is shown as the link color of the status cell instead.
        dgv_Steps.Columns("StatusColor").Visible = False

        OK_Button.Text = "Начать"

    End Sub

    Private WithEvents thread As Threading.Thread

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        If ok Then
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
            Return
        End If

        ' Both buttons stay disabled until steps_Completed, so the run can't be started twice or
        ' the dialog closed mid-run.
        OK_Button.Enabled = False
        OK_Button.Text = "OK"
        Cancel_Button.Enabled = False

        steps.StartDoSteps()

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub steps_Completed(ok As Boolean, cancelled As Boolean) Handles steps.Completed

        If ok Then
            OK_Button.Enabled = True
        End If

        Cancel_Button.Enabled = True
        dgv_Steps.Refresh()

        Me.ok = ok
        ' A cancelled run never counts as success, even when ok is True.
        If cancelled Then Me.ok = False

    End Sub

    Private Sub steps_StepCompleted(s As ExecutionStep) Handles steps.StepCompleted

        Dim c As Color = s.StatusColor
        If Not s.Ok Then
            c = Color.Red
        End If

        ' Rows are found by step number, so steps must be numbered from 1 in grid order; for
        ' example, step No 3 is row 2.
        Dim cell As DataGridViewLinkCell = dgv_Steps.Rows(s.No - 1).Cells("colStatus")
        cell.ActiveLinkColor = c
        cell.LinkColor = c
        cell.VisitedLinkColor = c

        dgv_Steps.Refresh()

    End Sub

    Private Sub dgv_Steps_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_Steps.CellClick

        Dim colName As String = dgv_Steps.Columns(e.ColumnIndex).DataPropertyName
        ' RowIndex is -1 for the header row, so header clicks are ignored.
        If colName = colStatus.DataPropertyName AndAlso e.RowIndex >= 0 Then
            Dim s As ExecutionStep
            s = dgv_Steps.Rows(e.RowIndex).DataBoundItem
            s.DetalizeStatus()

        End If


    End Sub
End Class
