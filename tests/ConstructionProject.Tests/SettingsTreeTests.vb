Imports ConstructionProject

Public Class SettingsTreeTests

    ''' <summary>The settings windows find their tree nodes, and the panels behind them, by Name.</summary>
    <Fact>
    Public Sub SettingsTreesKeepTheNodeNamesTheirCodeLooksUp()
        Using f As New TPSettings()
            Assert.Single(f.TreeView1.Nodes.Find("Panel_Updates", True))
        End Using
        Using f As New SettingsMain()
            Assert.NotNull(f.tv.Nodes("SystemSettings").Nodes("Proxy"))
        End Using
    End Sub

    ''' <summary>
    ''' A saved list of two subscriber folders (Документооборот › Папки подписчиков) whose lines end
    ''' in LF, as Mono's text box gives them, has both after the settings are read again, as at the
    ''' next start: in the folder list and in the panel.
    ''' </summary>
    <Fact>
    Public Sub SavedSubscriberFoldersAreAllReadBack()
        StartAddIn()
        ' The shared settings as the start reads them after choosing the shared folder.
        SM.settingsStoreManager.Load()
        Dim kept = SM.settingsStoreManager.GetItem("SyncFolders")
        Dim answerer As New DialogAnswerer(Sub(f) f.Close())
        Try
            SM.settingsStoreManager.SetItem("SyncFolders", "Forms\A;a@example.test;;False;500" & vbLf & "Forms\B;b@example.test;;False;400" & vbLf)
            SM.settingsStoreManager.Save()
            SM.settingsStoreManager.Load()

            Assert.Equal({"Forms\A", "Forms\B"}, SM.SyncFolders.Select(Function(f) f.FolderName))
            Using panel As New SubscribersFoldersControl()
                panel.LoadSettings()
                Assert.Equal({"a@example.test", "b@example.test"}, panel.SubscriptionFoldersDataGridView.Rows.Cast(Of Windows.Forms.DataGridViewRow)().
                             Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Owner").Value)))
            End Using
        Finally
            answerer.Dispose()
            SM.settingsStoreManager.SetItem("SyncFolders", kept)
            SM.settingsStoreManager.Save()
        End Try
    End Sub
End Class
