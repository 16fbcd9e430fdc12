' Event handlers for the add-in's settings form. Simple handlers copy text between paired fields,
' show or hide dependent controls, pick folders and start template transfer or local saving. The
' rest manage configurations kept by a web service. LoadWSSetting fills the destination and
' organisation lists. GetOption turns the chosen destination into a (destination, organisation id)
' pair, and the upload, download, delete and list-refresh handlers use that pair to filter
' ConfigManager.configsCollection by destination and call WebServiceManager once per matching
' configuration. SaveWSSetting stores the web-service flag and the chosen organisation.
Imports PSLib
Imports PSLib.Constants
Imports System.Security.Cryptography
Imports System.IO
Imports System.Xml.XPath
Imports Ionic.Zip
Imports Microsoft.Office.Interop.MSProject
Imports ixlemex

Partial Friend Class TPSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the copy of this field on the main tab showing the same text as it is typed.
    ''' </summary>
    Private Sub cfNSubProj_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfNSubProj.TextChanged
        cfNSubProj_MainTab.Text = cfNSubProj.Text
    End Sub

    Private Sub cfWSS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfWSS.TextChanged
        cfWSS_MainTab.Text = cfWSS.Text
    End Sub

    Private Sub SaveTemplatesButton_Click(sender As Object, e As EventArgs) Handles SaveTemplatesButton.Click
        ' The folder comes straight from the text box, so whatever path is typed there is used.
        TP_Transfer.SaveTemplates(Me.TemplFolder.Text)
    End Sub

    Private Sub LoadTemplatesButton_Click(sender As Object, e As EventArgs) Handles LoadTemplatesButton.Click
        TP_Transfer.LoadTemplates(Me.TemplFolder.Text)
    End Sub

    Private Sub SelectTemplPathButton_Click(sender As Object, e As EventArgs) Handles SelectTemplPathButton.Click
        Dim dlgFolder As New System.Windows.Forms.FolderBrowserDialog()
        ' Opens the dialog at the current folder and changes the text box only when the user
        ' confirms with OK.
        dlgFolder.SelectedPath = Me.TemplFolder.Text
        If dlgFolder.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.TemplFolder.Text = dlgFolder.SelectedPath
        End If
    End Sub


    Private Sub PMCSLogoButton_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("http://www.vendor-portal.example")
    End Sub

    Private Sub saveLocallyButton_Click(sender As Object, e As EventArgs) Handles saveLocallyButton.Click
        ' Saves the shared settings store and the per-user store, in that order.
        SM.settingsStoreManager.SaveLocally()
        SM.usersSettingsStoreManager.SaveLocally()
    End Sub

    Private Sub TPSettings_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub TestConnectionButton_Click(sender As Object, e As EventArgs) Handles TestConnectionButton.Click
        ' A message is shown only when no server address is set; otherwise the button does
        ' nothing.
        If (psiinterop.PSI.PROJECT_SERVER_URI = "") Then
            MsgBox(My.Resources.messages.ServerConnection)
        End If
    End Sub

    Private Sub CheckUpdates_check_NotCheck_CheckedChanged(sender As Object, e As EventArgs) Handles CheckUpdates_check_NotCheck.CheckedChanged
        ' The update address and notification controls are shown only while the "not check" box is
        ' cleared.
        CheckUpdates_url.Visible = Not CheckUpdates_check_NotCheck.Checked
        CheckUpdates_notify.Visible = Not CheckUpdates_check_NotCheck.Checked
    End Sub

    Private Sub createDeliverable_CheckedChanged(sender As Object, e As EventArgs) Handles createDeliverable.CheckedChanged
        ' When createDeliverable is checked, the deliverable GUID and type fields and their labels
        ' are hidden.
        cfDeliverableGuid.Visible = Not createDeliverable.Checked
        cfDeliverableType.Visible = Not createDeliverable.Checked
        cfDeliverableGuid_Label.Visible = Not createDeliverable.Checked
        cfDeliverableType_Label.Visible = Not createDeliverable.Checked
    End Sub

    Private Sub selectLogsPathButton_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ChooseSkyDriveFolder_Click(sender As Object, e As EventArgs) Handles sdChooseFolder.Click
        Try
            ' The dialog gets the typed credentials, and the path field changes only on OK. Any
            ' exception from creating or showing the dialog is reported in an error dialog rather
            ' than passed on.
            Dim dlgFile As New SkyDriveBrowserDialog(sdUser.Text, sdPassword.Text)
            dlgFile.ShowDialog()
            If dlgFile.DialogResult = System.Windows.Forms.DialogResult.OK Then
                sdFolderPath.Text = dlgFile.SelectedFolderPath
            End If
        Catch oEx As Exception
            ixlemex.Misc.ShowErrorDialog(oEx.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Needs an item selected in select_settings, because SelectedItem is read without a null
    ''' check. ShowEnableCommonSettings keeps the buttons that call this disabled until a choice is
    ''' made.
    ''' </summary>
    Private Function GetOption() As KeyValuePair(Of String, String)
        Dim id As String = String.Empty
        Dim option1 As String
        ' The user and project entries carry the destination name as their value. Any other entry
        ' is an organisation whose value is its id. For example, choosing an organisation with
        ' value "7" gives the pair ("org", "7"), and choosing the user entry gives ("user", "").
        If (select_settings.SelectedItem.Value = EnumConfigDestination.user.ToString) _
            Or (select_settings.SelectedItem.Value = EnumConfigDestination.project.ToString) Then
            option1 = CType(select_settings.SelectedItem.Value, String)
        Else
            option1 = EnumConfigDestination.org.ToString
            id = CType(select_settings.SelectedItem.Value, String)
        End If
        Return New KeyValuePair(Of String, String)(option1, id)
    End Function

    Private Sub Update_SettingsList()
        Me.Settings_List.Items.Clear()

        Dim pair = GetOption()

        ' Only configurations whose destination matches the chosen kind are queried, and each is
        ' loaded with the organisation id, which is empty for user and project.
        For Each item In ConfigManager.configsCollection
            If pair.Key = item.Value.destination Then


                Dim loadResult = WebServiceManager.LoadConfig(item.Value.confName, pair.Value)
                ' A first element of 1 marks a successful load. Only those configurations are
                ' listed, with their label in the first column and the fifth element of the result
                ' in the second.
                If loadResult(0) = 1 Then
                    Dim lvItem = New ListViewItem(item.Value.label)
                    lvItem.SubItems.Add(loadResult(4))
                    Me.Settings_List.Items.Add(lvItem)
                End If

            End If
        Next
    End Sub

    Private Sub select_settings_SelectedIndexChanged(sender As Object, e As EventArgs) Handles select_settings.SelectedIndexChanged
        ' A concrete destination is now chosen, so the action buttons are enabled before the list
        ' is rebuilt for it.
        Me.ShowEnableButtons(True)
        Update_SettingsList()
    End Sub

    Private Sub upload_settings_Click(sender As Object, e As EventArgs) Handles upload_settings.Click
        Dim dlgFolder As New FolderBrowserDialog
        If dlgFolder.ShowDialog() = DialogResult.OK Then
            Dim pair = GetOption()
            For Each item In ConfigManager.configsCollection
                If pair.Key = item.Value.destination Then
                    ' Each matching configuration is read from a file in the chosen folder named
                    ' after its fileName. Configurations with no such file are skipped rather than
                    ' cleared on the server.
                    If File.Exists(dlgFolder.SelectedPath & "\" & item.Value.fileName) Then
                        Dim text = File.ReadAllText(dlgFolder.SelectedPath & "\" & item.Value.fileName)
                        WebServiceManager.SaveConfig(item.Value.confName, text, pair.Value)
                    End If
                End If
            Next
            ' Refreshed after the uploads so the list shows what the server now holds.
            Update_SettingsList()
        End If
    End Sub

    Private Sub download_settings_Click(sender As Object, e As EventArgs) Handles download_settings.Click
        Dim dlgFolder As New FolderBrowserDialog
        If dlgFolder.ShowDialog() = DialogResult.OK Then
            Dim pair = GetOption()
            For Each item In ConfigManager.configsCollection
                If pair.Key = item.Value.destination Then
                    ' Only configurations the server reports as existing are written.
                    ' File.WriteAllText replaces any file of the same name already in the folder.
                    If WebServiceManager.isConfExist(item.Value.confName, pair.Value) Then
                        WebServiceManager.LoadConfigText(item.Value.confName, pair.Value)
                        File.WriteAllText(dlgFolder.SelectedPath & "/" & item.Value.fileName, WebServiceManager.LoadConfigText(item.Value.confName, pair.Value))
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub delete_settings_Click(sender As Object, e As EventArgs) Handles delete_settings.Click
        Dim pair = GetOption()
        For Each item In ConfigManager.configsCollection
            If pair.Key = item.Value.destination Then
                Dim loadResult = WebServiceManager.LoadConfig(item.Value.confName, pair.Value)
                ' Only configurations that load successfully are deleted, then the list is rebuilt
                ' to show what remains.
                If loadResult(0) = 1 Then
                    WebServiceManager.DeleteConfig(item.Value.confName, pair.Value)
                End If

            End If
        Next
        Update_SettingsList()
    End Sub

    Private Sub SaveWSSetting()
        Dim _IsSettingsInWeb = UseWebService.Checked
        ' The flag is written to the current user's registry under the add-in's key and is also
        ' set on SM for the running session.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", SM.RegIsSettingsInWeb, _IsSettingsInWeb)
        SM.IsSettingsInWeb = _IsSettingsInWeb

        ' The org choice is saved only when the web service is on and select_org has a
        ' selection.
        If (_IsSettingsInWeb) AndAlso select_org.SelectedItem IsNot Nothing Then
            Dim chosen_SelectedValue = select_org.SelectedItem.Value
            ' The selected item's value is the organisation id taken from the web service list,
            ' and it is stored on the current user before that user is saved.
            SM.CurrentUser.CompanyId = chosen_SelectedValue
            User.SaveCurrentUser(SM.CurrentUser)
        End If

    End Sub


    Private Sub LoadWSSetting()
        ' The two fixed destinations come first, and organisation entries are added after them
        ' only when a user is logged in.
        Me.select_settings.Items.Add(New CBList(EnumConfigDestination.user.ToString, UserSettings))
        Me.select_settings.Items.Add(New CBList(EnumConfigDestination.project.ToString, ProjSettings))

        Dim _IsSettingsInWeb = SM.IsSettingsInWeb

        If Not (SM.CurrentUser Is Nothing) AndAlso SM.CurrentUser.SID <> String.Empty Then
            Dim OrgList = WebServiceManager.GetOrgList()
            Dim sep As String() = New String() {"::"}

            ' The second and third elements of the organisation list are parallel "::"-separated
            ' strings of ids and names, matched by position. For example, "5::7" and "A::B" give
            ' the entries (5, A) and (7, B). The loop assumes the names string has at least as
            ' many parts as the ids string.
            Dim id = OrgList(1).Split(sep, StringSplitOptions.None)
            Dim names = OrgList(2).Split(sep, StringSplitOptions.None)
            For i = 0 To (id.Length - 1)
                Dim newCB = New CBList(id(i), names(i))
                Me.select_org.Items.Add(newCB)
                ' The same entry object goes into both combo boxes, so an organisation can be
                ' chosen as the active company and also as a configuration destination.
                Me.select_settings.Items.Add(newCB)
            Next
            user_name.Text = SM.CurrentUser.Login

            Dim chosen_CompanyId As Integer = SM.CurrentUser.CompanyId
            For Each Item As CBList In Me.select_org.Items
                ' Pre-selects the organisation whose id, as text, equals the user's saved
                ' CompanyId. If none matches, nothing is selected.
                If Item.Value = chosen_CompanyId.ToString Then
                    Me.select_org.SelectedItem = Item
                    Exit For
                End If
            Next
        End If

        ' If this changes the check state, UseWebService_CheckedChanged runs first. The lines that
        ' follow then set the final enabled state: everything is disabled when the web service is
        ' off, and only the action buttons are disabled when it is on, until a destination is
        ' chosen.
        UseWebService.Checked = _IsSettingsInWeb
        If Not _IsSettingsInWeb Then
            Me.ShowEnableCommonSettings(False)
        Else
            Me.ShowEnableButtons(False)
        End If

    End Sub

    Private Sub UseWebService_CheckedChanged(sender As Object, e As EventArgs) Handles UseWebService.CheckedChanged
        If UseWebService.Checked Then
            If SM.CurrentUser Is Nothing OrElse SM.CurrentUser.SID = "" Then
                MsgBox(My.Resources.messages.UserNotFound)
                ' Clearing the box here runs this handler again with Checked False, which disables
                ' the common settings. Exit Sub then skips the enabling call below.
                UseWebService.Checked = False
                Exit Sub
            End If
        End If
        ShowEnableCommonSettings(UseWebService.Checked)
    End Sub

    Private Sub ShowEnableCommonSettings(val As Boolean)
        Me.select_settings.Enabled = val
        Me.select_org.Enabled = val
        Me.Settings_List.Enabled = val
        ' When enabling with no destination chosen, the buttons stay disabled so GetOption is
        ' never reached without a selection.
        If Me.select_settings.SelectedItem Is Nothing And val Then
            Me.ShowEnableButtons(False)
            Exit Sub
        End If
        Me.ShowEnableButtons(val)
    End Sub

    Private Sub ShowEnableButtons(val As Boolean)
        Me.delete_settings.Enabled = val
        Me.upload_settings.Enabled = val
        Me.download_settings.Enabled = val
    End Sub

    Private Sub bTemplateManager_Click(sender As Object, e As EventArgs) Handles bTemplateManager.Click
        Try
            Using form = New SelectTemplate()
            ' The settings form closes only when the template dialog returns OK, and Using
            ' disposes the dialog either way.
            If form.ShowDialog() = DialogResult.OK Then
                Me.Close()
            End If
            End Using
        Catch oEx As Exception
            Misc.ShowExtError("", oEx.ToString)
        End Try
    End Sub

    Private Sub bUpdateVersion_Click(sender As Object, e As EventArgs) Handles bUpdateVersion.Click
        Try


            Using serv = New microsoftproject.ProjectControllerPortTypeClient
                Dim ListResp = serv.Info_UpdateVersion(SM.CurrentUser.SID, BuildInfo.Build)
                ' A first element of 0 marks a failure, with an error code in the second element.
                ' The build message is still shown after the error.
                If ListResp(0) = 0 Then
                    WebServiceManager.ShowError(CInt(ListResp(1)), True)
                End If
                MessageBox.Show(String.Format(My.Resources.messages.TurboPlannerBuild, BuildInfo.Build), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Using
        Catch oEx As Exception
            ' Exceptions from creating or calling the service client are reported instead of
            ' passed on.
            Misc.ShowExtError(oEx.Message, oEx.ToString)
        End Try

    End Sub

    Private Sub bViewVersions_Click(sender As Object, e As EventArgs) Handles bViewVersions.Click
        Dim form = New UserVersion()
        form.ShowDialog()
    End Sub
End Class
