' Collects a feedback subject and message, plus an optional project file, and emails them along
' with the last recorded exception text. The constructor captures that exception, pre-fills the
' sender email and sets up the file dialog. The send handler checks the input lengths, builds the
' subject and body, and chooses an attachment path from the selected radio button before calling
' Misc.SendEmail. The checkbox and radio handlers keep the attachment controls enabled in step
' with the user's choices.
Imports WinFrame.CSVariables

Public Class FeedBack
    Private tb_exception As String

    Sub New(Optional isError As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If isError Then
            lMessage.Text = My.Resources.strings.FeedBack_MessageCaption
            Me.Text = My.Resources.strings.FeedBack_Title
        End If
        ' Captured once, at construction, so exceptions raised later are not included; the same
        ' text feeds the mail body and the details box.
        tb_exception = Bugs.LastException

        If SM.CurrentUser IsNot Nothing Then
            tbEmail.Text = SM.settingsStoreManager.GetItem("ActivationEmail")
        End If

        ofd.Filter = My.Resources.strings.OpenFileDialogFilter_MSP
        ofd.InitialDirectory = SM.ProjPortfolioFolder

    End Sub

    Private Sub btn_send_Click(sender As Object, e As EventArgs) Handles btn_send.Click

        ' The subject needs at least 10 characters and the message at least 20; a 9-character
        ' subject, for example, returns here without sending.
        If tb_title.Text.Length < 10 Then
            MsgBox(My.Resources.strings.FeedBack_SubjectLen)
            Exit Sub
        End If
        If tb_message.Text.Length < 20 Then
            MsgBox(My.Resources.strings.FeedBack_MessageLen)
            Exit Sub
        End If

        Dim subject As String = $"{tbEmail.Text} - {tb_title.Text}"
        Dim body As String = String.Format(My.Resources.strings.FeedBack_Message,
                                           vbCrLf,
                                           tb_message.Text,
                                           tb_exception)

        Dim sFile As String = ""
        If cbAddProject.Checked Then
            If Me.rbCurrentProject.Checked Then
                ' An empty Path means the active project was never saved. Answering Yes saves it
                ' and closes the form without sending. Any other answer leaves sFile empty, so the
                ' mail goes out with no attachment.
                If PPInterop.application.ActiveProject.Path = "" Then
                    If Misc.QuestionMsg(My.Resources.messages.Save_project_before) = Windows.Forms.DialogResult.Yes Then
                        PPInterop.application.FileSave()
                        Close()
                        Exit Sub
                    End If
                Else
                    sFile = PPInterop.application.ActiveProject.FullName
                End If
            ElseIf rbOtherProject.Checked Then
                sFile = tbOtherProjectPath.Text
            End If

        End If

        ' The form closes only when SendEmail returns True; otherwise it stays open so the user
        ' can retry.
        If Misc.SendEmail(subject, body, sFile) Then
            MsgBox(My.Resources.messages.MailSent)
            Me.Close()
        End If

    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Me.Close()
    End Sub

    Private Sub cbAddProject_CheckedChanged(sender As Object, e As EventArgs) Handles cbAddProject.CheckedChanged
        rbCurrentProject.Enabled = cbAddProject.Checked
        rbOtherProject.Enabled = cbAddProject.Checked
        ' The path controls follow the checkbox only while the other-project option is selected.
        If rbOtherProject.Checked Then
            tbOtherProjectPath.Enabled = cbAddProject.Checked
            bSelectProject.Enabled = cbAddProject.Checked
        End If
    End Sub

    Private Sub rbOtherProject_CheckedChanged(sender As Object, e As EventArgs) Handles rbOtherProject.CheckedChanged
        tbOtherProjectPath.Enabled = rbOtherProject.Checked
        bSelectProject.Enabled = rbOtherProject.Checked
    End Sub

    Private Sub bSelectProject_Click(sender As Object, e As EventArgs) Handles bSelectProject.Click
        ' Cancelling the dialog keeps the previously entered path.
        If ofd.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        tbOtherProjectPath.Text = ofd.FileName
    End Sub

    Private Sub btn_ShowDetails_Click(sender As Object, e As EventArgs) Handles btn_ShowDetails.Click
        MsgBox(tb_exception, MsgBoxStyle.MsgBoxHelp, "Error info ...")
    End Sub
End Class
