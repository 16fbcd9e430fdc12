' Shows the inbox folder path and lets the user edit three per-user values: group, resource and
' inbox project file path. LoadSettings reads them from SM.usersSettingsStoreManager into text
' boxes, and SaveSettings writes the same three keys back. The browse button fills the project
' path from a file picker.
Imports System.Windows.Forms

Public Class IncomingFormControl
    Inherits BaseSettingsControl


    Public Overrides Sub LoadSettings()

        Try
            ' Inbox folder properties
            tbInboxFolder.Text = SM.InboxFolderPath

            MyGroup.Text = SM.usersSettingsStoreManager.GetItem("MyGroup")
            MyResource.Text = SM.usersSettingsStoreManager.GetItem("MyResource")
            inboxProject.Text = SM.usersSettingsStoreManager.GetItem("inboxProject")
            ' The loaded flag is set only after all four fields are filled. If any read throws,
            ' the flag stays unset and the error dialog is shown instead.
            IsSettingsLoaded = True
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try

    End Sub

    Public Overrides Sub SaveSettings()
        Try

            SM.usersSettingsStoreManager.SetItem("MyResource", MyResource.Text)
            SM.usersSettingsStoreManager.SetItem("MyGroup", MyGroup.Text)
            SM.usersSettingsStoreManager.SetItem("inboxProject", inboxProject.Text)
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try

    End Sub

    Private Sub selectInboxProjectButton_Click(sender As Object, e As EventArgs) Handles selectInboxProjectButton.Click
        ' The dialog opens on the path already entered. The field changes only when the user
        ' confirms with OK, so Cancel keeps the previous value.
        Dim dialog As New OpenFileDialog With
            {
                .FileName = inboxProject.Text,
                .Filter = My.Resources.strings.FileMPP
            }

        Dim result = dialog.ShowDialog
        If result = DialogResult.OK Then inboxProject.Text = dialog.FileName

    End Sub

End Class
