''' <summary>
''' Settings panel that loads SMTP, POP3 and IMAP server fields and an incoming-documents folder
''' from a key-value settings store, and writes them back under the same keys. LoadSettings copies
''' each stored item into its control and passes passwords through CryptManager.Decrypt;
''' SaveSettings reverses this with CryptManager.Encrypt. The SMTP authorization check box decides
''' whether the SMTP user and password fields are editable, both at load time and whenever it is
''' toggled. An exception in either direction is shown in an error dialog and is not rethrown.
''' </summary>
Public Class ComponentMailControl
    Inherits BaseSettingsControl

    ''' <summary>
    ''' If any read or decrypt throws, the remaining fields stay as they were and IsSettingsLoaded
    ''' is not set.
    ''' </summary>
    Public Overrides Sub LoadSettings()
        Try
            smtpHost.Text = SM.settingsStoreManager.GetItem("smtpHost")
            smtpPort.Text = SM.settingsStoreManager.GetItem("smtpPort")
            smtpUser.Text = SM.settingsStoreManager.GetItem("smtpUser")
            smtpPassword.Text = CryptManager.Decrypt(SM.settingsStoreManager.GetItem("smtpPassword"))
            smtpEmail.Text = SM.settingsStoreManager.GetItem("smtpEmail")
            smtpUser.Enabled = False
            smtpPassword.Enabled = False

            ' A missing key yields False, which leaves authorization off. Setting Checked to its
            ' current value raises no CheckedChanged event, so the next two lines apply the
            ' enabled state directly.
            smtpAutorization.Checked = SM.settingsStoreManager.GetBool("smtpAutorization", False)
            smtpUser.Enabled = smtpAutorization.Checked
            smtpPassword.Enabled = smtpAutorization.Checked
            smtpSsl.Checked = SM.settingsStoreManager.GetBool("smtpSsl", False)

            pop3Host.Text = SM.settingsStoreManager.GetItem("pop3Host")
            pop3Port.Text = SM.settingsStoreManager.GetItem("pop3Port")
            pop3User.Text = SM.settingsStoreManager.GetItem("pop3User")
            pop3Password.Text = CryptManager.Decrypt(SM.settingsStoreManager.GetItem("pop3Password"))

            pop3Ssl.Checked = SM.settingsStoreManager.GetBool("pop3Ssl", False)

            imapHost.Text = SM.settingsStoreManager.GetItem("imapHost")
            imapPort.Text = SM.settingsStoreManager.GetItem("imapPort")
            imapUser.Text = SM.settingsStoreManager.GetItem("imapUser")
            imapPassword.Text = CryptManager.Decrypt(SM.settingsStoreManager.GetItem("imapPassword"))

            imapSsl.Checked = SM.settingsStoreManager.GetBool("imapSsl", False)

            incomingDocsFolder.Text = SM.settingsStoreManager.GetItem("incomingDocsFolder")

            ' Reached only when every read above succeeded.
            IsSettingsLoaded = True

        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Key names must match those read in LoadSettings. The user and password are saved even while
    ''' their fields are disabled.
    ''' </summary>
    Public Overrides Sub SaveSettings()
        Try
            SM.settingsStoreManager.SetItem("smtpHost", smtpHost.Text)
            SM.settingsStoreManager.SetItem("smtpPort", smtpPort.Text)
            SM.settingsStoreManager.SetItem("smtpUser", smtpUser.Text)
            SM.settingsStoreManager.SetItem("smtpPassword", CryptManager.Encrypt(smtpPassword.Text))
            SM.settingsStoreManager.SetItem("smtpEmail", smtpEmail.Text)

            ' CStr turns a check state into "True" or "False".
            SM.settingsStoreManager.SetItem("smtpAutorization", CStr(smtpAutorization.Checked))
            SM.settingsStoreManager.SetItem("smtpSsl", CStr(smtpSsl.Checked))

            SM.settingsStoreManager.SetItem("pop3Host", pop3Host.Text)
            SM.settingsStoreManager.SetItem("pop3Port", pop3Port.Text)
            SM.settingsStoreManager.SetItem("pop3User", pop3User.Text)
            SM.settingsStoreManager.SetItem("pop3Password", CryptManager.Encrypt(pop3Password.Text))

            SM.settingsStoreManager.SetItem("pop3Ssl", CStr(pop3Ssl.Checked))

            SM.settingsStoreManager.SetItem("imapHost", imapHost.Text)
            SM.settingsStoreManager.SetItem("imapPort", imapPort.Text)
            SM.settingsStoreManager.SetItem("imapUser", imapUser.Text)
            SM.settingsStoreManager.SetItem("imapPassword", CryptManager.Encrypt(imapPassword.Text))

            SM.settingsStoreManager.SetItem("imapSsl", CStr(imapSsl.Checked))

            SM.settingsStoreManager.SetItem("incomingDocsFolder", incomingDocsFolder.Text)
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the credential fields editable only while authorization is checked.
    ''' </summary>
    Private Sub smtpAutorization_CheckedChanged(sender As Object, e As EventArgs) Handles smtpAutorization.CheckedChanged
        smtpUser.Enabled = smtpAutorization.Checked
        smtpPassword.Enabled = smtpAutorization.Checked
    End Sub

    Private Sub selectIncDocsFolder_Click(sender As Object, e As EventArgs) Handles selectIncDocsFolder.Click
        Using folderBrowserDialog As New FolderBrowserDialog
        ' Opens the dialog at the current folder. Cancel leaves the text unchanged, and Using
        ' disposes the dialog either way.
        folderBrowserDialog.SelectedPath = incomingDocsFolder.Text
        If folderBrowserDialog.ShowDialog() = DialogResult.OK Then
            incomingDocsFolder.Text = folderBrowserDialog.SelectedPath
        End If
        End Using
    End Sub
End Class
