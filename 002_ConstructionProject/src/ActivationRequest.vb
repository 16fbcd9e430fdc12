''' <summary>
''' Form that collects activation contact details, prefilled from the settings store and the
''' computer ID, and saves them back before emailing an activation-key request. If sending fails,
''' the request text is copied to the clipboard with a support address prepended, and the user is
''' told. Cancel only closes the form.
''' </summary>
Public Class ActivationRequest
    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм.
        InitializeComponent()
        ' The key spelling here must stay identical to the one written in bOk_Click, or saved
        ' values won't reload.
        tbCompany.Text = SM.settingsStoreManager.GetItem("ActivationConpany")
        tbUserName.Text = SM.settingsStoreManager.GetItem("ActivationUser")
        tbPhone.Text = SM.settingsStoreManager.GetItem("ActivationPhone")
        tbEmail.Text = SM.settingsStoreManager.GetItem("ActivationEmail")
        tbIDComp.Text = SM.ComputerID
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(sender As Object, e As EventArgs) Handles bOk.Click
        SM.settingsStoreManager.SetItem("ActivationConpany", tbCompany.Text)
        SM.settingsStoreManager.SetItem("ActivationUser", tbUserName.Text)
        SM.settingsStoreManager.SetItem("ActivationPhone", tbPhone.Text)
        SM.settingsStoreManager.SetItem("ActivationEmail", tbEmail.Text)
        ' The format receives the line break as argument 0 and the five fields as 1 to 5, so the
        ' resource's placeholders must follow this order.
        Dim body = String.Format(My.Resources.messages.Lic_Info, vbCrLf, tbCompany.Text, tbUserName.Text, tbPhone.Text, tbEmail.Text, tbIDComp.Text)
        If Misc.SendEmail(My.Resources.messages.ActKey_request, body) Then
            MessageBox.Show(My.Resources.messages.MailSent, My.Resources.strings.ConstructionProject, MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
        Else
            ' This is the fallback for a failed send: the user gets a paste-ready message with the
            ' recipient line on top.
            body = String.Format("Email: support@helpdesk.example{0}{1}", vbCrLf, body)
            My.Computer.Clipboard.SetText(body)
            MessageBox.Show(String.Format(My.Resources.messages.MailNotSent_CP, vbCrLf), My.Resources.strings.ConstructionProject,
                                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' This is set whether or not the mail went out, since the clipboard path also counts as a
        ' completed request.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub
End Class
