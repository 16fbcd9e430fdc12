Public Class NoPool
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' The No answer stays disabled while the active project's path is empty.
        If PPInterop.application.ActiveProject.Path = "" Then ButtonDefault.Enabled = False
    End Sub

    Private Sub ButtonYes_Click(sender As Object, e As EventArgs) Handles ButtonYes.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub ButtonDefault_Click(sender As Object, e As EventArgs) Handles ButtonDefault.Click
        ' ButtonDefault answers No; ButtonYes answers Yes, and Cancel answers Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
