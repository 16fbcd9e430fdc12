''' <summary>
''' Handles licence activation in two modes chosen by radio buttons. In the enterprise mode, the
''' company contact fields are saved to the settings store, a corporate request goes to the wsUL web
''' service, and the same details are sent by email. In the personal mode, a user logs in by email
''' and a password hash checked against the account from user_check, or a new account is created.
''' Whenever a personal account is resolved, RefreshLicenseInfo loads its computers into _uComp and
''' this machine's entry into _curCompIsLicensed; together with _uInfo, these feed the
''' licence-management and password dialogs. UpdatePanel enables only the controls of the selected
''' mode. Wrong passwords are counted, and from the fourth one on, OK switches to a password change
''' or reset path and closes the form.
''' </summary>
Public Class ActivationRequestCP

    ''' <summary>
    ''' Wrong password count for this dialog instance; it is never reset, so once it reaches 4 every
    ''' later OK click takes the lockout path.
    ''' </summary>
    Private _pwdCount As Integer = 0
    Private _uInfo As wsUL.UsrCrd
    Private _uComp() As wsUL.UsrComp
    ''' <summary>
    ''' Entry of _uComp whose PCID equals this computer's ID and whose LTYPE is 0 or more; Nothing
    ''' when no entry matches.
    ''' </summary>
    Private _curCompIsLicensed As wsUL.UsrComp

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim cONp As String = SM.settingsStoreManager.GetItem("ActivationConpany")
        ' A saved company name preselects enterprise mode, since it is only stored by an
        ' enterprise request.
        If String.IsNullOrEmpty(cONp) Then
            Me.RadioButton2_Ent.Checked = False
            Me.RadioButton1_Per.Checked = True
        Else
            Me.RadioButton2_Ent.Checked = True
            Me.RadioButton1_Per.Checked = False
        End If

        ' Called explicitly so the panel matches the mode even when setting Checked above raised
        ' no CheckedChanged event because the value did not change.
        UpdatePanel()
        Me.tbCompany.Text = cONp
        Me.tbUserName.Text = SM.settingsStoreManager.GetItem("ActivationUser")
        Me.tbPhone.Text = SM.settingsStoreManager.GetItem("ActivationPhone")
        Me.tbEmail.Text = SM.settingsStoreManager.GetItem("ActivationEmail")
        Me.tbIDComp.Text = SM.ComputerID

        ' Sets TLS 1.2 process-wide before any web service call made from this form.
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(sender As Object, e As EventArgs) Handles bOk.Click
        ' The count only grows after user_check returned an account, so _uInfo is set here.
        ' Example: four wrong passwords bring the count to 4, and the fifth click lands here
        ' instead of logging in.
        If Me._pwdCount >= 4 Then
            If MsgBox(My.Resources.messages.CPUL_MAxPwdAttemptsExceeded, MsgBoxStyle.OkCancel, My.Resources.messages.CPUL_UserManagement) = MsgBoxResult.Ok Then
                Dim pwdChanged As Boolean
                Using frm As New ChgPwd(_uInfo, True)
                    frm.ShowDialog()
                    pwdChanged = frm.success
                End Using
                ' If the change dialog was cancelled or failed, a generated password sent by email
                ' is offered instead.
                If Not pwdChanged Then
                    If MsgBox(My.Resources.messages.CPUL_Pwd_Renew, MsgBoxStyle.YesNo, My.Resources.messages.CPUL_UserManagement) = MsgBoxResult.Yes Then
                        GenerateAndSendNewPwd()
                    End If
                End If
            End If
            ' The form closes in every lockout outcome, including Cancel on the first prompt.
            Me.Close()
            Exit Sub
        End If

        If Me.RadioButton2_Ent.Checked Then
            ' All four fields are required after trimming; whitespace-only input counts as empty.
            If String.IsNullOrEmpty(Trim(Me.tbCompany.Text)) OrElse String.IsNullOrEmpty(Trim(Me.tbUserName.Text)) OrElse String.IsNullOrEmpty(Trim(Me.tbEmail.Text)) OrElse String.IsNullOrEmpty(Trim(Me.tbPhone.Text)) Then
                MsgBox(My.Resources.messages.CPUL_NewEnterpriseUser_EmptyFields)
                Exit Sub
            End If

            If Not Misc.IsValidEmail(Trim(tbEmail.Text)) Then
                MsgBox(My.Resources.messages.CPUL_NewEnterpriseUser_WrongEmail)
                Exit Sub
            End If

            ' Saved before sending so the constructor refills them and preselects enterprise mode
            ' next time.
            SM.settingsStoreManager.SetItem("ActivationConpany", Trim(Me.tbCompany.Text))
            SM.settingsStoreManager.SetItem("ActivationUser", Trim(Me.tbUserName.Text))
            SM.settingsStoreManager.SetItem("ActivationPhone", Trim(Me.tbPhone.Text))
            SM.settingsStoreManager.SetItem("ActivationEmail", Trim(Me.tbEmail.Text))

            Dim requestBody As String = String.Format(My.Resources.messages.Lic_Info,
                vbNewLine,
                Trim(tbCompany.Text),
                Trim(tbUserName.Text),
                Trim(tbPhone.Text),
                Trim(tbEmail.Text),
                tbIDComp.Text)
            ' Untyped result of corp_request; it keeps its initial value if the call throws,
            ' because the exception is swallowed and the email step still runs.
            Dim res
            Try
                Using wsc As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                    With wsc
                        res = .corp_request(Trim(tbCompany.Text), Trim(tbIDComp.Text), 1, Trim(tbUserName.Text), Trim(tbEmail.Text), Trim(tbPhone.Text), Now.ToString("yyyy-MM-dd HH:mm", System.Globalization.CultureInfo.InvariantCulture), "")
                    End With
                End Using
            Catch ex As Exception
#If DEBUG Then
                Stop
#End If
            End Try
            If Misc.SendEmail(My.Resources.messages.ActKey_request, requestBody) Then
                MessageBox.Show(My.Resources.messages.MailSent, My.Resources.strings.ConstructionProject, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' When mailing fails, the request text with a support address prepended goes to
                ' the clipboard for pasting, and the message reports Failed when res equals 0,
                ' otherwise OK.
                requestBody = String.Format("Email: support@vendor.example{0}{1}", vbNewLine, requestBody)
                My.Computer.Clipboard.SetText(requestBody)
                MessageBox.Show(String.Format(My.Resources.messages.MailNotSent_CP, vbNewLine, IIf(res = 0, "Failed", "OK")), My.Resources.strings.ConstructionProject, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            Dim v As String = Trim(tbEmail_P.Text)
            Dim regv As New RegexUtilities
            If regv.IsValidEmail(v) Then
                Try
                    Using wsc As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                        _uInfo = wsc.user_check(v)
                        ' A UID of 0 means no account exists for this email, which leads to the
                        ' offer to create one.
                        If _uInfo.UID <> 0 Then
                            Dim res = UserScr.Hash512(Me.tb_Pwd_P.Text, _uInfo.SALT)
                            ' The typed password is hashed with the account's stored salt and
                            ' compared with the stored hash.
                            If _uInfo.PWD = res Then
                                RefreshLicenseInfo(wsc)
                            Else
                                MsgBox(My.Resources.messages.CPUL_PwdWrong, MsgBoxStyle.Exclamation, My.Resources.messages.CPUL_UserManagement)
                                Me._pwdCount += 1
                            End If
                        Else
                            If MsgBox(String.Format(My.Resources.messages.CPUL_noUserFound, v), MsgBoxStyle.YesNo, My.Resources.messages.CPUL_UserManagement) = MsgBoxResult.Yes Then
                                ' New accounts need at least 10 characters, so a 9-character
                                ' password is rejected before anything is sent.
                                If Me.tb_Pwd_P.Text.Length < 10 Then
                                    MsgBox(String.Format(My.Resources.messages.CPUL_NewUsr_PWD_tooshort, v), MsgBoxStyle.Exclamation)
                                    Exit Sub
                                Else
                                    Try
                                        ' A fresh random salt is made for the new account. NewUser
                                        ' collects QSTS, and an empty QSTS means nothing is sent
                                        ' to user_add.
                                        Dim salt As String = UserScr.CreateRandomSalt()
                                        Dim res = UserScr.Hash512(Me.tb_Pwd_P.Text, salt)
                                        Using frm As New NewUser(res, salt)
                                            frm.Text = v
                                            frm.ShowDialog(Me)
                                            If Not String.IsNullOrEmpty(frm.QSTS) Then
                                                Dim newResp As String = wsc.user_add(v, res, salt, frm.QSTS)
                                                ' Only a response starting with SUCCESS continues;
                                                ' the account is fetched again to get its UID before
                                                ' licences are loaded.
                                                If newResp.StartsWith("SUCCESS") Then
                                                    _uInfo = wsc.user_check(v)
                                                    If _uInfo.UID <> 0 Then
                                                        MsgBox(String.Format(My.Resources.messages.CPUL_UserAddedSuccessefully, v), MsgBoxStyle.Information)
                                                        RefreshLicenseInfo(wsc)
                                                    Else
                                                        MsgBox(String.Format(My.Resources.messages.CPUL_UserNotAdded, v), MsgBoxStyle.Information)
                                                    End If
                                                End If
                                            End If
                                        End Using
                                    Catch ex As Exception

                                    End Try
                                End If
                            End If
                        End If
                    End Using
                Catch ex As Exception
                    ' Any exception from the calls in this branch outside the inner add-user Try,
                    ' including failures inside RefreshLicenseInfo, is reported as a connectivity
                    ' problem.
                    MsgBox(My.Resources.messages.CPUL_ConnectivityProblem, MsgBoxStyle.Exclamation)
                End Try
            Else
                MsgBox(My.Resources.messages.CPUL_WrongEmailFormat, MsgBoxStyle.Exclamation, My.Resources.messages.CPUL_UserManagement)
            End If
        End If
    End Sub

    Private Sub GenerateAndSendNewPwd()
        Dim newPasw = UserScr.CreatePwd()
        ' The new password is hashed with the account's existing salt and sent with the same SQST,
        ' so only the hash changes. The plain password then goes to the address in tbEmail_P, and
        ' both calls must return 1 for success.
        Dim newPasw5 = UserScr.Hash512(newPasw.ToString, _uInfo.SALT)
        Using wsc As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
            If wsc.user_chPwd(_uInfo.UID, newPasw5, _uInfo.SALT, _uInfo.SQST) = 1 Then
                If wsc.snpw(Me.tbEmail_P.Text, newPasw.ToString) = 1 Then
                    MsgBox(My.Resources.messages.CPUL_PwdReset, MsgBoxStyle.Information, My.Resources.messages.CPUL_UserManagement)
                Else
                    MsgBox(My.Resources.messages.CPUL_PwdChangedFailure, MsgBoxStyle.Exclamation, My.Resources.messages.CPUL_UserManagement)
                End If
            Else
                MsgBox(My.Resources.messages.CPUL_PwdChangedFailure, MsgBoxStyle.Exclamation, My.Resources.messages.CPUL_UserManagement)
            End If
        End Using
    End Sub

    Private Sub RefreshLicenseInfo(svc As wsUL.CPULPortTypeClient)
        ' Replaces the cached list on each call, and the match is reset so an entry from a
        ' previously loaded account cannot remain.
        Me._uComp = svc.comps_check(Me._uInfo.UID)
        Me._curCompIsLicensed = Nothing
        Me.Label_P_TotalLicQnt.Visible = True

        If Me._uComp.Count > 0 Then
            For Each uc As wsUL.UsrComp In Me._uComp
                ' The first matching entry wins; entries with LTYPE below 0 are skipped even for
                ' this computer.
                If uc.PCID = SM.ComputerID And uc.LTYPE >= 0 Then
                    Me._curCompIsLicensed = uc
                    Exit For
                End If
            Next
            If _curCompIsLicensed IsNot Nothing Then
                ' EXPDate must be in yyyy-MM-dd form; ParseExact throws otherwise, and the
                ' exception reaches the caller's Catch block.
                Dim licTerm As Date = Date.ParseExact(_curCompIsLicensed.EXPDate, "yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
                ' LTYPE 1 shows PRO; any other accepted value, such as 0, shows STD.
                Dim cpType As String = IIf(_curCompIsLicensed.LTYPE = 1, "PRO ", "STD ")
                ' Years 2040 or later are shown as unlimited, so an EXPDate of 2045-01-01 with
                ' LTYPE 0 gives STD followed by the unlimited text.
                If licTerm.Year >= 2040 Then
                    Me.Label1_LicExpDate.Text = cpType + My.Resources.messages.PrintLicInfo_Unlimited
                Else
                    Me.Label1_LicExpDate.Text = String.Format(My.Resources.messages.CPUL_LicenseTerm, cpType) + licTerm.Date.ToShortDateString
                End If
                Me.Label1_LicExpDate.ForeColor = Color.Maroon
            Else
                Me.Label1_LicExpDate.Text = String.Empty
            End If
            ' The count covers every returned entry, including other computers and entries with
            ' LTYPE below 0.
            Me.Label_P_TotalLicQnt.Text = String.Format(My.Resources.messages.CPUL_P_TotLicQnt, Me._uComp.Count)
            Me.Label_P_TotalLicQnt.ForeColor = Color.Maroon
            Me.Label_P_TotalLicQnt.BackColor = SystemColors.ControlLight

            Me.bt_PLicManage.Text = My.Resources.strings.CPUL_bt_ManageLic
            Me.bt_PLicManage.BackColor = SystemColors.ControlLight
            Me.bt_PLicManage.ForeColor = Color.Maroon
        Else
            Me.Label_P_TotalLicQnt.Text = String.Format(My.Resources.messages.CPUL_P_TotLicQntIsZero)
            Me.Label_P_TotalLicQnt.ForeColor = SystemColors.ControlText
            Me.Label_P_TotalLicQnt.BackColor = SystemColors.Control
            Me.bt_PLicManage.Text = My.Resources.strings.CPUL_bt_ManageLic_BuyOne
            Me.bt_PLicManage.BackColor = SystemColors.ControlLight
            Me.bt_PLicManage.ForeColor = Color.DarkRed
        End If
        ' These buttons only appear after an account has been loaded; tbEmail_P_TextChanged hides
        ' them again.
        Me.bt_ChPwd.Visible = True
        Me.bt_PLicManage.Visible = True
    End Sub

    Private Sub RadioButton2_Ent_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2_Ent.CheckedChanged
        UpdatePanel()
    End Sub

    Private Sub UpdatePanel()
        ' Enterprise fields are enabled only in enterprise mode, and the personal fields below
        ' only otherwise.
        Me.tbCompany.Enabled = Me.RadioButton2_Ent.Checked
        Me.tbEmail.Enabled = Me.RadioButton2_Ent.Checked
        Me.tbPhone.Enabled = Me.RadioButton2_Ent.Checked
        Me.tbUserName.Enabled = Me.RadioButton2_Ent.Checked

        Me.Label1_Company.Enabled = Me.RadioButton2_Ent.Checked
        Me.Label2_UserName.Enabled = Me.RadioButton2_Ent.Checked
        Me.Label3_AdminPhone.Enabled = Me.RadioButton2_Ent.Checked
        Me.Label4_AdminEmail.Enabled = Me.RadioButton2_Ent.Checked

        Me.Label_P_Info.Visible = Not Me.RadioButton2_Ent.Checked

        Me.tb_Pwd_P.Enabled = Not Me.RadioButton2_Ent.Checked
        Me.tbEmail_P.Enabled = Not Me.RadioButton2_Ent.Checked
        Me.Label8_Pwd_P.Enabled = Not Me.RadioButton2_Ent.Checked
        Me.Label6_Email_P.Enabled = Not Me.RadioButton2_Ent.Checked
        Me.Label_P_TotalLicQnt.Enabled = Not Me.RadioButton2_Ent.Checked

        If Me.RadioButton2_Ent.Checked Then
            Me.RadioButton1_Per.ForeColor = SystemColors.ControlDark
            Me.RadioButton2_Ent.ForeColor = Color.DarkRed
            Me.bOk.Text = My.Resources.strings.CPUL_bt_LoginRequest2
            Me.ToolTip1.SetToolTip(bOk, My.Resources.messages.CPUL_ActRequest_bOK_toolTip_Enterprise)
            ' Hidden in enterprise mode and not shown again by switching back; only
            ' RefreshLicenseInfo makes it visible.
            bt_PLicManage.Visible = False
        Else
            Me.RadioButton1_Per.ForeColor = Color.DarkRed
            Me.RadioButton2_Ent.ForeColor = SystemColors.ControlDark
            Me.bOk.Text = My.Resources.strings.CPUL_bt_LoginRequest
            Me.ToolTip1.SetToolTip(bOk, My.Resources.messages.CPUL_ActRequest_bOK_toolTip_Personal)
        End If

        ' The label is reset on every mode change; RefreshLicenseInfo later replaces it with the
        ' account's licence for this computer.
        Dim GVLicED As Date? = SM.CurrLicenseExpDate
        If GVLicED IsNot Nothing Then
            Me.Label1_LicExpDate.Text = My.Resources.messages.PrintLicInfo_ExpDate
            If GVLicED.Value.Year >= 2040 Then
                Me.Label1_LicExpDate.Text += My.Resources.messages.PrintLicInfo_Unlimited
            Else
                Me.Label1_LicExpDate.Text += GVLicED.Value.Date.ToString
            End If
        Else
            Me.Label1_LicExpDate.Text = String.Empty
        End If


    End Sub

    Private Sub bt_PLicManage_Click(sender As Object, e As EventArgs) Handles bt_PLicManage.Click
        ' The dialog receives the cached account, computer list and match from the last
        ' RefreshLicenseInfo.
        Using frm As New LicManagement(_uInfo, _uComp, _curCompIsLicensed)
            frm.ShowDialog(Me)
            Try
                Using wsc As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                    ' The text from before the refresh is kept, so a changed label after reloading
                    ' triggers the delay warning.
                    Dim bu = Label1_LicExpDate.Text
                    RefreshLicenseInfo(wsc)
                    If Not Label1_LicExpDate.Text.Equals(bu) Then
                        MsgBox(My.Resources.messages.CPUL_LicUpdateDelayWarning, MsgBoxStyle.Information, My.Resources.strings.CPUL_bt_ManageLic)
                    End If
                End Using
            Catch ex As Exception
                MsgBox(My.Resources.messages.CPUL_ConnectivityProblem, MsgBoxStyle.Exclamation)
            End Try
        End Using
    End Sub

    Private Sub tbEmail_P_TextChanged(sender As Object, e As EventArgs) Handles tbEmail_P.TextChanged
        ' A different email means the shown licence data belongs to another account, so it stays
        ' hidden until the next login.
        Me.bt_PLicManage.Visible = False
        Me.Label_P_TotalLicQnt.Visible = False
    End Sub

    Private Sub bt_ChPwd_Click(sender As Object, e As EventArgs) Handles bt_ChPwd.Click
        Using frm As New ChgPwd(_uInfo, False)
            frm.ShowDialog()
        End Using
        ' Closes after the password dialog whatever its outcome.
        Me.Close()
    End Sub
End Class
