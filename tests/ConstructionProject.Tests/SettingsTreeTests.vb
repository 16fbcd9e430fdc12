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
End Class
