''' <summary>
''' Copies the connection and processor settings typed into the two embedded settings controls into
''' CommonMisc when the form closes, then clears the first-run flag. The Save button only closes the
''' form, so the values are stored however the form is closed.
''' </summary>
Public Class DialogueFirstRun
    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        Close()
    End Sub

    Private Sub DialogueFirstRun_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Each control is checked for Nothing separately, so a missing control leaves its
        ' CommonMisc values unchanged while the first-run flag is still cleared.
        If dbSettingsControl IsNot Nothing Then
            CommonMisc.ConnectServer = dbSettingsControl.tbServerName.Text()
            CommonMisc.ConnectDb = dbSettingsControl.tbDbName.Text()
            CommonMisc.ConnectUser = dbSettingsControl.tbUser.Text()
            CommonMisc.ConnectPwd = dbSettingsControl.tbPassword.Text()
        End If
        If PrcSettingsControl IsNot Nothing Then
            CommonMisc.ProcessorName = PrcSettingsControl.tbProcName.Text()
            ' Keep the current pool size if the thread count is empty or not numeric.
            Dim poolSize As Integer
            If Integer.TryParse(PrcSettingsControl.tbThCount.Text(), poolSize) Then CommonMisc.ProcessorPool = poolSize
        End If
        CommonMisc.IsFistRun = False
    End Sub
End Class
