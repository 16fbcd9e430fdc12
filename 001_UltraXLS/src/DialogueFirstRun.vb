Public Class DialogueFirstRun
    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, including the title-bar button, so settings are stored even without
    ''' pressing bSave.
    ''' </summary>
    Private Sub DialogueFirstRun_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If dbSettingsControl IsNot Nothing Then
            CommonMisc.ConnectServer = dbSettingsControl.tbServerName.Text()
            CommonMisc.ConnectDb = dbSettingsControl.tbDbName.Text()
            CommonMisc.ConnectUser = dbSettingsControl.tbUser.Text()
            CommonMisc.ConnectPwd = dbSettingsControl.tbPassword.Text()
        End If
        If PrcSettingsControl IsNot Nothing Then
            CommonMisc.ProcessorName = PrcSettingsControl.tbProcName.Text()
            ' CInt throws if the thread count is empty or not numeric.
            CommonMisc.ProcessorPool = CInt(PrcSettingsControl.tbThCount.Text())
        End If
        CommonMisc.IsFistRun = False
    End Sub
End Class
