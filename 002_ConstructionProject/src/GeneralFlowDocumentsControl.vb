' Loads and saves the general document-flow settings: the project portfolio folder, two Excel
' field names, and the choice of communication channel among local folders, SharePoint and
' SharePoint Online. The portfolio folder is shown but not written back by SaveSettings. Load
' falls back to local folders when no channel flag is stored as true. Save writes each flag
' separately, plus one communicationType string derived from them.
Imports ixlemex

Public Class GeneralFlowDocumentsControl
    Public Overrides Sub LoadSettings()
        Try
            tbProjPortfolioFolder.Text = SM.ProjPortfolioFolder
            cf_Excel_DocsSchema.Text = SM.settingsStoreManager.GetItem("cf_Excel_DocsSchema")
            cf_Excel_DontPublishFlag.Text = SM.settingsStoreManager.GetItem("cf_Excel_DontPublishFlag")
            communicationTypeLocalFolders.Checked = SM.settingsStoreManager.GetBool("communicationTypeLocalFolders", False)
            communicationTypeSharepoint.Checked = SM.settingsStoreManager.GetBool("communicationTypeSharepoint", False)
            communicationTypeSharepointOnline.Checked = SM.settingsStoreManager.GetBool("communicationTypeSharepointOnline", False)

            ' Makes sure one channel is selected: a first run with no stored flags, where all
            ' three default to False, ends with local folders checked.
            If Not communicationTypeLocalFolders.Checked And
                Not communicationTypeSharepoint.Checked And
                Not communicationTypeSharepointOnline.Checked Then communicationTypeLocalFolders.Checked = True

            IsSettingsLoaded = True
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        Try
            SM.settingsStoreManager.SetItem("cf_Excel_DocsSchema", cf_Excel_DocsSchema.Text)
            SM.settingsStoreManager.SetItem("cf_Excel_DontPublishFlag", cf_Excel_DontPublishFlag.Text)
            ' SharePoint is checked before SharePoint Online, and anything else maps to
            ' LocalFolders, so if both SharePoint flags were checked the stored string would be
            ' "Sharepoint".
            SM.settingsStoreManager.SetItem("communicationType", IIf(communicationTypeSharepoint.Checked, "Sharepoint",
                                                        IIf(communicationTypeSharepointOnline.Checked, "SharepointOnline",
                                                        "LocalFolders")))
            SM.settingsStoreManager.SetItem("communicationTypeLocalFolders", communicationTypeLocalFolders.Checked)
            SM.settingsStoreManager.SetItem("communicationTypeSharepoint", communicationTypeSharepoint.Checked)
            SM.settingsStoreManager.SetItem("communicationTypeSharepointOnline", communicationTypeSharepointOnline.Checked)
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub
End Class
