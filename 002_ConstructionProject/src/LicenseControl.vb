''' <summary>
''' Shows the current license and activation details, and lets the user request activation or
''' refresh the license from the web. All three paths end in PrintLicInfo, which rebuilds the whole
''' text from the settings store and SM. It runs on load, after an activation dialog closes with OK,
''' and after WsActivation.LicLoadWeb returns True.
''' </summary>
Public Class LicenseControl

    Public Overrides Sub LoadSettings()
        Try
            PrintLicInfo()
            IsSettingsLoaded = True
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Private Sub bActivationRequest_Click(sender As Object, e As EventArgs) Handles bActivationRequest.Click
        ' Using disposes the dialog once it closes, whatever the result.
        Using ActForm = New ActivationRequestCP
            If ActForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintLicInfo()
            End If
        End Using
    End Sub

    Private Sub bUpdateLicense_Click(sender As Object, e As EventArgs) Handles bUpdateLicense.Click
        ' On failure the shown text is left as it was and only a warning appears.
        If WsActivation.LicLoadWeb Then
            PrintLicInfo()
            MessageBox.Show(My.Resources.messages.Lic_Refresh, My.Resources.strings.ConstructionProject, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(My.Resources.messages.Lic_Refresh_Failed, My.Resources.strings.ConstructionProject, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    Private Sub PrintLicInfo()
        Dim LicCompany = SM.settingsStoreManager.GetItem("ActivationConpany")
        ' The PrintLicInfo resource is a format string whose placeholders receive a line break,
        ' then the license label joined with Activation.License, then company, user, phone and
        ' email from the store.
        Dim licInfoFomat As String = String.Format(My.Resources.messages.PrintLicInfo,
                                                    vbCrLf,
                                                    My.Resources.messages.License & Activation.License,
                                                    SM.settingsStoreManager.GetItem("ActivationConpany"),
                                                    SM.settingsStoreManager.GetItem("ActivationUser"),
                                                    SM.settingsStoreManager.GetItem("ActivationPhone"),
                                                    SM.settingsStoreManager.GetItem("ActivationEmail"))
        Dim CurrLicenseExpDate = SM.CurrLicenseExpDate
        ' With no expiry date stored, the text ends after the contact details.
        If CurrLicenseExpDate IsNot Nothing Then
            licInfoFomat += vbCrLf & vbCrLf & My.Resources.messages.PrintLicInfo_ExpDate
            ' Expiry years of 2040 or later print the unlimited text. For example, an expiry in
            ' 2045 shows that text, while one in 2030 prints its date.
            If CurrLicenseExpDate.Value.Year >= 2040 Then
                licInfoFomat += My.Resources.messages.PrintLicInfo_Unlimited
            Else
                ' Date zeroes the time part, so the default ToString shows midnight with the date
                ' in the current culture's format.
                licInfoFomat += CurrLicenseExpDate.Value.Date.ToString
            End If
        End If

        LicInfo.Text = licInfoFomat
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens the same activation request dialog as the activation button and refreshes the text
        ' only when it returns OK.
        Using ActForm = New ActivationRequestCP
            If ActForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintLicInfo()
            End If
        End Using
    End Sub
End Class
