''' <summary>
''' Picks the document storage backend from SM.communicationType and sets up the matching client,
''' export folder, tracking path and tracking config name in one step. "Sharepoint" and
''' "SharepointOnline" each get their own manager built from their SM settings, and any other value
''' falls back to local folders. Callers read the four public fields right after construction.
''' </summary>
Friend Class ImportExportHelper

    Public client As SkyDriveIntegration.IDocServiceManager
    Public exportFolderPath As String
    Public trackingPath As String
    Public configName As String

    Public Sub New()
        Select Case SM.communicationType
            Case "Sharepoint"
                client = New SkyDriveIntegration.SharepointServerManager(SM.spSiteUrl, SM.spUser, SM.spPassword, SM.spReadyForImportRestr, SM.spReadyColumn, SM.spReadyValue)
                exportFolderPath = SM.spLib
                trackingPath = SM.SharepointTrackingPath
                configName = "SharepointTracking"
            Case "SharepointOnline"
                client = New SkyDriveIntegration.SharepointOnlineManager(SM.spoSiteUrl, SM.spoUser, SM.spoPassword, SM.spoReadyForImportRestr, SM.spoReadyColumn)
                exportFolderPath = SM.spoLib
                trackingPath = SM.SharepointOnlineTrackingPath
                configName = "SharepointOnlineTracking"
            Case Else
                client = New SkyDriveIntegration.LocalFoldersManager(SM.lfReadyForImportRestr)
                exportFolderPath = SM.LFExFormFolderPath
                trackingPath = SM.LocalFoldersTrackingPath
                configName = "LocalFoldersTracking"
        End Select
    End Sub

End Class
