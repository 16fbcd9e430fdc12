''' <summary>
''' Shows the current license type and lets the user open the activation request dialog or
''' re-download the license and refresh the label.
''' </summary>
Public Class ActivationControl
    Sub New()

        InitializeComponent()
        PrintLicInfo()    ' печатает имя лицензии
        
    End Sub

    Private Sub bActivationRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bActivationRequest.Click
        Dim ActivationRequestForm = New ActivationRequest
        ActivationRequestForm.ShowDialog()
    End Sub

    Private Sub bUpdateLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bUpdateLicense.Click
        ' A successful download clears the cached type, so the following PrintLicInfo call
        ' re-reads the license archive.
        License.LicLoadWeb()
        PrintLicInfo()     ' печатает имя лицензии
        MessageBox.Show("Лицензия обновлена", My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub PrintLicInfo()     ' печатает имя лицензии
        lLicenseType.Text = "Лицензия: " & License.GetLicenseType
    End Sub

End Class
