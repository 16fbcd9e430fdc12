' Works out the current license type and caches it in SM.CurrLicense. GetLicenseType returns the
' cached value or calls SearchLic. SearchLic makes sure a license archive exists in the shared
' settings folder, fetching it with LicLoadWeb if needed, and then reads the entry for this
' computer's ID. If no usable type is found, OnPaidOrFreeCheck asks a web service using a UID
' stored in the registry. LicLoadWeb tries the service first, whose base64 reply
' Decode64bStringToFile writes out as a zip, and falls back to a direct download.
Imports System.Net
Imports System.ServiceModel.Channels
Imports TPExchange

Public Class WsActivation
    ''' <summary>
    ''' Shared, so the under-30-days warning is shown at most once while this stays True.
    ''' </summary>
    Public Shared Property LicenceExpirationMSG_IsShown As Boolean


    Public Shared Function GetLicenseType() As String
        ' An empty cache means no type is known yet. LicLoadWeb empties it to force a new search.
        If SM.CurrLicense <> String.Empty Then Return SM.CurrLicense
        Return SearchLic()
    End Function

    Public Shared Function SearchLic()
        ' EDU is both the default and the "not found" marker tested after the loop. If anything
        ' throws, the Catch returns whatever is cached at that point.
        SM.CurrLicense = EnumLicenseType.EDU.ToString
        Try
            If Not LicenseExport.CheckArchive(SM.SharedLocalSettingsPath) Then LicLoadWeb()
            ' LicLoadWeb clears the cached type, so EDU is set again before the search.
            SM.CurrLicense = EnumLicenseType.EDU.ToString

            Dim l = LicenseExport.Load(SM.SharedLocalSettingsPath)

            For Each s In l
                ' Only the first entry for this computer is used, because Exit For ends the loop
                ' whether or not it has expired.
                If s.CompId = SM.ComputerID Then
                    SM.CurrLicenseExpDate = s.EndDate
                    ' An expired entry leaves the type at EDU, so the web service check still runs
                    ' afterwards.
                    If s.EndDate < Date.Now Then
                        MessageBox.Show(My.Resources.strings.LicenseExpired, My.Resources.strings.TurboPlanner,
                                    MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Else
                        Dim ExpPeriod As TimeSpan = s.EndDate - Date.Now
                        ' Days truncates, so 29 days and 23 hours left gives 29 and shows the
                        ' warning, while exactly 30 days gives 30 and shows nothing.
                        If ExpPeriod.Days < 30 Then
                            If Not LicenceExpirationMSG_IsShown Then
                                MessageBox.Show(String.Format(My.Resources.strings.LicenceLessThen30days, ExpPeriod.Days), My.Resources.strings.TurboPlanner,
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                LicenceExpirationMSG_IsShown = True
                            End If

                        End If

                        SM.CurrLicense = s.LicenseType

                    End If
                    Exit For
                End If
            Next
            If SM.CurrLicense = EnumLicenseType.EDU.ToString Then SM.CurrLicense = OnPaidOrFreeCheck()
        Catch ex As Exception
            Return SM.CurrLicense
        End Try

        Return SM.CurrLicense
    End Function

    Private Shared Function OnPaidOrFreeCheck() As String
        Dim lt = EnumLicenseType.EDU.ToString
        ' If the value is missing, the default -1 is used, which skips the web check and returns
        ' EDU.
        Dim uid = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "UID", -1))
        If uid > 0 Then
            Try
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

                Using c = New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                    ' A reply of -1 resets the stored UID to -1, so later checks skip the call.
                    ' Any other reply besides 0 or 1, or any exception, leaves EDU.
                    Select Case CInt(c.checklic(uid, SM.ComputerID))
                        Case = -1
                            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "UID", -1)
                        Case = 0
                            lt = EnumLicenseType.STD.ToString
                        Case = 1
                            lt = EnumLicenseType.PRO.ToString
                    End Select
                End Using
            Catch
            End Try
        End If
        Return lt
    End Function

    Public Shared Function LicLoadWeb() As Boolean
        Dim r = True
        Dim licFilename = String.Format("{0}\{1}.zip", SM.SharedLocalSettingsPath, TPExchange.Misc.LicenseExprortName)

        Try
            ' GetLicFromWS catches its own exceptions and reports failure through its return
            ' value, which becomes the result here. The cache is cleared in either case.
            r = GetLicFromWS(licFilename)
            SM.CurrLicense = String.Empty
        Catch ex As Exception
            Try
                Using wc = New WebClient()
                    wc.Proxy = SM.ProxySet.GetProxy
                    wc.DownloadFile(String.Format("{0}/{1}.zip", ActivationStore.LicStoreUrl, TPExchange.Misc.LicenseExprortName), licFilename)
                End Using
                SM.CurrLicense = String.Empty
            Catch ex2 As Exception
                r = False
            End Try
        End Try
        Return r
    End Function

    Public Shared Function GetLicFromWS(DestPath As String) As Boolean
        Dim r As Boolean = True
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Using wu = New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                ' An empty or null reply means there is nothing to write, so failure is reported.
                Dim s As String = wu.gfl("")
                If Not String.IsNullOrEmpty(s) Then
                    Decode64bStringToFile(s, DestPath)
                Else
                    r = False
                End If
            End Using
        Catch e As Exception
            MsgBox(e.Message & ControlChars.NewLine & e.StackTrace)
            r = False
        End Try
        Return r
    End Function

    Public Shared Sub Decode64bStringToFile(src As String, destFile As String)
        If String.IsNullOrEmpty(src) Then Return
        Try
            Dim ByList As Byte() = Convert.FromBase64String(src)
            ' Decoding happens before the delete, so invalid base64 leaves any existing archive
            ' untouched.
            If IO.File.Exists(destFile) Then IO.File.Delete(destFile)

            Using fs = New IO.FileStream(destFile, IO.FileMode.Create)
                fs.Write(ByList, 0, ByList.Length)
                fs.Close()
            End Using
        Catch e As Exception
        End Try

    End Sub

End Class
