''' <summary>
''' A dialog that checks the current password and captures a second secret. The constructor takes a
''' stored hash and its salt. OK hashes the typed password with that salt and compares it to the
''' stored hash; on a match it stores the salted hash of the second field in QSTS and closes.
''' Callers read QSTS afterwards, and it stays Nothing if the dialog is cancelled or closed without
''' a match.
''' </summary>
Public Class NewUser
    Public QSTS As String = Nothing
    Private _pwd, _salt As String

    Public Sub New(PWD As String, SALT As String)

        ' This call is required by the designer.
        InitializeComponent()
        _pwd = PWD
        _salt = SALT
    End Sub

    Private Sub bt_OK_Click(sender As Object, e As EventArgs) Handles bt_OK.Click
        If Not String.IsNullOrEmpty(tb_PWD.Text) Then
            If Not String.IsNullOrEmpty(tb_QSTS.Text) Then
                ' The stored value must have been produced by Hash512 with this same salt, or the
                ' comparison never matches.
                If UserScr.Hash512(tb_PWD.Text, _salt) = _pwd Then
                    QSTS = UserScr.Hash512(tb_QSTS.Text, _salt)
                    Close()
                Else
                    MsgBox(My.Resources.messages.CPUL_NewUsr_PwdMismatch, MsgBoxStyle.Exclamation,
                       My.Resources.messages.CPUL_UserManagement)

                End If

            Else
                MsgBox(My.Resources.messages.CPUL_NewUsr_TypeSQST, MsgBoxStyle.Exclamation,
                       My.Resources.messages.CPUL_UserManagement)
            End If
        Else
            MsgBox(My.Resources.messages.CPUL_NewUsr_RetypePWD, MsgBoxStyle.Exclamation,
                   My.Resources.messages.CPUL_UserManagement)
        End If

    End Sub

    Private Sub bt_cancel_Click(sender As Object, e As EventArgs) Handles bt_cancel.Click
        Close()
    End Sub


End Class
