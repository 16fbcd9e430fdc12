''' <summary>
''' Prompt that shows a message and title given by the caller and maps each button to a dialog
''' result: bReplace gives Yes, bReplaceAll gives Ignore, bCancel gives Cancel and bp_CancelAll
''' gives Abort. Each handler sets DialogResult and then closes the form, so the caller reads the
''' choice from the result returned by ShowDialog.
''' </summary>
Public Class ReplaceAllDialog

    Public Sub New(ByVal message As String, ByVal title As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Text = title
        Me.lMessage.Text = message
    End Sub

    Private Sub bReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bReplace.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub bReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bReplaceAll.Click
        Me.DialogResult = Windows.Forms.DialogResult.Ignore
        Me.Close()
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub bp_CancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bp_CancelAll.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub
End Class
