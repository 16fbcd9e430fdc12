' A WinForms control that edits a scheme (a named view over a metadata table) and, for time-scale
' tables, a linked time-scale child scheme. It saves both and runs the generated SQL view, trigger
' and function scripts. Init must run first: it binds the table list, loads or creates _scheme and
' _schemeTs, and prepares the field controls sfcScheme and sfcTS, the settings control ts and
' securityControl. tsbSave_Click checks the input, saves the parent and then the child through
' Save, and tells the host through the public delegate fields. The host must assign those fields
' before Save or Cancel is clicked, because they are invoked with no null check.
Imports System.ComponentModel
Imports Common
Public Class SchemeEditorControl
    ''' <summary>
    ''' Parent scheme being edited. Init replaces it, and tsbSave_Click copies the form values into
    ''' it before saving.
    ''' </summary>
    Private _scheme As New XlsScheme
    ''' <summary>
    ''' Time-scale child scheme. It is written only when cbTimeScale is ticked at save time.
    ''' </summary>
    Private _schemeTs As New XlsScheme
    Private _tableList As New BindingList(Of XlsMetadataTable)
    ''' <summary>
    ''' Index in cbTableList that was last accepted. The value -1 means none yet, so the first real
    ''' selection is never treated as a repeat. It is also the target for rolling back when the user
    ''' declines a table change.
    ''' </summary>
    Private _selectedTable As Integer = -1
    ''' <summary>
    ''' Script text buffers for the view and the trigger, fed by the script box. For a
    ''' non-time-scale scheme, Save generates a script only when its buffer is empty or the field
    ''' control asks for regeneration.
    ''' </summary>
    Private _scriptView As String
    Private _scriptTrigger As String
    ''' <summary>
    ''' Kept False during Init, so selection changes caused by data binding do not ask the user to
    ''' confirm a table change.
    ''' </summary>
    Private _isNeedMessage As Boolean = True


    Public Delegate Sub DelegateUpdateSchemeList()
    Public Delegate Sub DelegateSetSchemeNewName(newSchemeName As String)
    Public Delegate Sub DelegateRevertScheme()

    ''' <summary>
    ''' Callbacks set by the host: refresh its scheme list, report the name of a newly created
    ''' scheme, and undo edits on Cancel.
    ''' </summary>
    Public UpdateSchemeList As DelegateUpdateSchemeList
    Public SetSchemeNewName As DelegateSetSchemeNewName
    Public RevertScheme As DelegateRevertScheme

    Public Sub Init(Optional scheme As XlsScheme = Nothing)
        tc.SelectedTab = tbMainSettings

        cbTableList.ValueMember = "Id"
        cbTableList.DisplayMember = "AliasTable"
        ' Both deleted-field lists are cleared because Init can run again on the same control for
        ' another scheme.
        _isNeedMessage = False
        sfcScheme.TableFieldDelList.Clear()
        sfcTS.TableFieldDelList.Clear()

        ' Assigning DataSource can raise SelectedIndexChanged. The table-change handler then runs
        ' silently, because _isNeedMessage is False.
        _tableList = XlsMetadataTable.GetList(TableTypeEnum.TimeScale, 0)
        cbTableList.DataSource = _tableList
        Dim isLoad As Boolean = False

        If scheme IsNot Nothing Then

            _scheme = scheme
            tslCaption.Text = My.Resources.Strings.SchemeEditor_EditScheme
            isLoad = True

        Else

            tslCaption.Text = My.Resources.Strings.SchemeEditor_CreateScheme
            _scheme = New XlsScheme() With {.SchemeClass = "View"}
            tbSchemeName.Text = My.Resources.Strings.SchemeEditor_NewView

        End If

        Dim _selectedTableById As XlsMetadataTable

        ' A TableId of 0 marks a scheme with no table yet, so the combo's current value, the first
        ' bound table, is used. Single throws unless exactly one table matches.
        If _scheme.TableId <> 0 Then
            cbTableList.SelectedValue = _scheme.TableId
            _selectedTableById = _tableList.Single(Function(q) q.Id = _scheme.TableId)
            tbSchemeName.Text = _scheme.SchemeName
            ' Existing grants are read for the view name built from the table's view name and the
            ' scheme name.
            securityControl.Init(SqlGrant.SelectList(SchemeNames.GetViewName(_selectedTableById.ViewName, _scheme.SchemeName)))
        Else
            _selectedTableById = _tableList.Single(Function(q) q.Id = cbTableList.SelectedValue)
            securityControl.Init(Nothing)
        End If

        sfcScheme.Init(_selectedTableById, _scheme)
        ' The time-scale option is offered only for tables flagged IsTimeScale.
        cbTimeScale.Enabled = _selectedTableById.IsTimeScale

        If scheme Is Nothing Then
            cbTimeScale.Checked = False
        End If

        ' A "TS" scheme loads its child as the time-scale part. Any other scheme starts with a new,
        ' unticked time-scale part, not the one of the scheme shown before, and hides both
        ' time-scale tabs.
        If _scheme.CompositeClass = "TS" Then
            _schemeTs = _scheme.GetChild
            cbTimeScale.Checked = True
        Else
            _schemeTs = New XlsScheme
            cbTimeScale.Checked = False
            TabPageVisible(False)
        End If


        ' For a time-scale table, sfcTS binds to the child table, and ts loads settings by the
        ' child's SettingId. The last argument is True when the view name starts with "PJ_".
        If cbTimeScale.Enabled Then
            sfcTS.Init(XlsMetadataTable.GetChildtable(_selectedTableById.Id), _schemeTs)
            ts.Init(XlsSettingsTS.GetById(_schemeTs.SettingId), XlsMetadataFields.GetListByTableId(_selectedTableById.Id), _selectedTableById.ViewName.StartsWith("PJ_"))

        Else
            sfcTS.Init(_selectedTableById, _schemeTs)
        End If

        ' The data-fill control is set up only when an existing scheme was passed in.
        If isLoad Then
            FillDataControl1.Init(_scheme)
        End If


        _isNeedMessage = True
    End Sub

    Private Sub cbTableList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTableList.SelectedIndexChanged
        If cbTableList.SelectedIndex < 0 OrElse cbTableList.SelectedIndex = _selectedTable Then Return
        ' The user is asked to confirm only when fields are already chosen for the current table.
        If _isNeedMessage = True And sfcScheme.dgvSchemeFieldList.RowCount > 0 Then
            If MessageBox.Show(My.Resources.Warning.SchemeEditor_ChangingTables, My.Resources.Strings.ProjectName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then

                cbTableList.SelectedIndex = _selectedTable
                Return
            End If
        End If

        _selectedTable = cbTableList.SelectedIndex
        Dim selectTable = _tableList.Single(Function(q) q.Id = cbTableList.SelectedValue)
        sfcScheme.ChangeTable(selectTable)
        cbTimeScale.Enabled = selectTable.IsTimeScale

        If cbTimeScale.Enabled Then
            ' Each time a time-scale table is picked, the child scheme is reloaded from
            ' _scheme.GetChild, so the time-scale settings come from its SettingId.
            _schemeTs = _scheme.GetChild
            sfcTS.ChangeTable(XlsMetadataTable.GetChildtable(selectTable.Id))
            ts.Init(XlsSettingsTS.GetById(_schemeTs.SettingId), XlsMetadataFields.GetListByTableId(selectTable.Id), selectTable.ViewName.StartsWith("PJ_"))
        End If


        If selectTable.IsTimeScale = False Then cbTimeScale.Checked = False
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        ' Each check shows an error and returns before anything is written.
        If String.IsNullOrEmpty(tbSchemeName.Text) Then

            MessageBox.Show(String.Format(My.Resources.Warning.FieldEmpty, "'Название представления'"), My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return

        End If
        ' Fails when the main list is empty, or when time-scale is ticked and its list is empty.
        ' For example, 3 main fields and 0 time-scale fields with the box ticked is rejected.
        If sfcScheme.SchemeFieldList.Count = 0 Or (cbTimeScale.Checked And sfcTS.SchemeFieldList.Count = 0) Then

            MessageBox.Show(My.Resources.Warning.SchemeEditor_FiledCount, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return

        End If

        ' A scheme whose only field is the key field is rejected.
        If sfcScheme.SchemeFieldList.Count = 1 AndAlso sfcScheme.SchemeFieldList(0).FieldName = sfcScheme.KeyFieldName Then

            MessageBox.Show(My.Resources.Warning.SchemeEditor_FiledCountAndKey, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return

        End If

        ' Because And binds tighter than AndAlso, this reads as (ticked And one field) AndAlso
        ' that field is the key.
        If cbTimeScale.Checked And sfcTS.SchemeFieldList.Count = 1 AndAlso sfcTS.SchemeFieldList(0).FieldName = sfcTS.KeyFieldName Then

            MessageBox.Show(My.Resources.Warning.SchemeEditor_FiledCountAndKey, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return

        End If

        Dim settingsTs As XlsSettingsTS = ts.GetSettingsTs()

        ' Both start and end fields must be chosen. An id of 0 means none is selected.
        If cbTimeScale.Checked AndAlso (settingsTs.StartFieldId = 0 Or settingsTs.EndFieldId = 0) Then

            MessageBox.Show(My.Resources.Warning.SchemeEditor_FieldNotSelected, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return

        End If

        _scheme.SchemeName = tbSchemeName.Text
        _scheme.TableId = cbTableList.SelectedValue
        ' "TS" marks a scheme that has a time-scale child. Init looks for this value when the
        ' scheme is loaded again.
        _scheme.CompositeClass = IIf(cbTimeScale.Checked, "TS", String.Empty)
        ' A table with TypeId 2 makes the scheme class "Resource". Otherwise the current class is
        ' kept.
        _scheme.SchemeClass = IIf(sfcScheme.SchemeTable.TypeId = 2, "Resource", _scheme.SchemeClass)

        Dim result As Boolean
        ' A new setting id is taken only for a new scheme. A time-scale child with no id yet and
        ' settingsTs share the parent's, so it must be set before the parent is saved.
        Dim isScheme As Boolean = (_schemeTs.Id > 0)
        Dim isNewScheme As Boolean = (_scheme.Id = 0)
        If isNewScheme Then _scheme.SettingId = XlsSettings.GetNewId()
        If Not isScheme Then
            _schemeTs.SettingId = _scheme.SettingId

            settingsTs.SettingId = _schemeTs.SettingId
        End If
        ' The parent is saved before the child block reads _scheme.Id as ParentSchemeId.
        result = Save(_scheme, sfcScheme)

        Dim sql As String = ""
        ' The child name is the parent name with "_TimeScale" added. For example, "Costs" becomes
        ' "Costs_TimeScale".
        Dim schemeTsName As String = String.Format("{0}_TimeScale", _scheme.SchemeName)

        Dim schemeMetatable = sfcScheme.SchemeTable
        Dim funcTableName As String = ""
        ' funcTableName is taken from the entry in TableFieldDelList whose Id equals ResFieldId.
        ' It stays empty when there is no match.
        If schemeMetatable.ResFieldId > 0 Then
            Dim query = From q In sfcScheme.TableFieldDelList Where q.Id = schemeMetatable.ResFieldId
            If query.Count > 0 Then
                funcTableName = query(0).Field
            End If

        End If

        If schemeMetatable.IsParentChild Then
            If funcTableName <> String.Empty Then
                sql = XlsScheme.GenerationFunction(funcTableName, schemeMetatable.ViewName, tbSchemeName.Text, schemeMetatable.IsParentChild)
            Else
                sql = XlsScheme.GenerationFunction(Nothing, schemeMetatable.ViewName, tbSchemeName.Text, True)
            End If
            AdminMisc.ExecSqlScript(sql)
            funcTableName = "OutlineCode"
        End If


        If cbTimeScale.Checked Then

            _schemeTs.SchemeName = schemeTsName
            _schemeTs.ParentSchemeId = _scheme.Id
            _schemeTs.TableId = sfcTS.SchemeTable.Id
            _schemeTs.SchemeClass = "TimeScale"
            _schemeTs.SettingPostfix = "TS"

            ' The child is saved only after the parent was, so result stays False if either fails.
            result = result AndAlso Save(_schemeTs, sfcTS)

            ' The time-scale function is built only when funcTableName is set, that is, for a
            ' parent-child table or a matched ResFieldId.
            If funcTableName <> String.Empty Then
                Dim viewname = SchemeNames.GetViewName(schemeMetatable.ViewName, tbSchemeName.Text)
                AdminMisc.ExecSqlScript(XlsScheme.GenerationFunctionTs(sfcTS.SchemeTable.ViewName, schemeTsName, SchemeNames.GetFunctionName(viewname), viewname, funcTableName))
            End If

            ' The time-scale settings are stored only when both saves succeeded. The argument is
            ' True when the child had no id before this save.
            If result Then
                settingsTs.Save(Not isScheme)
            End If

        End If

        If result Then
            ' The new-name callback runs only when the scheme had no id before this save.
            If isNewScheme Then SetSchemeNewName.Invoke(_scheme.SchemeName)
            UpdateSchemeList.Invoke()
        End If
    End Sub

    Private Sub bCheckScript_Click(sender As Object, e As EventArgs) Handles bCheckScript.Click
        AdminMisc.CheckSqlScript(rtbScript.Text)
    End Sub

    Private Sub bGenerateScript_Click(sender As Object, e As EventArgs) Handles bGenerateScript.Click
        RegenerationScript()

    End Sub

    ''' <summary>
    ''' Typed edits go into the buffer chosen by the radio buttons, so they survive switching
    ''' between view and trigger, and they are what Save runs.
    ''' </summary>
    Private Sub rtbScript_TextChanged(sender As Object, e As EventArgs) Handles rtbScript.TextChanged
        If rbView.Checked Then
            _scriptView = rtbScript.Text
        Else
            _scriptTrigger = rtbScript.Text

        End If

    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler. It fires for the one unchecked and the one checked,
    ''' and each time loads the buffer of whichever is checked.
    ''' </summary>
    Private Sub rbCheckedChanged(sender As Object, e As EventArgs) Handles rbTrigger.CheckedChanged, rbView.CheckedChanged
        If rbView.Checked Then
            rtbScript.Text = _scriptView

        Else
            rtbScript.Text = _scriptTrigger

        End If
    End Sub

    ''' <summary>
    ''' Only buffers that already hold text are regenerated. Empty buffers stay empty, so Save
    ''' generates them itself.
    ''' </summary>
    Private Sub RegenerationScript()
        If Not String.IsNullOrEmpty(_scriptView) Then
            _scriptView = sfcScheme.RegenerationScript(ScriptTypeEnum.View, tbSchemeName.Text)
        End If
        If Not String.IsNullOrEmpty(_scriptTrigger) Then

            _scriptTrigger = sfcScheme.RegenerationScript(ScriptTypeEnum.Trigger, tbSchemeName.Text)
        End If
        ' Clear empties the active buffer through rtbScript_TextChanged. AppendText then fills it
        ' again with the generated text.
        rtbScript.Clear()

        If rbView.Checked Then

            rtbScript.AppendText(sfcScheme.RegenerationScript(ScriptTypeEnum.View, tbSchemeName.Text))
        Else

            rtbScript.AppendText(sfcScheme.RegenerationScript(ScriptTypeEnum.Trigger, tbSchemeName.Text))
        End If
    End Sub

    Private Sub tc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tc.SelectedIndexChanged
        ' Opening the SQL tab regenerates the scripts, which replaces manual edits in any
        ' non-empty buffer.
        If tc.SelectedTab.Name = tpSQLSettings.Name Then
            RegenerationScript()
        End If
    End Sub

    ''' <summary>
    ''' Scripts for a time-scale scheme are always regenerated and run from locals, so the buffers
    ''' keep the parent's scripts. For other schemes, a non-empty buffer is run as it is unless the
    ''' field control asks for regeneration. Any exception is shown and returns False; scripts
    ''' already run stay applied.
    ''' </summary>
    Private Function Save(scheme As XlsScheme, sfc As SchemeFieldControl) As Boolean
        Try
            ' The scheme and its fields are saved before any script is built or run.
            scheme.Save(sfc.SchemeFieldList, sfc.KeyFieldName)

            Dim fromTable As XlsMetadataTable = sfc.SchemeTable
            Dim keyFieldName As String = sfc.GetKeyFieldName
            Dim scriptView As String, scriptTrigger As String
            ' Time-scale scripts are generated fresh with the flag True and never touch the shared
            ' buffers.
            If scheme.SchemeClass = "TimeScale" Then

                scriptView = XlsScheme.GenerationView(fromTable, scheme.SchemeName, sfc.TableFieldList, sfc.SchemeFieldList, True)
                scriptTrigger = XlsScheme.GenerationTrigger(fromTable, sfc.SchemeFieldList, scheme.SchemeName, keyFieldName, True)
            Else

                If String.IsNullOrEmpty(_scriptView) Or sfc.IsNeedRegenerationScript Then
                    _scriptView = XlsScheme.GenerationView(fromTable, scheme.SchemeName, sfc.TableFieldList, sfc.SchemeFieldList, False)
                End If
                If String.IsNullOrEmpty(_scriptTrigger) Or sfc.IsNeedRegenerationScript Then
                    _scriptTrigger = XlsScheme.GenerationTrigger(fromTable, sfc.SchemeFieldList, scheme.SchemeName, keyFieldName, False)
                End If
                scriptView = _scriptView
                scriptTrigger = _scriptTrigger
            End If
            ' The view script runs before the trigger script.
            AdminMisc.ExecSqlScript(scriptView)
            AdminMisc.ExecSqlScript(scriptTrigger)

            ' The grants from securityControl are applied to this scheme's view. This happens for
            ' the child scheme as well.
            securityControl.SaveGrant(SchemeNames.GetViewName(fromTable.ViewName, scheme.SchemeName))
            Return True
        Catch ex As Exception
            ErrorMessage.Show(ex)
            Return False

        End Try

    End Function

    Private Sub cbTimeScale_CheckedChanged(sender As Object, e As EventArgs) Handles cbTimeScale.CheckedChanged
        ' Ticking or unticking the time-scale option shows or hides both time-scale tab pages.
        TabPageVisible(cbTimeScale.Checked)

    End Sub

    Private Sub TabPageVisible(visible As Boolean)
        ' Returns when either tab control already has the wanted state. For example, with visible
        ' True and tpTimeScaleData already in tc, tcFields is left unchanged.
        If tc.TabPages.Contains(tpTimeScaleData) = visible OrElse tcFields.TabPages.Contains(tpFieldsTimeScale) = visible Then
            Return
        End If
        If visible Then
            tc.TabPages.Add(tpTimeScaleData)
            tcFields.TabPages.Add(tpFieldsTimeScale)
        Else
            tc.TabPages.Remove(tpTimeScaleData)
            tcFields.TabPages.Remove(tpFieldsTimeScale)
        End If
    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click

        ' Cancel leaves undoing the edits to the host's callback.
        RevertScheme.Invoke()

    End Sub

    Private Sub tsbSaveData_Click(sender As Object, e As EventArgs) Handles tsbSaveData.Click
        ' Saves whatever is entered in the data-fill control, separately from saving the scheme.
        FillDataControl1.Save()
    End Sub
End Class
