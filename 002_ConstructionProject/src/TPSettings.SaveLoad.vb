' Moves the settings form's control values to and from the settings store and the field-mapping
' managers, and drives the form's navigation tree and mirrored text boxes. Saving first validates
' field names, then writes each value under a string key, then rebuilds the task and resource
' mapping tables from the two grids. Loading reads the same keys back, fills in defaults for empty
' values and fills the grids from the managers' sorted collections. Settings_Load sets formLoading
' before calling SettingsLoad, and that flag decides whether an AppSettings instance is created
' and saved around the load. Keys must match between save and load; for example, the
' cfCumResRecalc_ box is stored under "cfCumResRecalc".
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.MSProject
Imports System.Deployment.Application
Imports Common.TextValidation
Imports Common.FieldChoser
Imports System.IO
Imports ConstructionProject.LocList
Imports psiinterop

Partial Class TPSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only after every check passes, every value is written and both mapping tables
    ''' are rebuilt. Any failing step exits early and returns False.
    ''' </summary>
    Private Function TPSettingsSave() As Boolean
        TPSettingsSave = False

        ' Each check runs only while checkFails is still False, so once it is True the remaining
        ' checks are skipped. List boxes go through CFListCheck, and single-field boxes go through
        ' CFCheck with the field kind they must belong to. Only the resource-kind box is checked
        ' as a resource field.
        If Not checkFails Then CFListCheck(Me.CustomFields.Text)
        If Not checkFails Then CFListCheck(Me.TaskCustomFields.Text)
        If Not checkFails Then CFCheck(Me.cfPercentWorkComplete, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfTemplate, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfTemplate2, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfTaskEPS, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfProjEPS, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfTaskResp, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfProjResp, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfLevel, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfCumResRecalc_, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfNSubProj, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfWSS, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfSubTotalsTaskUniqueID, PjFieldType.pjTask)

        If Not checkFails Then CFCheck(Me.cfAcceptanceDepartment, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfSrcDepartment, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfDepartment, PjFieldType.pjTask)

        If Not checkFails Then CFCheck(Me.cfDeliverableLinkType, PjFieldType.pjTask)

        If Not checkFails Then CFCheck(Me.cfChangedTask, PjFieldType.pjTask)

        If Not checkFails Then CFCheck(Me.cfDeliverableStatus, PjFieldType.pjTask)

        If Not checkFails Then CFCheck(Me.cfDeliverableGuid, PjFieldType.pjTask)
        If Not checkFails Then CFCheck(Me.cfDeliverableType, PjFieldType.pjTask)

        If Not checkFails Then CFCheck(Me.Panel_RB.rcfRBResKind, PjFieldType.pjResource)

        ' An empty reserve is accepted. Any other text must be numeric, so "5" passes and "5d"
        ' fails and brings its tab forward.
        If Me.DeadlineReserve.Text <> String.Empty AndAlso Not IsNumeric(Me.DeadlineReserve.Text) Then
            checkFails = True
            ShowParentTab(Me.DeadlineReserve.Parent)
            MsgBox(My.Resources.messages.Settings_Save_Deadline)
        End If
        ' Nothing is written to the store until all the checks above have passed.
        If checkFails Then Exit Function

        ' Each key written here is the key TPSettingsLoad reads back, so renaming a key on only
        ' one side loses that setting on the next load.
        SM.settingsStoreManager.SetItem("cfPercentWorkComplete", cfPercentWorkComplete.Text)
        SM.settingsStoreManager.SetItem("cfFullCode", cfFullCode.Text)
        SM.settingsStoreManager.SetItem("cfShortCode", cfShortCode.Text)

        SM.settingsStoreManager.SetItem("CustomFields", CustomFields.Text)
        SM.settingsStoreManager.SetItem("TaskCustomFields", TaskCustomFields.Text)
        SM.settingsStoreManager.SetItem("cfTemplate", cfTemplate.Text)
        SM.settingsStoreManager.SetItem("cfTemplate2", cfTemplate2.Text)
        SM.settingsStoreManager.SetItem("cfTaskEPS", cfTaskEPS.Text)
        SM.settingsStoreManager.SetItem("cfProjEPS", cfProjEPS.Text)
        SM.settingsStoreManager.SetItem("cfTaskResp", cfTaskResp.Text)
        SM.settingsStoreManager.SetItem("cfProjResp", cfProjResp.Text)
        SM.settingsStoreManager.SetItem("DeadlineTaskName", DeadlineTaskName.Text)
        SM.settingsStoreManager.SetItem("SubTotalsTaskName", SubTotalsTaskName.Text)
        SM.settingsStoreManager.SetItem("cfSubTotalsTaskUniqueID", cfSubTotalsTaskUniqueID.Text)
        SM.settingsStoreManager.SetItem("cfLevel", cfLevel.Text)

        SM.settingsStoreManager.SetItem("DeadlineReserve", Me.DeadlineReserve.Text)
        SM.settingsStoreManager.SetItem("MSPDB_Draft", MSPDB_Draft.Text)
        SM.settingsStoreManager.SetItem("MSPDB_Pub", MSPDB_Pub.Text)
        SM.settingsStoreManager.SetItem("MSPDB_Rep", MSPDB_Rep.Text)
        SM.settingsStoreManager.SetItem("MSPDB_Arch", MSPDB_Arch.Text)
        SM.settingsStoreManager.SetItem("resMove", resMove.Text)
        SM.settingsStoreManager.SetItem("TemplFolder", TemplFolder.Text)

        SM.settingsStoreManager.SetItem("cfCumResRecalc", cfCumResRecalc_.Text)

        SM.settingsStoreManager.SetItem("cfNSubProj", cfNSubProj.Text)
        SM.settingsStoreManager.SetItem("cfWSS", cfWSS.Text)
        ' Booleans are stored as their ToString text, and TPSettingsLoad reads them back with
        ' GetBool.
        SM.settingsStoreManager.SetItem("nameIsNumber", nameIsNumber.Checked.ToString)

        ' The templates location is pushed into the application's options only when there is no
        ' Project Server address and the location is not empty. A failure is reported but does not
        ' stop the save.
        If PSI.PROJECT_SERVER_URI = "" And SM.TemplatesLocation <> "" Then
            Try
                PPInterop.application.OptionsSave(, , SM.TemplatesLocation)
            Catch ex As Exception
                Misc.ShowExtError(My.Resources.messages.Cannt_set_templates_location, ex.ToString)
            End Try
        End If

        ' This check runs after the values above are already stored. A failure here leaves those
        ' values written, while the items below, including both field mappings, are not saved.
        ' Numbering sub-projects by name requires the sub-project field to be filled in.
        If nameIsNumber.Checked And cfNSubProj.Text = String.Empty Then
            checkFails = True
            ShowParentTab(Me.Panel_TP_SubProj)
            MsgBox(My.Resources.messages.Settings_Save_Subproj)
            Exit Function
        End If

        SM.settingsStoreManager.SetItem("sdUser", Me.sdUser.Text)
        ' The password is stored as CryptManager.Encrypt returns it, and TPSettingsLoad passes the
        ' stored value through CryptManager.Decrypt.
        SM.settingsStoreManager.SetItem("sdPassword", CryptManager.Encrypt(Me.sdPassword.Text))
        SM.settingsStoreManager.SetItem("sdFolderPath", Me.sdFolderPath.Text)
        SM.settingsStoreManager.SetItem("sdReadyForImportRestr", Me.sdReadyForImportRestr.Checked)

        SM.settingsStoreManager.SetItem("cfDeliverableLinkType", Me.cfDeliverableLinkType.Text)

        SM.settingsStoreManager.SetItem("cfAcceptanceDepartment", Me.cfAcceptanceDepartment.Text)
        SM.settingsStoreManager.SetItem("cfDepartment", Me.cfDepartment.Text)
        SM.settingsStoreManager.SetItem("cfSrcDepartment", Me.cfSrcDepartment.Text)

        SM.settingsStoreManager.SetItem("cfChangedTask", Me.cfChangedTask.Text)

        SM.settingsStoreManager.SetItem("cfDeliverableStatus", Me.cfDeliverableStatus.Text)
        SM.settingsStoreManager.SetItem("showDeliverablesTolbar", Me.showDeliverablesTolbar.Checked.ToString)
        SM.settingsStoreManager.SetItem("passedFields", Me.passedFields.Text)

        ' The three radio buttons collapse to one string, tested in the order Build, then Version,
        ' otherwise NotCheck. TPSettingsLoad maps any value other than "NotCheck" or "Version"
        ' back to Build.
        SM.settingsStoreManager.SetItem("CheckUpdates_check", IIf(CheckUpdates_check_Build.Checked, "Build", IIf(CheckUpdates_check_Version.Checked, "Version", "NotCheck")).ToString)
        SM.settingsStoreManager.SetItem("CheckUpdates_notify", CheckUpdates_notify.Checked.ToString)
        SM.settingsStoreManager.SetItem("CheckUpdates_url", CheckUpdates_url.Text)

        SM.settingsStoreManager.SetItem("createDeliverable", Me.createDeliverable.Checked.ToString)
        SM.settingsStoreManager.SetItem("cfDeliverableGuid", Me.cfDeliverableGuid.Text)
        SM.settingsStoreManager.SetItem("cfDeliverableType", Me.cfDeliverableType.Text)

        ' The resource-kind field goes to SM.RBM rather than the settings store, and
        ' TPSettingsLoad reads it from the same place.
        SM.RBM._rcfRBResKind = Me.Panel_RB.rcfRBResKind.Text

        Dim ecName As String, lcfName As String
        Dim leLine As DataGridViewRow

        ' Чтение соответствий пользовательских полей предприятия
        Dim validRows As New List(Of DataGridViewRow)
        ' Rows with a missing or empty enterprise field are skipped. Every other row must have
        ' names that FieldNameToFieldConstant resolves as task fields. All rows are checked before
        ' anything changes, so on the first bad name the function exits and the stored task
        ' mapping is left as it was.
        For Each leLine In LocalCopyesOfEnterpriseFields.Rows
            ecName = leLine.Cells("EnterpriseCustomField").Value
            lcfName = leLine.Cells("LocalField").Value
            If ecName Is Nothing Then Continue For
            If ecName = String.Empty Then Continue For

            'проверяем на существование заданых полей
            If ecName <> String.Empty Then
                Try
                    PPInterop.application.FieldNameToFieldConstant(ecName, PjFieldType.pjTask)
                Catch ex As Exception
                    checkFails = True
                    ShowParentTab(Panel_OptimizeTemplates)
                    MsgBox(String.Format(My.Resources.messages.invalidFieldName, ecName))
                    Exit Function
                End Try
            End If
            ' An empty local field is not looked up, so a row that names only an enterprise field
            ' still counts as valid.
            If lcfName <> String.Empty Then
                Try
                    PPInterop.application.FieldNameToFieldConstant(lcfName, PjFieldType.pjTask)
                Catch ex As Exception
                    checkFails = True
                    ShowParentTab(Panel_OptimizeTemplates)
                    MsgBox(String.Format(My.Resources.messages.invalidFieldName, lcfName))
                    Exit Function
                End Try
            End If

            validRows.Add(leLine)
        Next
        ' Clearing and then re-adding replaces the stored task mapping with exactly the valid grid
        ' rows, each carrying its Order cell.
        Connect.localCopyesOfEnterpriseFieldsManager.ClearLT()
        For Each leLine In validRows
            Connect.localCopyesOfEnterpriseFieldsManager.SetItemCF(leLine.Cells("EnterpriseCustomField").Value, leLine.Cells("LocalField").Value, leLine.Cells("Order").Value)
        Next
        ' Чтение соответствий пользовательских полей ресурсов предприятия
        validRows.Clear()
        ' The same validation runs for resource fields. By this point the task mapping is already
        ' replaced, so a bad name here leaves the new task mapping in place alongside the old
        ' resource mapping.
        For Each leLine In Me.LocalCopyesOfEnterpriseResFields.Rows
            ecName = leLine.Cells("EnterpriseCustomResField").Value
            lcfName = leLine.Cells("LocalResField").Value
            If ecName Is Nothing Then Continue For
            If ecName = String.Empty Then Continue For

            'проверяем на существование заданых полей
            If ecName <> String.Empty Then
                Try
                    PPInterop.application.FieldNameToFieldConstant(ecName, PjFieldType.pjResource)
                Catch ex As Exception
                    checkFails = True
                    ShowParentTab(Panel_OptimizeTemplates)
                    MsgBox(String.Format(My.Resources.messages.invalidFieldName, ecName))
                    Exit Function
                End Try
            End If
            If lcfName <> String.Empty Then
                Try
                    PPInterop.application.FieldNameToFieldConstant(lcfName, PjFieldType.pjResource)
                Catch ex As Exception
                    checkFails = True
                    ShowParentTab(Panel_OptimizeTemplates)
                    MsgBox(String.Format(My.Resources.messages.invalidFieldName, lcfName))
                    Exit Function
                End Try
            End If

            validRows.Add(leLine)
        Next
        ' The resource mapping is replaced the same way, with each row's ROrder cell passed as its
        ' order.
        Connect.localCopyesOfEnterpriseResFieldsManager.ClearLT()
        For Each leLine In validRows
            Connect.localCopyesOfEnterpriseResFieldsManager.SetItemCF(leLine.Cells("EnterpriseCustomResField").Value, leLine.Cells("LocalResField").Value, leLine.Cells("ROrder").Value)
        Next

        Return True
    End Function

    ''' <summary>
    ''' Reads each key that TPSettingsSave writes back into its control. It only sets values and
    ''' performs no validation.
    ''' </summary>
    Private Sub TPSettingsLoad()
        cfPercentWorkComplete.Text = SM.settingsStoreManager.GetItem("cfPercentWorkComplete")

        cfFullCode.Text = SM.settingsStoreManager.GetItem("cfFullCode")
        cfShortCode.Text = SM.settingsStoreManager.GetItem("cfShortCode")
        'пересчёт объёмов при...
        SM.settingsStoreManager.GetItem("volRecalcMode")

        CustomFields.Text = SM.settingsStoreManager.GetItem("CustomFields")
        TaskCustomFields.Text = SM.settingsStoreManager.GetItem("TaskCustomFields")
        cfTemplate.Text = SM.settingsStoreManager.GetItem("cfTemplate")
        cfTemplate2.Text = SM.settingsStoreManager.GetItem("cfTemplate2")
        cfTaskEPS.Text = SM.settingsStoreManager.GetItem("cfTaskEPS")
        cfProjEPS.Text = SM.settingsStoreManager.GetItem("cfProjEPS")
        cfTaskResp.Text = SM.settingsStoreManager.GetItem("cfTaskResp")
        cfProjResp.Text = SM.settingsStoreManager.GetItem("cfProjResp")
        DeadlineTaskName.Text = SM.settingsStoreManager.GetItem("DeadlineTaskName")
        SubTotalsTaskName.Text = SM.settingsStoreManager.GetItem("SubTotalsTaskName")
        cfSubTotalsTaskUniqueID.Text = SM.settingsStoreManager.GetItem("cfSubTotalsTaskUniqueID")
        cfLevel.Text = SM.settingsStoreManager.GetItem("cfLevel")

        DeadlineReserve.Text = SM.settingsStoreManager.GetItem("DeadlineReserve")
        MSPDB_Draft.Text = SM.settingsStoreManager.GetItem("MSPDB_Draft")
        ' An empty database name falls back to the literal default. For example, an unset
        ' MSPDB_Pub becomes "ProjectServer_Published".
        MSPDB_Draft.Text = IIf(MSPDB_Draft.Text = "", "ProjectServer_Draft", MSPDB_Draft.Text)
        MSPDB_Pub.Text = SM.settingsStoreManager.GetItem("MSPDB_Pub")
        MSPDB_Pub.Text = IIf(MSPDB_Pub.Text = "", "ProjectServer_Published", MSPDB_Pub.Text)
        MSPDB_Rep.Text = SM.settingsStoreManager.GetItem("MSPDB_Rep")
        MSPDB_Rep.Text = IIf(MSPDB_Rep.Text = "", "ProjectServer_Reporting", MSPDB_Rep.Text)
        MSPDB_Arch.Text = SM.settingsStoreManager.GetItem("MSPDB_Arch")
        MSPDB_Arch.Text = IIf(MSPDB_Arch.Text = "", "ProjectServer_Archive", MSPDB_Arch.Text)
        resMove.Text = SM.settingsStoreManager.GetItem("resMove")
        TemplFolder.Text = SM.settingsStoreManager.GetItem("TemplFolder")
        cfCumResRecalc_.Text = SM.settingsStoreManager.GetItem("cfCumResRecalc")
        Panel_RB.rcfRBResKind.Text = SM.RBM._rcfRBResKind
        cfNSubProj.Text = SM.settingsStoreManager.GetItem("cfNSubProj")
        cfWSS.Text = SM.settingsStoreManager.GetItem("cfWSS")
        ' Boolean keys are read with GetBool, and False is given as the default.
        nameIsNumber.Checked = SM.settingsStoreManager.GetBool("nameIsNumber", False)

        sdUser.Text = SM.settingsStoreManager.GetItem("sdUser")
        ' The stored value passes through CryptManager.Decrypt before it is placed in the password
        ' box.
        sdPassword.Text = CryptManager.Decrypt(SM.settingsStoreManager.GetItem("sdPassword"))
        sdFolderPath.Text = SM.settingsStoreManager.GetItem("sdFolderPath")
        sdReadyForImportRestr.Checked = SM.settingsStoreManager.GetBool("sdReadyForImportRestr", False)
        cfDeliverableLinkType.Text = SM.settingsStoreManager.GetItem("cfDeliverableLinkType")
        cfDepartment.Text = SM.settingsStoreManager.GetItem("cfDepartment")
        cfSrcDepartment.Text = SM.settingsStoreManager.GetItem("cfSrcDepartment")
        cfAcceptanceDepartment.Text = SM.settingsStoreManager.GetItem("cfAcceptanceDepartment")
        cfChangedTask.Text = SM.settingsStoreManager.GetItem("cfChangedTask")
        cfDeliverableStatus.Text = SM.settingsStoreManager.GetItem("cfDeliverableStatus")
        showDeliverablesTolbar.Checked = SM.settingsStoreManager.GetBool("showDeliverablesTolbar", False)
        passedFields.Text = SM.settingsStoreManager.GetItem("passedFields")

        CheckUpdates_url.Text = SM.settingsStoreManager.GetItem("CheckUpdates_url")
        ' An empty update address is treated as never configured. The built-in address is filled
        ' in and build checking with notification is turned on, and the stored mode is not read.
        If CheckUpdates_url.Text = "" Then
            CheckUpdates_url.Text = "http://updates.vendor.example/prod/"
            CheckUpdates_check_Build.Checked = True
            CheckUpdates_notify.Checked = True
        Else
            ' A missing or unknown mode falls to Build, which matches the fallback used when
            ' saving.
            Select Case SM.settingsStoreManager.GetItem("CheckUpdates_check")
                Case "NotCheck"
                    CheckUpdates_check_NotCheck.Checked = True
                Case "Version"
                    CheckUpdates_check_Version.Checked = True
                Case Else
                    CheckUpdates_check_Build.Checked = True
            End Select
            CheckUpdates_notify.Checked = SM.settingsStoreManager.GetBool("CheckUpdates_notify", False)
        End If
        ' Visibility is set after the radio buttons so it reflects the mode just loaded. When
        ' NotCheck is selected, the address and notify boxes are hidden.
        CheckUpdates_url.Visible = Not CheckUpdates_check_NotCheck.Checked
        CheckUpdates_notify.Visible = Not CheckUpdates_check_NotCheck.Checked

        ' The update notice appears only when an update was found and SM has notification enabled.
        ' Both tabs show the same text.
        If CheckUpdates.upd_exists AndAlso SM.CheckUpdates_notify Then
            updTab_chechUpdLabel.Text = String.Format(My.Resources.messages.TurboPlannerUpgrade, vbCrLf, CheckUpdates.upd_version, CheckUpdates.upd_build, CheckUpdates.cu_url)
            aboutTab_chechUpdLabel.Text = updTab_chechUpdLabel.Text
        End If

        createDeliverable.Checked = SM.settingsStoreManager.GetBool("createDeliverable", False)
        ' When deliverables are created automatically, the GUID and type boxes and their labels
        ' are hidden. Their stored values are still loaded below.
        cfDeliverableGuid.Visible = Not createDeliverable.Checked
        cfDeliverableType.Visible = Not createDeliverable.Checked
        cfDeliverableGuid_Label.Visible = Not createDeliverable.Checked
        cfDeliverableType_Label.Visible = Not createDeliverable.Checked

        cfDeliverableGuid.Text = SM.settingsStoreManager.GetItem("cfDeliverableGuid")
        cfDeliverableType.Text = SM.settingsStoreManager.GetItem("cfDeliverableType")

        Dim logger = Singleton(Of SimpleLogger).Instance


        'загрузка локальных пересчитываних полей
        Dim leLine As DataGridViewRow

        Dim tmpLocalCopyesOfEnterpriseFields As SortedList(Of String, DictionaryEntry)
        ' A SortedList enumerates in string order of its keys, so rows appear in that order. The
        ' text before the first "#" in a key becomes the Order cell; for example, key "3#x" gives
        ' "3". By string order, a key starting "10#" comes before one starting "2#". The entry's
        ' Key and Value fill the enterprise and local columns.
        tmpLocalCopyesOfEnterpriseFields = Connect.localCopyesOfEnterpriseFieldsManager.SortedLocalCopyesOfEnterpriseFieldsCollection
        For Each LocalCopyesOfEnterpriseFieldsItem As KeyValuePair(Of String, DictionaryEntry) In tmpLocalCopyesOfEnterpriseFields
            Dim line As Integer = LocalCopyesOfEnterpriseFields.Rows.Add()
            leLine = LocalCopyesOfEnterpriseFields.Rows(line)
            leLine.Cells("Order").Value = LocalCopyesOfEnterpriseFieldsItem.Key.Split("#")(0)
            leLine.Cells("EnterpriseCustomField").Value = LocalCopyesOfEnterpriseFieldsItem.Value.Key
            leLine.Cells("LocalField").Value = LocalCopyesOfEnterpriseFieldsItem.Value.Value
        Next

        Dim tmpLocalCopyesOfEnterpriseResFields As SortedList(Of String, DictionaryEntry)
        ' Resource rows are filled the same way, using the ROrder, EnterpriseCustomResField and
        ' LocalResField columns.
        tmpLocalCopyesOfEnterpriseResFields = Connect.localCopyesOfEnterpriseResFieldsManager.SortedLocalCopyesOfEnterpriseFieldsCollection
        For Each LocalCopyesOfEnterpriseFieldsItem As KeyValuePair(Of String, DictionaryEntry) In tmpLocalCopyesOfEnterpriseResFields
            Dim line As Integer = LocalCopyesOfEnterpriseResFields.Rows.Add()
            leLine = LocalCopyesOfEnterpriseResFields.Rows(line)
            leLine.Cells("ROrder").Value = LocalCopyesOfEnterpriseFieldsItem.Key.Split("#")(0)
            leLine.Cells("EnterpriseCustomResField").Value = LocalCopyesOfEnterpriseFieldsItem.Value.Key
            leLine.Cells("LocalResField").Value = LocalCopyesOfEnterpriseFieldsItem.Value.Value
        Next


    End Sub

    ''' <summary>
    ''' Reads a registry value, returning defaultValue if none is found. Outside form loading it
    ''' also appends the value as text to settingsSaver, using an empty string for Nothing, so
    ''' settingsSaver must already exist, as SettingsLoad creates it.
    ''' </summary>
    Private Function GetRegValue(ByVal keyName As String, ByVal valueName As String, ByVal defaultValue As Object) As Object
        GetRegValue = My.Computer.Registry.GetValue(keyName, valueName, defaultValue)
        If Not formLoading Then
            Dim val As String = String.Empty
            If GetRegValue IsNot Nothing Then val = GetRegValue.ToString
            settingsSaver.AppendSetting(valueName, val)
        End If
        GetRegValue = CObj(GetRegValue)
    End Function


    ''' <summary>
    ''' The server label and the local-save button are shown in opposite cases of an empty server
    ''' address. Outside form loading, a new AppSettings for the given path is created before
    ''' TPSettingsLoad and saved after it. During form loading neither step happens.
    ''' </summary>
    Friend Sub SettingsLoad(Optional path As String = "")
        needServerLabel.Visible = (PSI.PROJECT_SERVER_URI = String.Empty)
        saveLocallyButton.Visible = (PSI.PROJECT_SERVER_URI <> String.Empty)
        If Not formLoading Then settingsSaver = New AppSettings(path)
        TPSettingsLoad()
        If Not formLoading Then settingsSaver.Save()

    End Sub

    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The version buttons are made visible only for a current user whose IsBatman is True.
        ' Otherwise they keep their designer visibility.
        If SM.CurrentUser IsNot Nothing AndAlso SM.CurrentUser.IsBatman Then
            bUpdateVersion.Visible = True
            bViewVersions.Visible = True
        End If

        ' The macro version lines appear only when there is a server address. A stored value that
        ' parses as a date is shown as yyyy-MM-dd, and any other text is shown as stored.
        If PSI.PROJECT_SERVER_URI <> "" Then
            lMacroVersion.Text = My.Resources.strings.LAB_COMPATIABLEMACROVERSION + ": " + Configs.MacroVersion
            Dim dt As String = SM.settingsStoreManager.GetItem("MacroVersion")
            If IsDate(dt) Then dt = CDate(dt).ToString("yyyy-MM-dd")
            sMacroVersion.Text = My.Resources.strings.LAB_MACROVERSIONONSERVER + ": " + dt
        Else
            lMacroVersion.Visible = False
            sMacroVersion.Visible = False
        End If

        ' The default tab node is searched for in the whole tree and selected before the settings
        ' load, which brings its panel to the front through AfterSelect.
        Me.TreeView1.ExpandAll()
        Dim tmpNodes As TreeNode() = TreeView1.Nodes.Find(defaultTab, True)
        If tmpNodes.Length > 0 Then Me.TreeView1.SelectedNode = tmpNodes(0)

        ' formLoading must be set before SettingsLoad so that this load does not create or save an
        ' AppSettings.
        formLoading = True
        SettingsLoad()


    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Panels are looked up by the node's Name among the form's own controls, so a node works
        ' only if a control directly on the form has the same name.
        Me.selectedPanel = Me.Controls(e.Node.Name)

        If Me.selectedPanel IsNot Nothing Then
            Me.selectedPanel.BringToFront()
        End If
    End Sub

    Private Sub TreeView1_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeSelect
        ' A node with no matching control cannot be selected, so the previously shown panel stays
        ' in front.
        If Me.Controls(e.Node.Name) Is Nothing Then
            e.Cancel = True
        End If
    End Sub


    Private Sub LogoPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub TPLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles TPLinkLabel.LinkClicked
        System.Diagnostics.Process.Start("http://partner.example")
    End Sub

    ''' <summary>
    ''' The main-tab box and the settings box copy each other's text in both directions. A TextBox
    ''' raises TextChanged only when its text actually changes, so the copy back stops after one
    ''' round.
    ''' </summary>
    Private Sub cfTaskEPS_MainTab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfTaskEPS_MainTab.TextChanged
        Me.cfTaskEPS.Text = Me.cfTaskEPS_MainTab.Text
    End Sub

    Private Sub cfProjEPS_MainTab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfProjEPS_MainTab.TextChanged
        Me.cfProjEPS.Text = Me.cfProjEPS_MainTab.Text
    End Sub

    Private Sub cfMinDuration_MainTab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfMinDuration_MainTab.TextChanged

    End Sub

    ''' <summary>
    ''' Copying runs only from the main-tab box to the sub-project field. Edits in the sub-project
    ''' field are not copied back.
    ''' </summary>
    Private Sub cfNSubProj_MainTab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfNSubProj_MainTab.TextChanged
        Me.cfNSubProj.Text = Me.cfNSubProj_MainTab.Text
    End Sub

    ''' <summary>
    ''' Like the sub-project field, the WSS field copies only from the main-tab box to the settings
    ''' box.
    ''' </summary>
    Private Sub cfWSS_MainTab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfWSS_MainTab.TextChanged
        Me.cfWSS.Text = Me.cfWSS_MainTab.Text
    End Sub

    Private Sub cfTemplate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfTemplate.TextChanged

    End Sub

    Private Sub cfTaskEPS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfTaskEPS.TextChanged
        Me.cfTaskEPS_MainTab.Text = Me.cfTaskEPS.Text
    End Sub

    Private Sub cfProjEPS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfProjEPS.TextChanged
        Me.cfProjEPS_MainTab.Text = Me.cfProjEPS.Text
    End Sub

    Private Sub cfWeightKoeff_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
