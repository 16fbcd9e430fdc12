' Resolves this computer's license type and caches it in AdminMisc.LicenseType. GetLicenseType
' returns the cache when set, else SearchLic reads the downloaded license archive, fetching it
' through LicLoadWeb first if missing. A successful LicLoadWeb clears the cache, forcing the next
' lookup to search again.
Imports TPExchange
Public Class License
    Public Shared Function GetLicenseType() As String
        If Not AdminMisc.LicenseType = String.Empty Then Return AdminMisc.LicenseType
        Return SearchLic()
    End Function

    Public Shared Function SearchLic()
        ' EDU is stored first, so an error, no matching entry or an expired entry all leave EDU as
        ' the result.
        AdminMisc.LicenseType = LicenseTypeEnum.EDU.ToString

        Try
            ' проверка архива на наличие
            If Not LicenseExportUltra.CheckArchive(AdminMisc.SettingsPath) Then
                LicLoadWeb()
            End If
            For Each item In LicenseExportUltra.Load(AdminMisc.SettingsPath)
                ' Only the first entry with this computer's ID is used; the loop stops there.
                If item.CompId = AdminMisc.ComputerID Then
                    If item.EndDate < Date.Now Then
                        MessageBox.Show(My.Resources.Strings.LicenseExpired, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit For
                    Else
                        AdminMisc.LicenseType = item.LicenseType
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
            Return AdminMisc.LicenseType
        End Try
        Return AdminMisc.LicenseType
    End Function

    Public Shared Sub LicLoadWeb()
        Try
            Dim webClient As New System.Net.WebClient
            webClient.Proxy = AdminMisc.ProxySet.GetProxy
            Dim fileLink = String.Format("{0}\{1}.zip", AdminMisc.SettingsPath, Misc.LicenseExprortNameUltra)
            webClient.DownloadFile(String.Format("{0}/{1}.zip", Misc.MirrorLink, Misc.LicenseExprortNameUltra), fileLink)
            AdminMisc.LicenseType = String.Empty
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
End Class
