Imports System.ComponentModel
Imports TPExchange.CommandClass
Imports Microsoft.Office.Interop

''' <summary>
''' Downloads a license archive on a background worker, then checks whether this build is older than
''' the version recorded in the shared settings folder.
''' </summary>
Public Class CommandReader
    Private bw As BackgroundWorker = New BackgroundWorker()
    Private Shared filename As String = SM.SharedLocalSettingsPath & "/system.xml"

    Public Sub Update()
        Try
            ' Returns without downloading only when the archive check passes and the license type
            ' is PRO; every other outcome goes on to start the worker.
            If TPExchange.LicenseExport.CheckArchive(SM.SharedLocalSettingsPath) = True Then
                If WsActivation.GetLicenseType() = EnumLicenseType.PRO.ToString() Then
                    Return
                End If
            End If
            ' These flags must be set before the worker runs, because CancelAsync requires
            ' WorkerSupportsCancellation to be true.
            bw.WorkerReportsProgress = True
            bw.WorkerSupportsCancellation = True
            AddHandler bw.DoWork, AddressOf bw_DoWork
            If Not bw.IsBusy = True Then
                bw.RunWorkerAsync()
            ElseIf bw.WorkerSupportsCancellation = True Then
                bw.CancelAsync()
                bw.RunWorkerAsync()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread, and does nothing unless an internet connection is reported.
    ''' </summary>
    Private Sub bw_DoWork(sender As Object, e As DoWorkEventArgs)
        If bw.CancellationPending Then
            e.Cancel = True
        End If
        Try
            Dim ZipFile = $"{SM.SharedLocalSettingsPath}\{TPExchange.Misc.LicenseExprortName}.zip"
            If SM.CheckInternetConnection() Then
                Using webClient As System.Net.WebClient = New System.Net.WebClient
                    webClient.Proxy = SM.ProxySet.GetProxy()
                    Dim LocalFile = $"{SM.SharedLocalSettingsPath}/{TPExchange.Misc.LicenseExprortName}.zip"

                    ' WebClient.DownloadFile overwrites any existing zip at LocalFile; a failed
                    ' download throws into the empty Catch, skipping the steps below.
                    webClient.DownloadFile($"{ActivationStore.LicStoreUrl}/{TPExchange.Misc.LicenseExprortName}.zip", LocalFile)
                End Using
                ' Reached only after a completed download; the cached license is cleared before
                ' the version check.
                SM.CurrLicense = String.Empty
                CheckVersion()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Shared Sub CheckVersion()
        Try
            Dim System As TPCommand = TPCommand.Load(SM.SharedLocalSettingsPath)
            ' Both strings must parse as dates, or the FormatException is swallowed and nothing is
            ' shown.
            If DateTime.Parse(BuildInfo.Build) < DateTime.Parse(System.TPVersion.ActualVersion) Then
                MessageBox.Show(String.Format(My.Resources.messages.TurboPlannerVersion, System.TPVersion.ActualVersion),
                                My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Disconnects the first COM add-in whose description matches, then stops
                ' searching.
                For Each item As Microsoft.Office.Core.COMAddIn In PPInterop.application.COMAddIns
                    If item.Description = "ConstructionProject" Then
                        item.Connect = False
                        Exit For
                    End If
                Next
            End If
        Catch
        End Try
    End Sub
End Class
