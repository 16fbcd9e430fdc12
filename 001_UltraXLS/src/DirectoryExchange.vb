''' <summary>
''' Lets the user pick an exchange folder through a folder dialog, showing it in the text box and
''' storing it in CommonMisc.DirectoryExchange only when the dialog returns OK.
''' </summary>
Public Class DirectoryExchange
    Private Sub bChangeDirectoryExchange_Click(sender As Object, e As EventArgs) Handles bChangeDirectoryExchange.Click
        ' An empty box leaves the dialog's own starting path in place.
        If Me.tbDirectoryExchange.Text <> "" Then folderDialog.SelectedPath = Me.tbDirectoryExchange.Text
        If folderDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.tbDirectoryExchange.Text = folderDialog.SelectedPath
            CommonMisc.DirectoryExchange = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        Me.Close()
    End Sub
End Class
