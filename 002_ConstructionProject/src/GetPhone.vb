''' <summary>
''' Takes a phone number, sends it to the web service, and on success files a message built from the
''' returned user fields; the form closes only when that filing reports 0.
''' </summary>
Public Class GetPhone

    Private Sub GetPhone_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Close()
    End Sub

    Private Sub btn_send_Click(sender As Object, e As EventArgs) Handles btn_send.Click
        Dim phone As String
        Dim user As String
        Dim res As Integer
        Dim msg As String

        ' Trimming first makes whitespace-only input count as empty and be rejected.
        phone = Trim(phone_text.Text)

        If phone = String.Empty Then
            MsgBox(My.Resources.strings.GetPhone)
            Return
        End If

        Dim arr() As String = WebServiceManager.UpdateUserPhone(phone)  'Ответ уже содержит инфо про юзера автора ошибки

        ' Only a first element equal to 1 continues; any other reply leaves the form open with no
        ' message.
        If arr(0) = 1 Then
            user = String.Format("{0}, {1}", arr(1), phone)
            msg = String.Format(My.Resources.strings.GetPhoneInfo, vbCrLf, arr(1), phone, arr(2), arr(3), arr(4))

            res = WebServiceManager.AddBugMessage(user, msg, 10, 30)

            If 0 = res Then
                Close()
            Else
                ' A nonzero result is an error code turned into text by ShowError; the form stays
                ' open so the user can retry.
                MsgBox(String.Format("{0}: {1}", My.Resources.messages.Mail_ex, WebServiceManager.ShowError(res, False)))
            End If

        End If
    End Sub
End Class
