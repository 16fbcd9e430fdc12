Imports System.Windows.Forms
Imports System.Text.RegularExpressions
Imports System.Drawing
Imports System.IO
Imports PPInterop.PSLibrary
Imports PPInterop.PSLibrary.PSDataSet

''' <summary>
''' Settings window for the field-to-column mappings. Every save and delete works on the table
''' chosen by the Global/Local toggle, so the toggle must be set before the grid is reloaded.
''' </summary>
Public Class ManageVisualColumns

    Dim pjSgsNotDefined As String = My.Resources.ObjectDependentStrings.notDefined
    Dim isNeedValidate As Boolean = False
    Dim newRowCancelled As Boolean = False
    Dim rowChecking As Boolean = False
    Private WithEvents fieldNameSelectForm As PjTaskFieldsSelect = Nothing

    ''' <summary>
    ''' Follows tsbModeLocal. FS, FSPath and WSConfName must always agree, because SaveChange and
    ''' the Delete handler read all three at the same moment.
    ''' </summary>
    Private ReadOnly Property FS() As SettingsTable
        Get
            If tsbModeLocal.Checked Then
                Return SM.LocalFieldSettings
            Else
                Return SM.GlobalFieldSettings
            End If
        End Get
    End Property

    Private ReadOnly Property FSPath() As String
        Get
            If tsbModeLocal.Checked Then
                ' The local file is the settings folder plus the name shown in the label, so the
                ' label text is part of the save path.
                Return SM.LocalFieldSettingsPath & IO.Path.DirectorySeparatorChar & tsbProjSettingsFile.Text
            Else
                Return SM.GlobalFieldSettingsFile
            End If
        End Get
    End Property

    ''' <summary>
    ''' Each table is saved under its own configuration name: "VisualColumns" for the project file
    ''' and "CustomFieldSet" for global. GlobalEdit, ProjEdit and tsbCreate use the same pairs.
    ''' </summary>
    Private ReadOnly Property WSConfName As String
        Get
            If tsbModeLocal.Checked Then
                Return "VisualColumns"
            Else
                Return "CustomFieldSet"
            End If
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        fieldNameSelectForm = New PjTaskFieldsSelect(SettingsGridView, FieldName, selectFieldButton)
        ' Mono takes a form shown over a modal one for part of the modal one's loop when both have the same
        ' ApplicationContext, and activates the modal one again at once (the picker then hides on Deactivate).
        ' The picker has none, and this form loses its own once a message box over it closes: the picker gets its own.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then GetType(Form).GetField("context", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(fieldNameSelectForm, New ApplicationContext)

        'Назначаем источники данных столбцам
        FieldName.DataPropertyName = "FieldName"
        FieldAlias.DataPropertyName = "FieldAlias"
        ReservedBy.DataPropertyName = "ReservedBy"
        LinkWithAssn.DataPropertyName = "LinkWithAssn"
        LinkMethod.DataPropertyName = "LinkMethod"
        LinkParam.DataPropertyName = "LinkParam"
        OnPeriod.DataPropertyName = "OnPeriod"
        DataType.DataPropertyName = "DataType"
        PrimaveraExport.DataPropertyName = "PrimaveraExport"

        DataType.DataSource = New DataView(TP_VisualColumns.DataTypeTable)

        ' The list shows a localized name but always stores the "Name" column, so saved values are
        ' the same in every language.
        DataType.DisplayMember = CStr(IIf(SM.Language = "EN", "Name", "LocalName"))
        DataType.ValueMember = "Name"

        SM.InitCFSettings(True, True, AddressOf SM.handleSettingsLoadEx, False)

        If SM.GlobalFieldSettings Is Nothing Then GlobalEdit.Enabled = False

        tsbProjSettingsFile.Text = SM.ActiveProjectFieldSettings

        Dim FSTableActive As SettingsTable

        ' Local mode is used only when a file name is bound and its table has loaded. Otherwise
        ' the form starts in global mode and the label is cleared.
        If SM.ActiveProjectFieldSettings <> "" And SM.LocalFieldSettings IsNot Nothing Then
            tsbModeLocal.Checked = True
            tsbModeGlobal.Checked = False
            Dim FilePath As String = SM.LocalFieldSettingsPath & IO.Path.DirectorySeparatorChar & tsbProjSettingsFile.Text
            FSTableActive = SM.LocalFieldSettings
        Else
            tsbModeLocal.Checked = False
            tsbModeGlobal.Checked = True
            Dim FilePath As String = SM.GlobalFieldSettingsFile
            FSTableActive = SM.GlobalFieldSettings
            tsbProjSettingsFile.Text = ""
        End If

        'Заполняем таблицу Display name
        dvFieldName.Table = PPInterop.PjTaskFields.Copy()
        Dim nameColumn As String = CStr(IIf(SM.Language = "EN", "Name", "LocalName"))
        dvFieldName.Table.Columns.Add("DisplayName", Type.GetType("System.String"))

        For Each dr As DataRow In dvFieldName.Table.Rows
            Dim drSet As DataRow = FSTableActive.Rows.Find(dr("Name").ToString())
            If drSet IsNot Nothing Then
                ' This looks up the table column by the grid column's Name. Renaming the
                ' FieldAlias grid column breaks the lookup. The same applies to FieldName and
                ' ReservedBy in the Delete handler.
                Dim editingFieldAlias As String = CStr(drSet(FieldAlias.Name))
                If editingFieldAlias <> String.Empty Then
                    ' Example: alias "Cost A" on field "Number1" gives "Cost A (Number1)". Fields
                    ' with no settings row keep a null DisplayName, and the filter below leaves
                    ' them out.
                    dr("DisplayName") = editingFieldAlias + " (" + dr(nameColumn) + ")"
                Else
                    'Column is not set
                    dr("DisplayName") = dr(nameColumn)
                End If
            End If
        Next
        ' Only writable Number, Cost and Text fields that have a display name can be chosen.
        dvFieldName.RowFilter = "(Type='Number' or Type='Cost' or Type='Text') and Access='R/W' and DisplayName <>''"
        selectFieldButton.Text = "..."
        selectFieldButton.UseColumnTextForButtonValue = True

        UpdateFieldSettings(FSTableActive)


    End Sub

    Public Sub applyRowFilter()
        ' Deleted entries have an empty LinkWithAssn, so this filter hides them.
        SettingsView.RowFilter = "LinkWithAssn<>''"
    End Sub

    Private Sub ProjSettingsFile_TextChanged(sender As Object, e As EventArgs) _
        Handles tsbProjSettingsFile.TextChanged
        ' Setting the placeholder raises this handler again, which sets Regular. The Italic line
        ' runs after that call returns, so italic is what remains.
        If tsbProjSettingsFile.Text = "" Then
            tsbProjSettingsFile.Text = pjSgsNotDefined
            tsbProjSettingsFile.Font = New Font(tsbProjSettingsFile.Font, FontStyle.Italic)
        Else
            tsbProjSettingsFile.Font = New Font(tsbProjSettingsFile.Font, FontStyle.Regular)
        End If
    End Sub

    Private Sub Quit_Click(sender As System.Object, e As System.EventArgs) Handles Quit.Click
        Me.Close()
    End Sub

    Private Sub ManageVisualColumns_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Windows' grid checks and stores the row being edited when it loses focus ("Выход"), and a row
        ' it refuses keeps the form open; Mono's raises no RowValidating there, so the row is checked here (the grid's
        ' blank new row holds nothing to store).
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso SettingsGridView.CurrentCell IsNot Nothing AndAlso SettingsGridView.EndEdit() AndAlso SettingsGridView.CurrentRow.DataBoundItem IsNot Nothing AndAlso RowToCheck(CType(SettingsGridView.CurrentRow.DataBoundItem, DataRowView)) Then
            Dim ev As New DataGridViewCellCancelEventArgs(SettingsGridView.CurrentCell.ColumnIndex, SettingsGridView.CurrentCell.RowIndex)
            SettingsGridView_RowValidating(SettingsGridView, ev)
            e.Cancel = ev.Cancel
        End If
    End Sub

    Private Sub GlobalEdit_Click(sender As System.Object, e As EventArgs) Handles GlobalEdit.Click
        'редактирование глобальных настроек
        Dim manoptFS As New EditVisualColumns(SM.GlobalFieldSettings, SM.GlobalFieldSettingsFile, "CustomFieldSet")
        manoptFS.ShowDialog(Me)
        manoptFS.Dispose()
        SM.InitCFSettings(False, False, Nothing, False)
    End Sub

    Private Sub ProjEdit_Click(sender As System.Object, e As EventArgs) Handles ProjEdit.Click
        Dim projSettingsFilePath As String =
                SM.LocalFieldSettingsPath & IO.Path.DirectorySeparatorChar & tsbProjSettingsFile.Text
        'редактирование локальных настроек
        Dim manoptFS As New EditVisualColumns(
                SM.LocalFieldSettings, projSettingsFilePath, "VisualColumns")
        manoptFS.ShowDialog(Me)
        manoptFS.Dispose()
        SM.InitCFSettings(False, False, Nothing, False)
    End Sub


    Private Sub SettingsGridView_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) _
        Handles SettingsGridView.CellDoubleClick
        ' A double click on a row edits it as "Применить" does; on the header (RowIndex -1) or the
        ' field picker's button it does not.
        If e.RowIndex >= 0 And e.ColumnIndex <> selectFieldButton.Index Then editSelectedSetting()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' editSelectedSetting reads SelectedRows(0), so it needs a selection.
        If SettingsGridView.SelectedRows.Count = 0 Then Exit Sub 'не выбрана строка в списке
        editSelectedSetting()
    End Sub

    Private Sub editSelectedSetting()
        Dim path As String = FSPath
        Dim wConfName As String = WSConfName
        Dim FSt As SettingsTable = FS
        Dim setNameSelected As String = CStr(CType(SettingsGridView.SelectedRows(0).DataBoundItem, DataRowView)("FieldName"))

        Try
            Dim customFS As New EditVisualColumns(FSt, path, wConfName)
            customFS.fieldBox.SelectedValue = setNameSelected
            customFS.ShowDialog(Me)
            customFS.Dispose()
            SM.InitCFSettings(False, False, Nothing, False)
        Catch ex As FieldSettingsNotDefinedException
            If tsbModeLocal.Checked Then
                ' In local mode the message differs: a bound file that cannot be read, or no file
                ' bound at all.
                If SM.ActiveProjectFieldSettings <> "" Then MsgBox(String.Format(My.Resources.strings.ERR_CANT_READ_CUSTOMFIELDS_LOCAL, path)) _
                    Else MsgBox(My.Resources.strings.ERR_NOT_DEFINED_FIELDSTABLE_LOCAL)
            ElseIf tsbModeGlobal.Checked Then
                SM.CustomFieldSetExeption(path)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Escape goes through the Quit button, so the form closes by only one path.
    ''' </summary>
    Protected Overloads Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, keyData As System.Windows.Forms.Keys) As Boolean
        Dim kd As New KeyEventArgs(keyData)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso SettingsGridView.ContainsFocus Then SettingsGridView_MouseDown(SettingsGridView, kd) : If kd.Handled Then Return True
        If keyData = Keys.Escape Then
            Quit.PerformClick()
            Return True
        Else
            Return MyBase.ProcessCmdKey(msg, keyData)
        End If
    End Function

    Private Sub SaveChange(rowFromSave As DataRow)
        Dim rowSave As DataRow
        Dim FSTbl As SettingsTable = FS 'сохраняемая таблица
        Dim path As String = FSPath
        Dim wConfName As String = WSConfName

        Try
            ' Rows are keyed by FieldName. A match is updated in place and anything else is
            ' appended.
            rowSave = FSTbl.Rows.Find(rowFromSave("FieldName"))

            If rowSave IsNot Nothing Then
                rowSave.BeginEdit()
                ' Every column is copied by index, so the two rows must share the table's column
                ' order.
                For Icol As Integer = 0 To FSTbl.Columns.Count - 1
                    rowSave(Icol) = rowFromSave(Icol)
                Next
                FSTbl.ValidateRow(rowSave)
                rowSave.EndEdit()
            Else
                'Строка добавляется в конец таблицы custom field settings
                FSTbl.ValidateRow(rowFromSave)
                FSTbl.Rows.Add(rowFromSave)
            End If

            ' A failed save throws, and RejectChanges in the Catch undoes both the update and the
            ' add.
            If Not FSTbl.SaveToXml(path, wConfName) Then Throw New Exception("Не удалось прочитать файл настроек пользовательских полей:" + vbNewLine + path) 'сохраняем в Web или в соотв. файл

            ' Accept only after a successful save, so a later RejectChanges cannot roll back data
            ' already written.
            FSTbl.AcceptChanges()
            SM.InitCFSettings(False, False, Nothing, False)

        Catch ex As Exception
            FSTbl.RejectChanges()
            Throw
        End Try
    End Sub

    Private Sub SettingsGridView_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles SettingsGridView.CellEndEdit
        Dim FSTbl As SettingsTable = FS 'редактированная таблица

        Select Case e.ColumnIndex
            Case FieldName.Index 'изменилось имя поля
                Dim fieldNameValue As String = String.Empty
                If Not IsDBNull(SettingsGridView.Rows(e.RowIndex).Cells(FieldName.Index).Value) Then
                    fieldNameValue = CStr(SettingsGridView.Rows(e.RowIndex).Cells(FieldName.Index).Value)
                End If
                Dim dr As DataRow = FSTbl.Rows.Find(fieldNameValue)

                ' When the chosen field already has settings, its type and link flag are
                ' pre-filled. The type is copied only if DataTypeTable knows it.
                If dr IsNot Nothing Then
                    If TP_VisualColumns.DataTypeTable.Rows.Contains(dr("DataType")) Then
                        SettingsGridView.Rows(e.RowIndex).Cells(DataType.Index).Value = dr("DataType")
                    End If
                    Select Case CStr(dr("LinkWithAssn"))
                        Case "WO", "RW"
                            SettingsGridView.Rows(e.RowIndex).Cells(LinkWithAssn.Index).Value = True
                        Case Else
                            SettingsGridView.Rows(e.RowIndex).Cells(LinkWithAssn.Index).Value = False
                    End Select
                End If

            Case FieldAlias.Index 'изменился заголовок поля
                Dim fname As DataGridViewCell = SettingsGridView.Rows(e.RowIndex).Cells(FieldName.Index)
                Dim fAlias As DataGridViewCell = SettingsGridView.Rows(e.RowIndex).Cells(FieldAlias.Index)
                If Not IsDBNull(fAlias.Value) AndAlso Not IsDBNull(fname.Value) Then
                    Dim fAliasIndex As Integer = dvFieldName.Find(fname.Value)
                    If fAliasIndex >= 0 Then
                        Dim oldDisplayName As String = CStr(dvFieldName(fAliasIndex).Item("DisplayName"))
                        ' This takes the " (Name)" tail of the old text. If the old text had no
                        ' tail, the whole old text becomes the tail. Example: "Old (Number1)"
                        ' renamed to "New" gives "New (Number1)".
                        Dim englisNameString As String = Regex.Match(oldDisplayName, " \(.*\)").ToString()
                        If englisNameString = String.Empty Then englisNameString = String.Format(" ({0})", oldDisplayName)
                        dvFieldName.BeginInit()
                        dvFieldName(fAliasIndex).Item("DisplayName") = fAlias.Value + englisNameString
                        dvFieldName.EndInit()
                    End If
                End If
        End Select
    End Sub

    Private Sub SettingsGridView_RowValidating(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles SettingsGridView.RowValidating
        Dim FSTbl As SettingsTable = FS 'редактированная таблица
        ' Only rows where a cell edit began (CellBeginEdit sets the flag) are checked and saved.
        ' Leaving an untouched row does nothing.
        If Not isNeedValidate Then Exit Sub 'выходим из процедуры, если строка не редактировалась


        Dim dgvRow As DataGridViewRow = SettingsGridView.Rows(e.RowIndex)
        Dim dr As DataRow

        Try
            'проверяем введенные значения
            If IsDBNull(dgvRow.Cells(FieldName.Index).Value) Then Throw New Exception("Укажите название поля")
            If IsDBNull(dgvRow.Cells(FieldAlias.Index).Value) Then Throw New Exception("Укажите заголовок поля")
            If IsDBNull(dgvRow.Cells(LinkParam.Index).Value) Then Throw New Exception("Укажите ресурс для связи с колонкой")
            If IsDBNull(dgvRow.Cells(DataType.Index).Value) Then Throw New Exception(My.Resources.messages.VC_val_type)
            Dim IsAliasExis As Boolean = False
            For Each existingRow As DataRow In FSTbl.Rows 'проверяем наличие аналогичного Field Alias
                ' Titles must be unique without regard to case, ignoring the row with the same
                ' FieldName. Example: "cost" clashes with "Cost" on another field.
                If existingRow.Item("FieldAlias").ToString.ToUpper = dgvRow.Cells(FieldAlias.Index).Value.ToUpper And _
                    existingRow.Item("FieldName").ToString.ToUpper <> dgvRow.Cells(FieldName.Index).Value.ToUpper Then
                    IsAliasExis = True
                    Exit For
                End If
            Next

            If IsAliasExis Then Throw New Exception(String.Format(My.Resources.messages.VC_fieldAlias, _
                dgvRow.Cells(FieldAlias.Index).Value)) 'Заголовок <значение поля> уже занят. Укажите другой заголовок

            ' This is a fresh row. Columns not set here keep the stored row's values (or NewRow's
            ' defaults for a new or deleted field), and SaveChange copies them over the stored row.
            dr = FSTbl.NewRow
            Dim drStored As DataRow = FSTbl.Rows.Find(dgvRow.Cells(FieldName.Index).Value)
            If drStored IsNot Nothing AndAlso drStored("Mode").ToString() <> "OFF" Then dr.ItemArray = drStored.ItemArray
            dr("Mode") = "ON"
            dr("FieldName") = dgvRow.Cells(FieldName.Index).Value
            dr("FieldAlias") = dgvRow.Cells(FieldAlias.Index).Value
            dr("LinkParam") = dgvRow.Cells(LinkParam.Index).Value
            dr("DataType") = dgvRow.Cells(DataType.Index).Value

            'связь с объектами
            Dim linkWithAssnStr As String = "RO"
            ' A checked box is stored as "RW" and an unchecked one as "RO". "WO" and "OFF" are
            ' never written here.
            If Not IsDBNull(dgvRow.Cells(LinkWithAssn.Index).Value) And dgvRow.Cells(LinkWithAssn.Index).Value IsNot Nothing AndAlso _
                    Boolean.Parse(CStr(dgvRow.Cells(LinkWithAssn.Index).Value)) Then linkWithAssnStr = "RW"
            dr("LinkWithAssn") = linkWithAssnStr

            ' A checked box means "Group" and an unchecked one "Name", the reverse of the mapping
            ' in UpdateFieldSettings.
            Dim linkMehodStr As String = "Name"

            If Not IsDBNull(dgvRow.Cells(LinkMethod.Index).Value) And dgvRow.Cells(LinkMethod.Index).Value IsNot Nothing AndAlso _
                    Boolean.Parse(CStr(dgvRow.Cells(LinkMethod.Index).Value)) Then linkMehodStr = "Group"

            dr("LinkMethod") = linkMehodStr

            'Парсинг периодов
            Dim onPeriodStr As String = TP_VisualColumns.OnPeriod_false
            If Not IsDBNull(dgvRow.Cells(OnPeriod.Index).Value) And dgvRow.Cells(OnPeriod.Index).Value IsNot Nothing AndAlso _
                    Boolean.Parse(CStr(dgvRow.Cells(OnPeriod.Index).Value)) Then onPeriodStr = TP_VisualColumns.OnPeriod_true

            dr("OnPeriod") = onPeriodStr

            Dim primaveraExportStr As String = My.Resources.ApplicationDependentStrings.NO
            If Not IsDBNull(dgvRow.Cells(PrimaveraExport.Index).Value) And dgvRow.Cells(PrimaveraExport.Index).Value IsNot Nothing AndAlso _
                    Boolean.Parse(CStr(dgvRow.Cells(PrimaveraExport.Index).Value)) Then primaveraExportStr = My.Resources.ApplicationDependentStrings.YES

            dr("PrimaveraExport") = primaveraExportStr

            'Сохраняем изменения в таблицу
            SaveChange(dr)

            fieldNameSelectForm.UpdateFieldNames()

        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Resources.strings.TurboPlanner)
            ' Cancelling keeps focus on the invalid row. The flag stays set, so the row is checked
            ' again when it is next left.
            e.Cancel = True
            Exit Sub
        End Try
        'Обновляем таблицу настроек после сохранения изменений
        isNeedValidate = False
        ' The grid is rebuilt from the saved table, so it shows stored values rather than what was
        ' typed.
        UpdateFieldSettings(FSTbl)

    End Sub

    Private Sub SettingsGridView_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles SettingsGridView.RowLeave
        ' Mono's grid raises no RowValidating: there the row is checked and stored once it is left. Mono
        ' also raises RowLeave on every move between cells, so the row counts as left only when the
        ' current cell is in another row.
        ' A row refused there takes the user back to it, as Windows' grid keeps the user in it; a row the grid
        ' only passes through on its new row (a pending new row or the new row itself) is not checked, nor a
        ' row left while a row is checked (the grid leaves a row twice on entering its new row) or on the way
        ' back to it.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not rowChecking Then BeginInvoke(New MethodInvoker(
            Sub()
                Dim drv As DataRowView = If(e.RowIndex < SettingsGridView.Rows.Count, TryCast(SettingsGridView.Rows(e.RowIndex).DataBoundItem, DataRowView), Nothing)
                If rowChecking OrElse SettingsGridView.CurrentCellAddress.Y = e.RowIndex OrElse drv Is Nothing OrElse drv.IsNew Then Exit Sub
                Dim ev As New DataGridViewCellCancelEventArgs(e.ColumnIndex, e.RowIndex)
                rowChecking = True
                SettingsGridView_RowValidating(sender, ev)
                If ev.Cancel Then SettingsGridView.CurrentCell = SettingsGridView(e.ColumnIndex, e.RowIndex)
                rowChecking = False
            End Sub))
    End Sub

    Private Sub SettingsGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles SettingsGridView.CellValueChanged
        ' Mono's grid leaves its new row after the first cell without adding the row to the view, and
        ' then cancels it, so a field typed or picked there was lost. There the row is added to the
        ' view once its field is set, and the blank row the grid appends for it becomes the grid's new
        ' row; the row is then checked and stored when it is left, as any other.
        ' A field that has a row, or a name that is no field of the host, is refused there, as Windows' grid refuses it when it commits the row.
        ' Mono's type cell also keeps the name it shows ("Затраты"), where Windows' keeps its value ("Cost").
        Dim drv As DataRowView = TryCast(SettingsGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)
        For Each dt As DataRow In TP_VisualColumns.DataTypeTable.Rows
            If e.ColumnIndex = DataType.Index AndAlso dt(DataType.DisplayMember).Equals(SettingsGridView(e.ColumnIndex, e.RowIndex).Value) AndAlso Not dt(DataType.ValueMember).Equals(SettingsGridView(e.ColumnIndex, e.RowIndex).Value) Then SettingsGridView(e.ColumnIndex, e.RowIndex).Value = dt(DataType.ValueMember)
        Next
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso drv IsNot Nothing AndAlso drv.IsNew AndAlso Not IsDBNull(drv("FieldName")) Then
            CallMonoGridMethod("RemoveEditingRow")
            Try
                CType(drv.Row.Table, SettingsTable).ValidateRow(drv.Row) ' a name the host has no field of: the table would drop the row as it is added, under the grid's edit
                drv.EndEdit()
                SetMonoGridField("new_row_editing", False)
                SetMonoGridField("editing_row", SettingsGridView.Rows(SettingsGridView.Rows.Count - 1))
            Catch ex As Exception
                drv("FieldName") = DBNull.Value
            End Try
        End If
        ' A row given another cell before its field (or whose field is refused) stays pending: below it the grid gets a blank new row (its
        ' own, ending the edit of a cell on its new row, takes the row for stored and ends in an error), dropped once the row is added.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso drv IsNot Nothing AndAlso drv.IsNew AndAlso IsDBNull(drv("FieldName")) AndAlso e.RowIndex = SettingsGridView.NewRowIndex Then
            SetMonoGridField("new_row_editing", False)
            SetMonoGridField("editing_row", Nothing)
            CallMonoGridMethod("PrepareEditingRow", False, False)
        End If
    End Sub

    ''' <summary>Mono's DataGridView keeps the state of its new row in private members that no public one sets.</summary>
    Private Sub SetMonoGridField(name As String, value As Object)
        GetType(DataGridView).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(SettingsGridView, value)
    End Sub

    Private Function CallMonoGridMethod(name As String, ParamArray args() As Object) As Object
        Return GetType(DataGridView).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(SettingsGridView, args)
    End Function

    ''' <summary>
    ''' Under Mono, whether a row left is to be checked: a new row with nothing in it (an edit begun and left empty, or its field
    ''' refused) is an untouched new row, as Windows' grid takes it, and the grid is told so, to drop it as such; a key that
    ''' leaves it is handed to the grid, which no longer hears it once the row's edit ended here; Ctrl+End keeps to that row (the
    ''' last), so there the grid is told the row is not edited, to move within it without dropping it, until it enters the cell.
    ''' </summary>
    Private Function RowToCheck(drv As DataRowView, Optional kd As KeyEventArgs = Nothing) As Boolean
        If drv.IsNew AndAlso drv.Row.Table.Columns.Cast(Of DataColumn)().All(Function(c) {c.DefaultValue, ""}.Contains(drv.Row(c))) Then
            isNeedValidate = False
            CallMonoGridMethod("RemoveEditingRow")
            SetMonoGridField("new_row_editing", kd Is Nothing OrElse kd.KeyCode <> Keys.End)
            If kd IsNot Nothing AndAlso kd.KeyCode <> Keys.End Then kd.Handled = CBool(CallMonoGridMethod("ProcessDataGridViewKey", kd))
        End If
        Return isNeedValidate
    End Function

    Private Sub SettingsGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles SettingsGridView.RowEnter
        ' Mono's grid, entering the row of the view's pending new row, adds another, which ends the pending
        ' one unfilled (NoNullAllowedException): there the grid is told it is editing its new row already.
        ' Having cancelled an untouched new row it puts its current cell on its new row, which adds one
        ' again (ended unfilled as the user moves on): entering it then, and only then, is taken alike.
        Dim drv As DataRowView = TryCast(SettingsGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then SetMonoGridField("new_row_editing", If(drv Is Nothing, newRowCancelled, drv.IsNew))
        If drv Is Nothing Then newRowCancelled = False
    End Sub

    Private Sub SettingsView_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles SettingsView.ListChanged
        ' Mono's grid, taking off the untouched new row it cancels, cancels it again from within (it still
        ' counts it as edited), which ended in an error ("The row has not been added..."), and a view rebound
        ' while it counted a new row as edited got no new row: before the grid hears of either, its new row
        ' no longer counts as edited there.
        If Type.GetType("Mono.Runtime") Is Nothing OrElse (e.ListChangedType <> System.ComponentModel.ListChangedType.ItemDeleted AndAlso e.ListChangedType <> System.ComponentModel.ListChangedType.Reset) Then Exit Sub
        SetMonoGridField("new_row_editing", False)
        newRowCancelled = e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted
    End Sub

    Private Sub SettingsGridView_MouseDown(sender As Object, e As EventArgs) Handles SettingsGridView.MouseDown, SettingsGridView.PreviewKeyDown
        ' Mono's grid cancels its untouched new row also on a move to another cell of it, and then enters a
        ' cell of the row it took off (an error): there a click within the current row, or a key that keeps
        ' to it, cancels nothing, and the row counts as edited again once the move is done.
        Dim m As MouseEventArgs = TryCast(e, MouseEventArgs), k As PreviewKeyDownEventArgs = TryCast(e, PreviewKeyDownEventArgs), kd As KeyEventArgs = TryCast(e, KeyEventArgs)
        ' A pending new row left by a click or a key (from ProcessCmdKey: Mono's grid moves on a key in its editing cell before any event) with no field is refused, as Windows' grid refuses it (leaving it would store it
        ' unfilled): it is taken off before the grid leaves it and given back, as it was typed, on the grid's new row.
        Dim drv As DataRowView = If(SettingsGridView.CurrentRow Is Nothing, Nothing, TryCast(SettingsGridView.CurrentRow.DataBoundItem, DataRowView))
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso drv IsNot Nothing AndAlso drv.IsNew AndAlso If(m IsNot Nothing, SettingsGridView.HitTest(m.X, m.Y).RowIndex <> SettingsGridView.CurrentCellAddress.Y, kd IsNot Nothing AndAlso (Array.IndexOf({Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.Enter}, kd.KeyCode) >= 0 OrElse kd.Control AndAlso (kd.KeyCode = Keys.Home OrElse kd.KeyCode = Keys.End) OrElse kd.KeyCode = Keys.Tab AndAlso SettingsGridView.CurrentCellAddress.X = If(kd.Shift, 0, SettingsGridView.ColumnCount - 1))) AndAlso SettingsGridView.EndEdit() AndAlso drv.IsNew AndAlso RowToCheck(drv, kd) Then
            Dim ev As New DataGridViewCellCancelEventArgs(SettingsGridView.CurrentCellAddress.X, SettingsGridView.CurrentCellAddress.Y), typed() As Object = drv.Row.ItemArray
            SettingsGridView_RowValidating(SettingsGridView, ev)
            drv.CancelEdit()
            newRowCancelled = False
            If kd IsNot Nothing Then kd.Handled = True
            BeginInvoke(New MethodInvoker(
                Sub()
                    rowChecking = True
                    SettingsGridView.CurrentCell = Nothing ' after a key the grid's current cell is still that of the row taken off
                    SettingsGridView.CurrentCell = SettingsGridView(ev.ColumnIndex, SettingsGridView.NewRowIndex)
                    For Each c As DataGridViewColumn In SettingsGridView.Columns
                        If c.DataPropertyName <> "" AndAlso Not IsDBNull(typed(SettingsView.Table.Columns(c.DataPropertyName).Ordinal)) Then SettingsGridView(c.Index, ev.RowIndex).Value = typed(SettingsView.Table.Columns(c.DataPropertyName).Ordinal)
                    Next
                    rowChecking = False
                End Sub))
        End If
        If Type.GetType("Mono.Runtime") Is Nothing OrElse kd IsNot Nothing OrElse SettingsGridView.CurrentCell Is Nothing OrElse If(m IsNot Nothing, SettingsGridView.HitTest(m.X, m.Y).RowIndex <> SettingsGridView.CurrentCellAddress.Y, k.Modifiers <> Keys.None OrElse Array.IndexOf({Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.Tab}, k.KeyCode) < 0) Then Exit Sub
        SetMonoGridField("new_row_editing", False)
        BeginInvoke(New MethodInvoker(Sub() If SettingsGridView.CurrentCell IsNot Nothing Then SettingsGridView_RowEnter(SettingsGridView, New DataGridViewCellEventArgs(0, SettingsGridView.CurrentCellAddress.Y))))
    End Sub

    Private Sub SettingsGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles SettingsGridView.DataError
        e.Cancel = False
    End Sub

    Private Sub UpdateFieldSettings(FieldSettings As SettingsTable)
        ' With no table loaded, the form shows a message and falls back to global mode.
        If FieldSettings Is Nothing Then
            'настраиваемые поля не определены
            MessageBox.Show(My.Resources.messages.VC_err_setfile, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tsbModeGlobal.PerformClick()
            Exit Sub
        End If

        ' The conversions work on a copy, because the check-box columns need Boolean values while
        ' the stored table keeps its codes.
        Dim FieldSettingsCopy As DataTable = FieldSettings.Copy()

        ' Mapping: OnPeriod_true becomes checked. "Name" becomes unchecked and anything else
        ' checked. OFF/RO become unchecked and WO/RW checked. "Да" becomes checked.
        For Each dr As DataRow In FieldSettingsCopy.Rows
            'изменяем параметр "видимость на сроках"
            If dr("OnPeriod") = TP_VisualColumns.OnPeriod_true Then dr("OnPeriod") = True Else dr("OnPeriod") = False

            'изменяем параметр "поиск колонки"
            If dr("LinkMethod") = "Name" Then dr("LinkMethod") = False Else dr("LinkMethod") = True

            'изменяем параметр "Связь с документом"

            If dr("LinkWithAssn") = "OFF" Or dr("LinkWithAssn") = "RO" Then
                dr("LinkWithAssn") = False
            ElseIf dr("LinkWithAssn") = "WO" Or dr("LinkWithAssn") = "RW" Then
                dr("LinkWithAssn") = True
            End If

            'изменяем параметр "Свойство из задачи"
            If dr("PrimaveraExport") = "Да" Then dr("PrimaveraExport") = True Else dr("PrimaveraExport") = False
        Next
        ' A row typed into the grid's new row starts unlinked, so it passes the row filter once it is
        ' added to the view (under Mono, CellValueChanged).
        FieldSettingsCopy.Columns("LinkWithAssn").DefaultValue = False

        'Обновляем содержимое таблицы Visual Columns
        isNeedValidate = False
        ' The flag is cleared before rebinding, so row validation during the rebind does not save
        ' again.
        ' Mono's grid keeps the view's pending new row when a row is stored after the user has moved onto
        ' the new row: there the new row is cancelled before the view takes the stored table.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then SettingsGridView.CancelEdit()
        Me.SettingsView.BeginInit()
        SettingsView.Table = FieldSettingsCopy
        Me.SettingsView.EndInit()

        applyRowFilter()
    End Sub

    Private Sub SettingsGridView_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles SettingsGridView.CellBeginEdit
        isNeedValidate = True
    End Sub

    Private Sub tsbCreate_Click(sender As System.Object, e As System.EventArgs) Handles tsbCreate.Click
        Dim fileName As String = PPInterop.application.ActiveProject.Name
        If Not SM.IsSettingsInWeb Then
            Dim dialog As New SaveFileDialog
            dialog.Filter = My.Resources.strings.FileXml
            dialog.InitialDirectory = SM.LocalFieldSettingsPath
            fileName = Path.ChangeExtension(fileName, "Xml")
            dialog.FileName = fileName
            ' Cancelling does not stop creation. The file is still written under the project name
            ' with an Xml extension.
            If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then fileName = IO.Path.GetFileName(dialog.FileName)
        End If

        SM.LocalFieldSettings = SM.GlobalFieldSettings
        ' A new project file starts as a copy of the global settings.
        SM.LocalFieldSettings.SaveToXml(SM.LocalFieldSettingsPath & Path.DirectorySeparatorChar & fileName, "VisualColumns")

        tsbProjSettingsFile.Text = fileName

        SM.ActiveProjectFieldSettings = fileName
        tsbModeLocal.Checked = True
        tsbModeGlobal.Checked = False
        SM.InitCFSettings(False, True, Nothing, False)
        UpdateFieldSettings(SM.LocalFieldSettings)

        MsgBox(My.Resources.messages.VC_createdfile)
    End Sub

    Private Sub tsbBind_Click(sender As System.Object, e As System.EventArgs) Handles tsbBind.Click
        Dim fileName As String
        Dim dialog As New OpenFileDialog
        dialog.InitialDirectory = SM.LocalFieldSettingsPath
        dialog.Filter = My.Resources.strings.FileXml
        If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            fileName = IO.Path.GetFileName(dialog.FileName)
            tsbProjSettingsFile.Text = fileName
            SM.ActiveProjectFieldSettings = fileName
            tsbModeLocal.Checked = True
            tsbModeGlobal.Checked = False
            SM.InitCFSettings(False, True, Nothing, True)
            UpdateFieldSettings(SM.LocalFieldSettings)
        End If
    End Sub

    Private Sub tsbUnbind_Click(sender As System.Object, e As System.EventArgs) Handles tsbUnbind.Click
        Dim fileName As String = ""
        ' Unbinding only acts when a file is bound. It clears the binding and returns to global
        ' mode.
        If SM.ActiveProjectFieldSettings <> fileName Then
            SM.ActiveProjectFieldSettings = fileName
            SM.InitCFSettings(False, True, Nothing, False)
            tsbProjSettingsFile.Text = fileName
            tsbModeLocal.Checked = False
            tsbModeGlobal.Checked = True
            UpdateFieldSettings(SM.GlobalFieldSettings)
        End If
    End Sub

    Private Sub tsbModeLocal_Click(sender As System.Object, e As System.EventArgs) Handles tsbModeLocal.Click
        tsbModeLocal.Checked = True
        tsbModeGlobal.Checked = False
        UpdateFieldSettings(SM.LocalFieldSettings)
    End Sub

    Private Sub tsbModeGlobal_Click(sender As System.Object, e As System.EventArgs) Handles tsbModeGlobal.Click
        tsbModeLocal.Checked = False
        tsbModeGlobal.Checked = True
        UpdateFieldSettings(SM.GlobalFieldSettings)
    End Sub

    Private Sub SettingsGridView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles SettingsGridView.KeyDown
        'Removing settings by Delete key
        Dim FSTbl As SettingsTable = FS 'сохраняемая таблица
        Dim path As String = FSPath
        Dim wConfName As String = WSConfName

        ' Deleting keeps the row and its key: Mode becomes "OFF", ReservedBy "--" and every other
        ' column empty. The entry then drops out of the row filter. A row with no field name is
        ' ignored.
        If e.KeyCode = Keys.Delete AndAlso SettingsGridView.CurrentRow IsNot Nothing Then
            Dim deletedKey As String = ""
            If SettingsGridView.CurrentRow.Cells(FieldName.Index).Value IsNot DBNull.Value Then
                deletedKey = CStr(SettingsGridView.CurrentRow.Cells(FieldName.Index).Value)
            End If

            If deletedKey = "" Then Exit Sub

            Dim dispName As String = ""
            If SettingsGridView.CurrentRow.Cells(FieldAlias.Index).Value Is DBNull.Value Then
                dispName = deletedKey
            Else
                dispName = CStr(SettingsGridView.CurrentRow.Cells(FieldAlias.Index).Value)
            End If

            If MessageBox.Show(String.Format(My.Resources.messages.Delete_field, dispName),
                My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Try
                    Dim rowFind As DataRow = FSTbl.Rows.Find(deletedKey)

                    If rowFind IsNot Nothing Then
                        rowFind.BeginEdit()
                        For Icol As Integer = 0 To FSTbl.Columns.Count - 1
                            Dim colName As String = FSTbl.Columns(Icol).ColumnName
                            If colName <> FieldName.Name Then
                                If colName = "Mode" Then
                                    rowFind(Icol) = "OFF"
                                ElseIf colName = ReservedBy.Name Then
                                    rowFind(Icol) = "--"
                                Else
                                    rowFind(Icol) = String.Empty
                                End If
                            End If
                        Next
                        FSTbl.ValidateRow(rowFind)
                        rowFind.EndEdit()
                    Else
                        ' A key missing from the table is reported through the same Catch as a
                        ' failed save.
                        Throw New Exception(String.Format("Файл настроек пользовательских полей не содержит поле {0}{1}{0}",
                                                          Chr(34), dispName))
                    End If

                    If Not FSTbl.SaveToXml(path, wConfName) Then Throw New Exception(String.Format(My.Resources.messages.VC_err_readfile, vbNewLine, path)) 'сохраняем в Web или в соотв. файл

                    FSTbl.AcceptChanges()
                    SM.InitCFSettings(False, False, Nothing, False)
                    UpdateFieldSettings(FSTbl)
                    fieldNameSelectForm.UpdateFieldNames()
                Catch ex As Exception
                    FSTbl.RejectChanges()
                    MessageBox.Show(ex.Message, My.Resources.strings.TurboPlanner)
                End Try
            End If

        End If
    End Sub


    Private Sub SettingsGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SettingsGridView.CellClick
        If fieldNameSelectForm Is Nothing Then Exit Sub
        ' Header clicks (RowIndex -1) do not open the picker.
        If e.RowIndex >= 0 And e.ColumnIndex = selectFieldButton.Index Then fieldNameSelectForm.Show()
    End Sub

    Private Sub fieldNameSelectForm_VisibleChanged(sender As Object, e As EventArgs) Handles fieldNameSelectForm.VisibleChanged
        If fieldNameSelectForm.Visible = False Then
            If fieldNameSelectForm.DialogResult = Windows.Forms.DialogResult.OK Then
                Try
                    SettingsGridView.CurrentRow.Cells(FieldName.Index).Value = fieldNameSelectForm.selectedField
                Catch ex As ConstraintException
                    ' Mono's grid hands on the refusal of a field that has a row, which Windows' grid
                    ' gives to DataError: the row keeps its field.
                    CType(SettingsGridView.CurrentRow.DataBoundItem, DataRowView).CancelEdit()
                End Try
            End If
        End If
    End Sub
End Class
