''' <summary>
''' Handles the general settings page, which covers the logs folder, a ribbon logs toggle, a report
''' option and a detailed debug log switch. LoadSettings fills the controls from SM and sets
''' IsSettingsLoaded only when every read succeeds. SaveSettings first makes sure the logs folder
''' exists, offering to create it, and writes that path to the current user's registry. It then
''' stores the three check box states as "True"/"False" strings. The buttons let the user browse for
''' the folder, clear TPRegistry and raise a sample exception.
''' </summary>
Public Class GeneralSystemControl

    Public Overrides Sub LoadSettings()
        Try
            LogsPath.Text = SM.LogsPath
            cb_TPLogs.Checked = SM.settingsStoreManager.GetBool("showLogsOnRibbon", False)

            cbUseEpPlusReport.Checked = SM.UseEpPlusReport

            cb_DetailedLog.Checked = SM.settingsStoreManager.GetBool("UseDetailedDebugLog", False)

            IsSettingsLoaded = True
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        ' If the user answers No, the second check fails and an exception is thrown before any
        ' check box value is stored; errors in the later writes are only shown in a dialog.
        If Not System.IO.Directory.Exists(LogsPath.Text) Then
            Dim mbresult = MsgBox(String.Format(My.Resources.messages.Folder_not_exists_create, LogsPath.Text), MsgBoxStyle.YesNo)
            If mbresult = MsgBoxResult.Yes Then
                System.IO.Directory.CreateDirectory(LogsPath.Text)
            End If
        End If
        If System.IO.Directory.Exists(LogsPath.Text) Then
            Dim regKeyPath As String = "HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect"
            My.Computer.Registry.SetValue(regKeyPath, "LogsPath", LogsPath.Text)
        Else
            Throw New Exception(String.Format("{0}: {1}", My.Resources.messages.Path_not_exists, LogsPath.Text))
        End If

        Try
            SM.settingsStoreManager.SetItem("showLogsOnRibbon", cb_TPLogs.Checked.ToString)

            SM.settingsStoreManager.SetItem("UseEpPlusReport", cbUseEpPlusReport.Checked.ToString)

            SM.settingsStoreManager.SetItem("UseDetailedDebugLog", cb_DetailedLog.Checked.ToString)

        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Private Sub selectLogsPathButton_Click(sender As Object, e As EventArgs) Handles selectLogsPathButton.Click
        Dim D As New FolderBrowserDialog
        ' Starting the browser at the current text lets the user adjust the path instead of
        ' searching from the root.
        D.SelectedPath = LogsPath.Text
        If D.ShowDialog() = MsgBoxResult.Ok Then
            LogsPath.Text = D.SelectedPath
        End If
    End Sub

    Private Sub btnClearRegistry_Click(sender As Object, e As EventArgs) Handles btnClearRegistry.Click
        TPRegistry.Clear()
    End Sub

    Private Sub btTest_Click(sender As Object, e As EventArgs) Handles btTest.Click
        Try
            Throw New Exception
        Catch ex As Exception
            ' An empty exception is thrown and caught so ShowException's reporting can be tried
            ' from the page.
            ShowException(ex, "Test Exception ")
        End Try

    End Sub
End Class
