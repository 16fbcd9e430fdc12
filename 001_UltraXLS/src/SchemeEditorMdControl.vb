' Edits a master-detail scheme, with an optional time-scale child of the detail, and writes it to
' the database with generated SQL. Init loads or creates the schemes and hands tables and schemes
' to the field controls sfcM, sfcD and sfcTS and to the time-scale settings control ts. The table
' combo handlers keep the detail table list and the field controls in step with the selected
' tables. Saving validates the input, then saves master, detail and time-scale in that order,
' because each child takes its ParentSchemeId from the scheme saved before it. SQL scripts edited
' on the SQL tab are held in fields and used by Save in place of freshly generated ones.
Imports System.ComponentModel

Public Class SchemeEditorMdControl
    Public Sub New()

        InitializeComponent()
    End Sub

#Region "Fields"
    Dim _schemeM As New XlsScheme()
    Dim _schemeD As New XlsScheme()
    ''' <summary>
    ''' Holds the time-scale child; it stays a new empty scheme unless the detail is already marked
    ''' with CompositeClass "TS".
    ''' </summary>
    Dim _schemeTs As New XlsScheme()
    Dim _tableListM As New BindingList(Of XlsMetadataTable)
    Dim _tableListD As New BindingList(Of XlsMetadataTable)
    ''' <summary>
    ''' Starts at -1 so the first master selection always differs from it and runs the full handler.
    ''' </summary>
    Dim _selectedTableM As Integer = -1
    ''' <summary>
    ''' The three script fields hold SQL shown or edited on the SQL tab; an empty one tells Save to
    ''' generate the script itself.
    ''' </summary>
    Dim _scriptMasterProc As String
    Dim _scriptMTrigg As String
    Dim _scriptDTrigg As String
#End Region

    Delegate Sub DelegateUpdateSchemeList()
    Delegate Sub DelegateSetSchemeNewName(newSchemeName As String)
    Delegate Sub DelegateRevertScheme()
    ''' <summary>
    ''' The host must assign these delegates; they are invoked without a null check on save and
    ''' cancel.
    ''' </summary>
    Public UpdateSchemeList As DelegateUpdateSchemeList
    Public SetSchemeNewName As DelegateSetSchemeNewName
    Public RevertScheme As DelegateRevertScheme

#Region "Methods"
    ''' <summary>
    ''' With a scheme, it is taken as the master and its child as the detail; without one, new
    ''' master and detail schemes with the "MD" classes are built.
    ''' </summary>
    Public Sub Init(Optional scheme As XlsScheme = Nothing)

        tc.SelectedTab = tbMainSettings

        ' Value and display members are set before binding, so SelectedValue yields the table Id
        ' and the list shows the alias.
        cbDTable.ValueMember = NameOf(XlsMetadataTable.Id)
        cbDTable.DisplayMember = NameOf(XlsMetadataTable.AliasTable)
        cbMTable.ValueMember = NameOf(XlsMetadataTable.Id)
        cbMTable.DisplayMember = NameOf(XlsMetadataTable.AliasTable)

        If scheme IsNot Nothing Then
            _schemeM = scheme
            _schemeD = _schemeM.GetChild()
            tslCaption.Text = My.Resources.Strings.SchemeEditorMd_EditScheme
        Else
            tslCaption.Text = My.Resources.Strings.SchemeEditorMd_CreateScheme
            _schemeM = New XlsScheme With {.SchemeClass = "Master", .CompositeClass = "MD", .SettingPostfix = "MD"}
            _schemeD = New XlsScheme With {.SchemeClass = "Detail", .CompositeClass = "MD", .SettingPostfix = "MD"}
            tbSchemeName.Text = My.Resources.Strings.SchemeEditor_NewViewMd
        End If

        _tableListM = XlsMetadataTable.GetList(TableTypeEnum.Master, 0)

        If _tableListM IsNot Nothing Then
            ' The detail list is still empty here; it is filled by cbMTable_SelectedIndexChanged
            ' once a master table is selected, and the Single lookup on the detail list below
            ' needs that to have happened.
            cbDTable.DataSource = _tableListD
            cbMTable.DataSource = _tableListM
        End If

        ' A TableId of 0 marks an unsaved master, which has no view yet and so no grants to load.
        If _schemeM.TableId <> 0 Then

            cbMTable.SelectedValue = _schemeM.TableId
            tbSchemeName.Text = _schemeM.SchemeName
            securityControl.Init(SqlGrant.SelectList(SchemeNames.GetViewName(XlsMetadataTable.GetById(_schemeM.TableId).ViewName, _schemeM.SchemeName)))
        Else
            securityControl.Init(Nothing)
        End If

        If _schemeD.TableId <> 0 Then
            cbDTable.SelectedValue = _schemeD.TableId
        End If

        Dim tdetailAdmin = _tableListD.Single(Function(q) q.Id = cbDTable.SelectedValue)

        sfcM.Init(_tableListM.Single(Function(q) q.Id = cbMTable.SelectedValue), _schemeM)
        sfcD.Init(tdetailAdmin, _schemeD)

        ' CompositeClass "TS" on the detail marks an existing time-scale setup whose child is the
        ' time-scale scheme.
        If _schemeD.CompositeClass = "TS" Then

            _schemeTs = _schemeD.GetChild()
            cbTimeScale.Checked = True
        Else
            TabPageVisible(False)
        End If

        ' The time-scale controls get the detail's child table even when time scale is off, so
        ' checking the box later finds them ready.
        Dim tchildAdmib As XlsMetadataTable = XlsMetadataTable.GetChildtable(tdetailAdmin.Id)

        sfcTS.ChangeTable(tchildAdmib)
        sfcTS.Init(tchildAdmib, _schemeTs)

        ' For a new time-scale scheme SettingId is 0, so the settings are looked up by Id 0.
        ts.Init(XlsSettingsTS.GetById(_schemeTs.SettingId), XlsMetadataFields.GetListByTableId(CInt(cbDTable.SelectedValue)), False)

        cbTimeScale.Enabled = tdetailAdmin.IsTimeScale

        ' A new scheme always starts with time scale off, whatever the checkbox state set above.
        If scheme Is Nothing Then
            cbTimeScale.Checked = False
        End If

    End Sub

    Private Sub cbMTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMTable.SelectedIndexChanged

        ' Resetting the index inside this handler raises the event again; the comparison with the
        ' stored index makes that second call do nothing.
        If cbMTable.SelectedIndex <> _selectedTableM Then

            ' Confirmation is asked only when fields are already chosen for the master, since
            ' changing the table discards them.
            If sfcM.dgvSchemeFieldList.RowCount > 0 AndAlso MessageBox.Show(My.Resources.Warning.SchemeEditor_ChangingTables, My.Resources.Strings.ProjectName, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                'сброс выбор на преведущий индекс
                cbMTable.SelectedIndex = _selectedTableM
                Return
            End If

            _selectedTableM = cbMTable.SelectedIndex

            Dim tab = _tableListM.Single(Function(q) q.Id = cbMTable.SelectedValue)
            sfcM.ChangeTable(tab)
            ' Detail tables are filtered by the chosen master table Id; rebinding the detail combo
            ' runs its own handler for the new list.
            _tableListD = XlsMetadataTable.GetList(TableTypeEnum.Detail, CInt(cbMTable.SelectedValue))
            cbDTable.DataSource = _tableListD

            ts.TableFieldList = XlsMetadataFields.GetListByTableId(CInt(cbDTable.SelectedValue))
            ts.UpdateFields()
        End If
    End Sub

    Private Sub cbDTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbDTable.SelectedIndexChanged

        ' Single needs exactly one table in the detail list with the selected Id.
        Dim t = _tableListD.Single(Function(q) q.Id = cbDTable.SelectedValue)

        sfcD.ChangeTable(t)
        sfcTS.ChangeTable(t)
        cbTimeScale.Enabled = t.IsTimeScale

        ' Unchecking the box also hides the time-scale tabs through cbTimeScale_CheckedChanged.
        If t.IsTimeScale = False Then
            cbTimeScale.Checked = False
        End If

    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click


        If String.IsNullOrEmpty(tbSchemeName.Text) Then

            MessageBox.Show(String.Format(My.Resources.Warning.FieldEmpty, "'Название представления'"), My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        ' The time-scale field list is required only when time scale is checked.
        If sfcM.SchemeFieldList.Count = 0 Or sfcD.SchemeFieldList.Count = 0 Or (cbTimeScale.Checked And sfcTS.SchemeFieldList.Count = 0) Then
            MessageBox.Show(My.Resources.Warning.SchemeEditor_FiledCount, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        ' A scheme whose only field is the key field is rejected; the same check follows for the
        ' detail and time-scale lists.
        If sfcM.SchemeFieldList.Count = 1 AndAlso sfcM.SchemeFieldList(0).FieldName = sfcM.KeyFieldName Then
            MessageBox.Show(My.Resources.Warning.SchemeEditor_FiledCountAndKey, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        If sfcD.SchemeFieldList.Count = 1 AndAlso sfcD.SchemeFieldList(0).FieldName = sfcD.KeyFieldName Then
            MessageBox.Show(My.Resources.Warning.SchemeEditor_FiledCountAndKey, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        If cbTimeScale.Checked And sfcTS.SchemeFieldList.Count = 1 AndAlso sfcTS.SchemeFieldList(0).FieldName = sfcTS.KeyFieldName Then
            MessageBox.Show(My.Resources.Warning.SchemeEditor_FiledCountAndKey, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Dim tsSettiongs = ts.GetSettingsTs()
        ' A StartFieldId or EndFieldId of 0 means no field was picked.
        If cbTimeScale.Checked AndAlso (tsSettiongs.StartFieldId = 0 Or tsSettiongs.EndFieldId = 0) Then
            MessageBox.Show(My.Resources.Warning.SchemeEditor_FieldNotSelected, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        _schemeM.SchemeName = tbSchemeName.Text
        _schemeM.TableId = CInt(cbMTable.SelectedValue)

        ' newSchemeName is False only for a master with Id 0, and only then is SetSchemeNewName
        ' called at the end.
        Dim newSchemeName As Boolean = True
        If _schemeM.Id = 0 Then
            newSchemeName = False
            _schemeM.SettingId = XlsSettings.GetNewId()
        End If

        Dim res = Save(_schemeM, sfcM)

        If res Then

            ' A detail not yet marked as time scale gets its own setting id and the TS classes
            ' when time-scale data is on. A detail already marked keeps its classes.
            If _schemeD.CompositeClass <> "TS" And cbTimeScale.Checked Then
                _schemeD.SettingId = XlsSettings.GetNewId()
                _schemeD.SettingPostfix = "TS"
                _schemeD.CompositeClass = "TS"
            End If

            ' _schemeM.Id is read after the master was saved, so the detail links to the stored
            ' master.
            _schemeD.ParentSchemeId = _schemeM.Id
            ' For a scheme named "Sales" the detail becomes "Sales_Detail" and the time-scale
            ' child "Sales_Detail_TimeScale".
            _schemeD.SchemeName = $"{tbSchemeName.Text}_Detail"
            _schemeD.TableId = CInt(cbDTable.SelectedValue)

            res = Save(_schemeD, sfcD)

            If res Then

                Dim pvfStr As String = ""
                Dim timescaleName As String = $"{_schemeD.SchemeName}_TimeScale"

                Dim tableDTs = sfcD.SchemeTable

                Dim resFieldName As String = ""

                ' The result field name is found by Id among sfcD.TableFieldDelList; if no entry
                ' matches, it stays empty.
                If tableDTs.ResFieldId > 0 Then

                    Dim r = sfcD.TableFieldDelList.Where(Function(q) q.Id = tableDTs.ResFieldId)

                    If r.Count > 0 Then
                        resFieldName = r(0).Field
                    End If
                End If

                ' Parent-child tables get a generated function; afterwards resFieldName is set to
                ' "OutlineCode", so the time-scale function below is always generated for them.
                If tableDTs.IsParentChild Then

                    If resFieldName <> String.Empty Then

                        pvfStr = XlsScheme.GenerationFunction(resFieldName, tableDTs.ViewName, tbSchemeName.Text, tableDTs.IsParentChild)

                    Else
                        pvfStr = XlsScheme.GenerationFunction(Nothing, tableDTs.ViewName, tbSchemeName.Text, True)
                    End If

                    AdminMisc.ExecSqlScript(pvfStr)
                    resFieldName = "OutlineCode"

                End If

                If cbTimeScale.Checked Then
                    _schemeTs.SchemeName = timescaleName
                    _schemeTs.ParentSchemeId = _schemeD.Id
                    _schemeTs.TableId = sfcTS.SchemeTable.Id
                    _schemeTs.SchemeClass = "TimeScale"
                    _schemeTs.SettingPostfix = "TS"
                    ' The time-scale child shares the detail's setting id, which the settings
                    ' saved below are keyed on.
                    _schemeTs.SettingId = _schemeD.SettingId

                    ' Taken before Save: true when the time-scale scheme already existed, and the
                    ' settings save is passed its negation.
                    Dim isNeedSettings = _schemeTs.Id > 0

                    res = Save(_schemeTs, sfcTS)

                    If resFieldName <> String.Empty Then

                        Dim pvfname = SchemeNames.GetViewName(tableDTs.ViewName, tbSchemeName.Text)
                        Dim functName = SchemeNames.GetFunctionName(pvfname)
                        AdminMisc.ExecSqlScript(XlsScheme.GenerationFunctionTs(sfcTS.SchemeTable.ViewName, timescaleName, functName, pvfname, resFieldName))
                    End If

                    If res Then
                        tsSettiongs.SettingId = _schemeTs.SettingId
                        tsSettiongs.Save(Not isNeedSettings)
                    End If
                End If

                ' res holds the result of the last Save that ran, the time-scale one when time
                ' scale is checked.
                If res Then
                    If Not newSchemeName Then
                        SetSchemeNewName(_schemeM.SchemeName)
                    End If
                    UpdateSchemeList()
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Stores edits in the field for the checked radio button, so switching buttons and coming back
    ''' keeps them.
    ''' </summary>
    Private Sub rtbScript_TextChanged(sender As Object, e As EventArgs) Handles rtbScript.TextChanged

        If rbMasterProc.Checked Then
            _scriptMasterProc = rtbScript.Text
        ElseIf rbMasterTrigger.Checked Then
            _scriptMTrigg = rtbScript.Text
        Else
            _scriptDTrigg = rtbScript.Text
        End If
    End Sub

    ''' <summary>
    ''' Only scripts that already hold text are regenerated; empty ones stay empty so Save still
    ''' generates its own.
    ''' </summary>
    Private Sub RegenerationScript()

        If Not String.IsNullOrEmpty(_scriptMasterProc) Then _scriptMasterProc = sfcM.RegenerationScript(ScriptTypeEnum.MasterProc, tbSchemeName.Text)
        If Not String.IsNullOrEmpty(_scriptMTrigg) Then _scriptMTrigg = sfcM.RegenerationScript(ScriptTypeEnum.Trigger, tbSchemeName.Text)
        If Not String.IsNullOrEmpty(_scriptDTrigg) Then _scriptDTrigg = sfcD.RegenerationScript(ScriptTypeEnum.Trigger, tbSchemeName.Text)

        ' Clearing and appending both raise TextChanged, which writes the shown script back into
        ' the field of the checked button, so that field is never empty afterwards.
        rtbScript.Clear()

        If rbMasterProc.Checked Then
            rtbScript.AppendText(sfcM.RegenerationScript(ScriptTypeEnum.MasterProc, tbSchemeName.Text))
        ElseIf rbMasterTrigger.Checked Then
            rtbScript.AppendText(sfcM.RegenerationScript(ScriptTypeEnum.Trigger, tbSchemeName.Text))
        Else
            rtbScript.AppendText(sfcD.RegenerationScript(ScriptTypeEnum.Trigger, tbSchemeName.Text))
        End If
    End Sub

    Private Sub tc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tc.SelectedIndexChanged
        ' Opening the SQL tab regenerates the scripts, replacing any earlier edits to scripts that
        ' hold text.
        If tc.SelectedTab.Name = tpSQLSettings.Name Then
            RegenerationScript()
        End If
    End Sub

    Private Sub bCheckScript_Click(sender As Object, e As EventArgs) Handles bCheckScript.Click
        AdminMisc.CheckSqlScript(rtbScript.Text)
    End Sub

    ''' <summary>
    ''' All three buttons share this handler; it loads the stored text of whichever button is
    ''' checked.
    ''' </summary>
    Private Sub RbCheckedChanged(sender As Object, e As EventArgs) Handles rbMasterTrigger.CheckedChanged, rbMasterProc.CheckedChanged, rbDetailTrigger.CheckedChanged
        If rbMasterProc.Checked Then
            rtbScript.Text = _scriptMasterProc
        ElseIf rbMasterTrigger.Checked Then
            rtbScript.Text = _scriptMTrigg
        Else
            rtbScript.Text = _scriptDTrigg
        End If
    End Sub

    Private Sub bGenerateScript_Click(sender As Object, e As EventArgs) Handles bGenerateScript.Click
       RegenerationScript()
    End Sub

    ''' <summary>
    ''' Writes one scheme and its SQL objects; the master, detail and time-scale calls differ only
    ''' by SchemeClass.
    ''' </summary>
    Private Function Save(scheme As XlsScheme, sfc As SchemeFieldControl) As Boolean

        ' Taken before scheme.Save, since saving may assign the Id.
        Dim isUpdate As Boolean = scheme.Id <> 0

        'сохраняем поля
        scheme.Save(sfc.SchemeFieldList, sfc.KeyFieldName)

        Dim t = XlsMetadataTable.GetById(scheme.TableId)

        'создаем представление
        AdminMisc.ExecSqlScript(XlsScheme.GenerationView(t, scheme.SchemeName, sfc.TableFieldList, sfc.SchemeFieldList, False))

        If scheme.SchemeClass = "Master" Then
            ' The edited master procedure is kept unless it is empty or the field control reports
            ' that regeneration is needed.
            If String.IsNullOrEmpty(_scriptMasterProc) Or sfc.IsNeedRegenerationScript Then
                _scriptMasterProc = XlsScheme.GenerationMasterProc(t.ViewName, scheme.SchemeName, sfc.SchemeFieldList)
            End If

            AdminMisc.ExecSqlScript(_scriptMasterProc)

            ' Setting rows are inserted only when the master is new.
            If Not isUpdate Then
                AdminMisc.ExecSqlScript(XlsScheme.GenerationInsertSettingsMD(scheme.SettingId, t.ViewName))
            End If

        End If

        'создаем триггер
        Dim str As String = ""

        Dim keyFieldName = sfc.GetKeyFieldName()

        Select Case scheme.SchemeClass
            Case "Master"
                str = _scriptMTrigg
                If (String.IsNullOrEmpty(_scriptMTrigg) Or sfc.IsNeedRegenerationScript) Then str = XlsScheme.GenerationTrigger(t, sfc.SchemeFieldList, scheme.SchemeName, keyFieldName, False)
            Case "Detail"
                str = _scriptDTrigg
                If (String.IsNullOrEmpty(_scriptDTrigg) Or sfc.IsNeedRegenerationScript) Then str = XlsScheme.GenerationTrigger(t, sfc.SchemeFieldList, scheme.SchemeName, keyFieldName, False)
            ' The time-scale trigger has no editable script, so it is always generated.
            Case "TimeScale"
                str = XlsScheme.GenerationTrigger(t, sfc.SchemeFieldList, scheme.SchemeName, keyFieldName, False)
        End Select

        AdminMisc.ExecSqlScript(str)

        'сохраняем security
        securityControl.SaveGrant(SchemeNames.GetViewName(t.ViewName, scheme.SchemeName))

        Return True

    End Function

    Private Sub cbTimeScale_CheckedChanged(sender As Object, e As EventArgs) Handles cbTimeScale.CheckedChanged
        TabPageVisible(cbTimeScale.Checked)
    End Sub

    Private Sub TabPageVisible(visible As Boolean)
        ' Acts only when both pages' presence differs from the wanted state, so repeated calls
        ' never add or remove a page twice.
        If (tc.TabPages.Contains(tpTimeScaleData) <> visible AndAlso tcFields.TabPages.Contains(tpFieldsTimeScale) <> visible) Then
            If visible Then
                tc.TabPages.Add(tpTimeScaleData)
                tcFields.TabPages.Add(tpFieldsTimeScale)
            Else
                tc.TabPages.Remove(tpTimeScaleData)
                tcFields.TabPages.Remove(tpFieldsTimeScale)
            End If
        End If
    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        ' Undoing the edits is left to the host through the RevertScheme delegate.
        RevertScheme()
    End Sub
#End Region
End Class
