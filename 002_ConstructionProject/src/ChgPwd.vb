Imports ConstructionProject.wsUL

Public Class ChgPwd
    ''' <summary>
    ''' Holds the user's UID, SALT, stored PWD hash and stored SQST hash; the first check and the
    ''' update both read it.
    ''' </summary>
    Private _uinfo As UsrCrd
    Private _PwdRecoveyBySQST As Boolean

    ''' <summary>
    ''' Becomes True only when the service call returns 1; every other path, including closing
    ''' early, leaves it False.
    ''' </summary>
    Public success As Boolean

    Public Sub New(uInfo As UsrCrd, Optional ByVal PwdRecoveyBySQST As Boolean = False)

        If uInfo Is Nothing Then
            Exit Sub
        End If

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _uinfo = uInfo
        _PwdRecoveyBySQST = PwdRecoveyBySQST
        success = False
        ' In recovery mode the first box takes the security-question answer instead of the old
        ' password, so it is relabelled and made multiline.
        If _PwdRecoveyBySQST Then
            Label1_OldPwdSQST.Text = My.Resources.strings.CPUL_EnterSQST
            TextBox1_SQST.Multiline = True
            TextBox1_SQST.PasswordChar = ""
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1_SQST_enterd.Click 'check SaltQuestion

        If _PwdRecoveyBySQST Then
            ' The typed answer is hashed with the user's salt and compared with the stored SQST
            ' hash, so the plain answer is never compared directly.
            If UserScr.Hash512(TextBox1_SQST.Text, _uinfo.SALT) = _uinfo.SQST Then

                ' On a match the first step is hidden and the new-password step is shown.
                Label2_TypePwd.Visible = True
                Label3_ReTypePwd.Visible = True
                TextBox2_Pwd1.Visible = True
                TextBox3_Pwd2.Visible = True
                TextBox1_SQST.Visible = False
                Label1_OldPwdSQST.Visible = False
                Button1_SQST_enterd.Visible = False
                Button2_NewPwds_Enterd.Visible = True
            Else

                MsgBox(My.Resources.messages.CPUL_SQST_wrong, vbExclamation + vbOKOnly, My.Resources.messages.CPUL_UserManagement)
                ' One wrong answer ends the dialog; the user must reopen it to try again.
                Me.Close()
            End If
        Else
            ' In normal mode the old password is hashed with the same salt and compared with the
            ' stored PWD hash.
            If UserScr.Hash512(TextBox1_SQST.Text, _uinfo.SALT) = _uinfo.PWD Then

                Label2_TypePwd.Visible = True
                Label3_ReTypePwd.Visible = True
                TextBox2_Pwd1.Visible = True
                TextBox3_Pwd2.Visible = True
                TextBox1_SQST.Visible = False
                Label1_OldPwdSQST.Visible = False
                Button1_SQST_enterd.Visible = False
                Button2_NewPwds_Enterd.Visible = True
            Else

                MsgBox(My.Resources.messages.CPUL_PwdWrong, vbExclamation + vbOKOnly, My.Resources.messages.CPUL_UserManagement)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2_NewPwds_Enterd.Click
        If TextBox2_Pwd1.Text = TextBox3_Pwd2.Text Then

            ' The new password is hashed with the existing salt, and SALT and SQST are sent back
            ' unchanged.
            Dim tmppwd As String = UserScr.Hash512(TextBox2_Pwd1.Text, _uinfo.SALT)
            Using wsc As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)

                If wsc.user_chPwd(_uinfo.UID, tmppwd, _uinfo.SALT, _uinfo.SQST) = 1 Then

                    MsgBox(My.Resources.messages.CPUL_PwdChangedSuccess, vbInformation + vbOKOnly, My.Resources.messages.CPUL_UserManagement)
                    success = True
                Else
                    MsgBox(My.Resources.messages.CPUL_PwdChangedFailure, vbExclamation + vbOKOnly, My.Resources.messages.CPUL_UserManagement)
                End If
                ' The dialog closes after the service replies, whether or not the change
                ' succeeded.
                Me.Close()
            End Using
        Else

            ' On a mismatch the dialog stays open, so both boxes can be typed again.
            MsgBox(My.Resources.messages.CPUL_NewUsr_PwdMismatch, vbExclamation + vbOKOnly, My.Resources.messages.CPUL_UserManagement)
        End If
    End Sub

    Private Sub Button3_Exit_Click(sender As Object, e As EventArgs) Handles Button3_Exit.Click
        Me.Close()
    End Sub
End Class
