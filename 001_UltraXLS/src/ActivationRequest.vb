''' <summary>
''' Dialog that collects company and contact details, pre-fills the computer ID, and mails them as
''' an activation request, then closes whether or not sending worked.
''' </summary>
Public Class ActivationRequest

    Sub New()
        InitializeComponent()
        tbIDComp.Text = AdminMisc.ComputerID
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' Index 0 is the line break between fields; indexes 1 to 5 take the text boxes in order.
        Dim msg As String = String.Format("Компания - {1}{0}Пользователь - {2}{0}Телефон - {3}{0}Email - {4}{0}ID компьютера - {5}", vbNewLine, _
                                           tbCompany.Text, tbUserName.Text, tbPhone.Text, tbEmail.Text, tbIDComp.Text)

        ' The boolean result only picks which message the user sees.
        Dim sendResult = AdminMisc.SendMail("Заявка активации - Ultra.", msg, False)
        If sendResult Then
            MessageBox.Show("Сообщение отправлено", My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(String.Format("Сетевая ошибка, отправить запрос не удалось.{0}Напишите нам письмо, на Email: support@vendor.example.", vbNewLine), My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Me.Close()
    End Sub
End Class
