' Hosts a set of settings panels, one per tree node, and swaps the selected one into tlpControl.
' The constructor fills a dictionary that maps node names to panels and gives each panel a
' delegate to ShowControl, so a panel can ask for another panel by its control Name. Selecting a
' node loads that panel's settings the first time it is shown. Save writes every loaded panel,
' persists and reloads the stores, refreshes the ribbon and closes the form.
Imports System.Windows.Forms
Public Class SettingsMain

    ''' <summary>
    ''' Keys must match TreeNode.Name values in tv, because every lookup uses the node name. Values
    ''' are cast to BaseSettingsControl elsewhere, so each panel must derive from it.
    ''' </summary>
    Private _controlList As New Dictionary(Of String, UserControl)

    Public Sub New()
        InitializeComponent()

        ' Dictionary.Add throws on a duplicate key, so each node name can be registered only once.
        _controlList.Add("TemplatesStandardFragmentsWorks", New TemplatesStandardFragmentsWorksControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("ManagementRisks", New ManagementRisksControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("SmetaSettings", New SmetaSettingsControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("SmetaErrorSettings", New SmetaErrorSettingsControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("GeneralFlowDocuments", New GeneralFlowDocumentsControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("ExchangeLocalFolders", New ExchangeLocalFoldersControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("ComponentMail", New ComponentMailControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("SubscribersFolders", New SubscribersFoldersControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("GeneralUltra", New GeneralUltraControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("DbSettings", New DbSettingsControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("GeneralSystem", New GeneralSystemControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("License", New LicenseControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})
        _controlList.Add("AboutProgram", New AboutProgramControl() With {.ShowControl = New BaseSettingsControl.DelegateShowControl(AddressOf ShowControl)})

        ' bSave_Click later compares tbDirectorySharing with this stored value to decide whether
        ' to write a new path.
        tbDirectorySharing.Text = SM.DirectorySharingPath
        tbSettingsFolderInfo.Text = SM.SharedLocalSettingsPath

        ' Setting SelectedNode raises BeforeSelect and AfterSelect, so the first panel is loaded
        ' and shown when the form opens. If the node is not found, no panel is shown.
        tv.ExpandAll()
        Dim nodes() As TreeNode = tv.Nodes.Find("TemplatesStandardFragmentsWorks", True)
        If nodes.Length > 0 Then
            tv.SelectedNode = nodes(0)
        End If
    End Sub

    Private Sub tv_AfterSelect(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles tv.AfterSelect
        ' Lookups use the node's Name, not its Text.
        If _controlList.Keys.Contains(e.Node.Name) Then
            Dim settingsControl As BaseSettingsControl = _controlList(e.Node.Name)

            ' Settings load lazily on first display. Later selections reuse the same panel
            ' instance, so edits made there are kept when the user switches nodes.
            If settingsControl.IsSettingsLoaded = False Then
                settingsControl.LoadSettings()
            End If

            If settingsControl IsNot Nothing Then
                ChangeControl(settingsControl)
            End If
        End If
    End Sub

    Private Sub tv_BeforeSelect(sender As Object, e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tv.BeforeSelect
        ' Cancelling here stops nodes with no registered panel from being selected, so AfterSelect
        ' only ever sees mapped nodes.
        If Not _controlList.Keys.Contains(e.Node.Name) Then
            e.Cancel = True
            Return
        End If

        If _controlList(e.Node.Name) Is Nothing Then
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' The existing children are cleared first, so only one panel is docked at a time. Panels that
    ''' are swapped out stay in _controlList for reuse.
    ''' </summary>
    Private Sub ChangeControl(control As UserControl)
        Try
            For Each c In tlpControl.Controls
                tlpControl.Controls.Remove(c)
            Next

            control.Dock = DockStyle.Fill
            tlpControl.Controls.Add(control)
        Catch ex As Exception
            ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Matches the panel's control Name, not the dictionary key, and stops at the first match.
    ''' Nothing happens if no panel matches or its node is not in the tree. Otherwise the normal
    ''' select events load and show the panel.
    ''' </summary>
    Private Sub ShowControl(controlName As String)
        For Each currentPair In _controlList
            If currentPair.Value.Name = controlName Then
                Dim nodes() As TreeNode = tv.Nodes.Find(currentPair.Key, True)
                If nodes.Length > 0 Then
                    tv.SelectedNode = nodes(0)
                End If
                Exit For
            End If
        Next
    End Sub


    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bSave_Click(sender As System.Object, e As System.EventArgs) Handles bSave.Click
        Try
            ' Panels that were never opened are skipped, so their stored settings are not touched.
            For Each controlElement In _controlList.Values
                Dim control As BaseSettingsControl = controlElement
                If control.IsSettingsLoaded = True Then
                    control.SaveSettings()
                End If
            Next

            ' The path is written only when the text differs from the current value.
            If Not SM.DirectorySharingPath = tbDirectorySharing.Text Then
                SM.RegDirectorySharingPath = tbDirectorySharing.Text
                SM.DirectorySharingPath = tbDirectorySharing.Text
            End If

            ' Each store is saved and then loaded again, so the in-memory state matches what was
            ' written before the ribbon is invalidated.
            SM.settingsStoreManager.Save()
            SM.usersSettingsStoreManager.Save()

            Connect.localCopyesOfEnterpriseFieldsManager.Save()
            Connect.localCopyesOfEnterpriseResFieldsManager.Save()

            SM.settingsStoreManager.Load()
            SM.usersSettingsStoreManager.Load()

            Connect.localCopyesOfEnterpriseFieldsManager.Load()
            Connect.localCopyesOfEnterpriseResFieldsManager.Load()

            Ribbon.myRibbon.Invalidate()

            Me.Close()
        Catch ex As FieldCheckException
            MessageBox.Show(ex.Message, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            ShowException(ex, Nothing)
        End Try
    End Sub

    Private Sub bSelectDirectorySharing_Click(sender As System.Object, e As System.EventArgs) Handles bSelectDirectorySharing.Click
        If fbdDirectorySharing.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            tbDirectorySharing.Text = fbdDirectorySharing.SelectedPath
        Else
            tbDirectorySharing.Text = String.Empty
        End If
    End Sub

    Private Sub SettingsMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TPLinkLabel.Text = String.Empty

        ' Two nodes are removed when the language is neither RU nor UK.
        If SM.Language <> "RU" AndAlso _
           SM.Language <> "UK" Then
            tv.Nodes("Panel_SQL").Remove()
            tv.Nodes("TE").Remove()
        End If

        ' These removals run after the constructor has already selected its start node. Removed
        ' panels stay in _controlList. ShowControl does nothing for them because their nodes can
        ' no longer be found.
        tv.Nodes("SystemSettings").Nodes("Proxy").Remove()
        tv.Nodes("ManagementRisks").Remove()
        tv.Nodes("FlowDocuments").Nodes("ComponentMail").Remove()
        tv.Nodes("FlowDocuments").Nodes("GeneralFlowDocuments").Remove()
    End Sub

    ''' <summary>
    ''' Panels not currently hosted in tlpControl are not children of the form, so they are released here.
    ''' </summary>
    Private Sub SettingsMain_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        For Each panel In _controlList.Values
            If panel IsNot Nothing Then
                panel.Dispose()
            End If
        Next
    End Sub
End Class
