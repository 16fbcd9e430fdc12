' Loads and saves the local-folder exchange options, which are a folder path text box and a
' ready-for-import checkbox, through SM.settingsStoreManager. The browse button only fills the
' text box. The path reaches the store in SaveSettings, and only when it is empty or names an
' existing directory.
Imports ixlemex

Public Class ExchangeLocalFoldersControl
    Public Overrides Sub LoadSettings()
        Try
            tbLocalFolder.Text = SM.LFExFormFolderPath
            lfReadyForImportRestr.Checked = SM.settingsStoreManager.GetBool("lfReadyForImportRestr", False)
            IsSettingsLoaded = True
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        Try
            SM.settingsStoreManager.SetItem("lfReadyForImportRestr", lfReadyForImportRestr.Checked)
            If String.IsNullOrEmpty(tbLocalFolder.Text) Then
                SM.settingsStoreManager.SetItem("LFExFormFolder", String.Empty)
            Else
                If IO.Directory.Exists(tbLocalFolder.Text) Then
                    SM.settingsStoreManager.SetItem("LFExFormFolder", tbLocalFolder.Text)
                Else
                    ' A missing directory only shows a message and keeps the previously stored
                    ' folder, while the checkbox value above has already been saved.
                    MsgBox(String.Format(My.Resources.Exceptions.PathDoesNotExist, tbLocalFolder.Text), , My.Resources.strings.LAB_ERROR)
                End If
            End If
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Private Sub btChooseExFolder_Click(sender As Object, e As EventArgs) Handles btChooseExFolder.Click
        If fbdExFormDirectory.ShowDialog = DialogResult.OK Then tbLocalFolder.Text = fbdExFormDirectory.SelectedPath
    End Sub
End Class
