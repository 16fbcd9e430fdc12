' A Windows Forms control edits the metadata of one table: its names, type, parent-child flag and
' outline code. It also edits the field list shown in dgvTableFieldList, including which field is
' the key, the resource or the responsible field, and which fields look up other fields. The host
' calls Init with a loaded table, or with nothing for a new one; the buttons then change
' _tableFieldList, _table, the role names and the reference map, and saving passes all of it to
' XlsMetadataTable.Save. Fields stored in the loaded table are tracked by Id on _table, while new
' fields (which get negative Ids) and fields of other tables are tracked by name. The host must
' assign the four delegate fields before the save, cancel and time-scale buttons are used, since
' they are invoked without a null check.
Imports ALRITRA.Common

Public Class TableEditorControl
    Public Delegate Sub DelegateUpdateTableList()
    Public Delegate Sub DelegateSetTableNewName(newTableName As String)
    Public Delegate Sub DelegateRevertTable()
    ''' <summary>
    ''' Delegate для вызова добовления повременной таблицы
    ''' </summary>
    Public Delegate Sub DelegateAddTableTS(table As XlsMetadataTable)

    ''' <summary>
    ''' Rows bound to the grid; Init replaces this instance when it loads a saved table, so handlers
    ''' read the field each time rather than keeping their own reference.
    ''' </summary>
    Private _tableFieldList As New ComponentModel.BindingList(Of XlsMetadataFields)
    Private _table As New XlsMetadataTable
    ''' <summary>
    ''' Name of the key field when it cannot be stored as an Id on _table, that is for a new table
    ''' or a field of another table; empty or Nothing while _table.KeyFieldId holds the key. The
    ''' resource and responsible names below follow the same rule.
    ''' </summary>
    Private _fieldKeyName As String
    Private _fieldResName As String
    Private _fieldResponsName As String
    ''' <summary>
    ''' Maps a field Id to the Id of its lookup value field, filled by the reference editor only for
    ''' links that Save must resolve by field name; bDel drops entries that touch a removed field.
    ''' </summary>
    Private _fieldRefList As New Dictionary(Of Integer, Integer)
    Private _tableTypeList As New ComponentModel.BindingList(Of XlsTableType)
    ''' <summary>
    ''' Id of the table as of the end of the last Init; the type and parent-child handlers compare
    ''' it with _table.Id so they skip field changes while Init is switching to a table with a
    ''' different Id.
    ''' </summary>
    Private _tableId As Integer
    ''' <summary>
    ''' True for a table passed to Init and after a successful save; the time-scale button asks for
    ''' confirmation while it is False.
    ''' </summary>
    Private _isSave As Boolean

    ''' <summary>
    ''' Callbacks set by the host and called directly, so each must be assigned before its button is
    ''' used: UpdateTableList and SetTableNewName after saving, RevertTable on cancel, AddTableTS
    ''' for the time-scale button.
    ''' </summary>
    Public UpdateTableList As DelegateUpdateTableList
    Public SetTableNewName As DelegateSetTableNewName
    Public RevertTable As DelegateRevertTable
    Public AddTableTS As DelegateAddTableTS

    Public Sub New()
        InitializeComponent()

        ' The type column is a combo box column fed by FieldType; AutoGenerateColumns is off so
        ' only the designer columns appear when a list is bound.
        colTFType.DataSource = FieldType.GetList
        colTFType.ValueMember = FieldType.GetValueStr
        colTFType.DisplayMember = FieldType.GetDisplayStr
        dgvTableFieldList.AutoGenerateColumns = False

        tt.SetToolTip(bAdd, "Добавить новое поле")
        tt.SetToolTip(bDel, "Удалить поле из таблицы")
        tt.SetToolTip(bSetKey, "Установить поле как ключевое")
        tt.SetToolTip(bSetResourceField, "Установить поле как ресурс")
        tt.SetToolTip(bSetResponsibleField, "Установить поле как ответственный")
        tt.SetToolTip(bSetReference, "Настроить справочник")

        ' ValueMember and DisplayMember are set before DataSource so the combo binds to Id and
        ' Name at once; SelectedValue is then the integer type Id compared elsewhere (1 simple, 2
        ' time-scale).
        _tableTypeList = XlsTableType.GetList
        cbTableType.ValueMember = "Id"
        cbTableType.DisplayMember = "Name"
        cbTableType.DataSource = _tableTypeList
    End Sub

    ''' <summary>
    ''' Loads a table into the editor, or starts a new one when table is Nothing. Setting
    ''' cbTableType.SelectedValue and cbParentChild.Checked fires their change handlers, which only
    ''' touch fields when _tableId, updated at the end, equals the new _table.Id. A table passed
    ''' with Id 0 is shown as a new table but marked saved.
    ''' </summary>
    Public Sub Init(Optional table As XlsMetadataTable = Nothing)
        If table IsNot Nothing Then
            _table = table
            cbTableType.SelectedValue = table.TypeId
            _isSave = True
        Else
            _table = New XlsMetadataTable
            _isSave = False
            cbTableType.SelectedValue = 1 'По умолчанию таблица должна быть типом "Простая"
        End If

        cbTableType.Enabled = True
        ' Reference pairs collected for the previous table are discarded.
        _fieldRefList.Clear()
        If _table.Id = 0 Then
            cbParentChild.Checked = False
            tslControlCaption.Text = My.Resources.Strings.TableEditorControl_TableCreate

            _tableFieldList.Clear()
            dgvTableFieldList.DataSource = _tableFieldList

            tbAliasTable.Text = My.Resources.Resources.TableEditorControl_NewTableRu
            tbViewName.Text = My.Resources.Strings.TableEditorControl_Init_NewTableEn
            tbAliasTable.Enabled = True
            tbViewName.Enabled = True
            _fieldKeyName = ""
        Else
            tslControlCaption.Text = My.Resources.Strings.TableEditorControl_TableEdit

            _tableFieldList = XlsMetadataFields.GetListByTableId(_table.Id)
            dgvTableFieldList.DataSource = _tableFieldList
            tbAliasTable.Text = _table.AliasTable
            tbViewName.Text = _table.ViewName
            tbAliasTable.Enabled = False
            tbViewName.Enabled = False

            ' Single requires exactly one loaded field whose Id equals KeyFieldId, so a saved
            ' table must have its key among its fields or Init throws.
            Dim keyField As XlsMetadataFields = _tableFieldList.Single(Function(q) q.Id = _table.KeyFieldId)
            _fieldKeyName = keyField.Field
            ' Each row gets at most one role icon, checked in the order key, resource,
            ' responsible, then any lookup reference (RefTableId above zero).
            For Each row As DataGridViewRow In dgvTableFieldList.Rows
                If row.Cells(colTableFieldId.Name).Value = _table.KeyFieldId Then
                    row.Cells(colIcon.Name).Value = My.Resources.Images.KeyField
                    row.Cells(colIsKeyField.Name).Value = True
                ElseIf row.Cells(colTableFieldId.Name).Value = _table.ResFieldId Then
                    row.Cells(colIcon.Name).Value = My.Resources.Images.Resource
                    row.Cells(colIsResField.Name).Value = True
                ElseIf row.Cells(colTableFieldId.Name).Value = _table.ResponsFieldId Then
                    row.Cells(colIcon.Name).Value = My.Resources.Images.Responsible
                    row.Cells(colIsResponsField.Name).Value = True
                ElseIf row.Cells(colRefTableId.Name).Value > 0 Then
                    row.Cells(colIcon.Name).Value = My.Resources.Images.Reference
                End If
            Next

            cbParentChild.Checked = _table.IsParentChild
            If Not String.IsNullOrEmpty(_table.OutlineCode) Then tbOutlineCode.Text = _table.OutlineCode

            If _table.IsSysTable Then cbTableType.Enabled = False
        End If

        _tableId = _table.Id
    End Sub

    ''' <summary>
    ''' Validates the form, copies it into a table object and saves it with the fields and
    ''' name-based references. An existing table is edited in place on _table; a new table uses a
    ''' fresh object, so its key, resource and responsible fields reach Save only through the name
    ''' arguments.
    ''' </summary>
    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        Try
            ' Commits a pending cell edit so the typed value is in the bound list before it is
            ' read.
            dgvTableFieldList.EndEdit()

            Dim sError As String = ""
            ' Errors accumulate one per line so the user sees all of them in one message box; the
            ' key check passes if either a key name or a stored key Id exists.
            If String.IsNullOrEmpty(tbAliasTable.Text) Then sError &= String.Format("{0}{1}", String.Format(My.Resources.Warning.FieldEmpty, "'Название'"), vbNewLine)
            If String.IsNullOrEmpty(tbViewName.Text) Then sError &= String.Format("{0}{1}", String.Format(My.Resources.Warning.FieldEmpty, "'Системное имя'"), vbNewLine)
            If String.IsNullOrEmpty(_fieldKeyName) And _table.KeyFieldId = 0 Then sError &= String.Format("{0}{1}", My.Resources.Warning.TableKeyNotSet, vbNewLine)

            If Not String.IsNullOrEmpty(sError) Then
                MessageBox.Show(sError, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim table As New XlsMetadataTable
            If _table.Id <> 0 Then table = _table
            table.AliasTable = tbAliasTable.Text
            table.ViewName = tbViewName.Text
            ' The companion table name is derived from the system name, e.g. "Orders" becomes
            ' "Orders_Prop".
            table.RefreshTable = tbViewName.Text & "_Prop"
            table.IsParentChild = cbParentChild.Checked
            table.OutlineCode = tbOutlineCode.Text
            table.TypeId = CInt(cbTableType.SelectedValue)
            Dim refList As New List(Of FieldReference)
            ' Turns Id pairs into field-name pairs, since new fields only have temporary negative
            ' Ids; Single throws if either field is no longer in the list.
            For Each fieldreference As KeyValuePair(Of Integer, Integer) In _fieldRefList
                Dim keyFieldName = _tableFieldList.Single(Function(q) q.Id = fieldreference.Key).Field
                Dim refFieldname = _tableFieldList.Single(Function(q) q.Id = fieldreference.Value).Field
                refList.Add(New FieldReference(keyFieldName, refFieldname))
            Next
            If table.Save(_tableFieldList, refList, _fieldKeyName, _fieldResName, _fieldResponsName) Then
                _isSave = True
                ' SetTableNewName is called only when the saved object's Id is still 0 after Save,
                ' while UpdateTableList follows every successful save.
                If table.Id = 0 Then SetTableNewName(table.ViewName)
                UpdateTableList()
            End If

        Catch ex As Exception
            ' Any exception, whether from name resolution or from Save, is shown to the user
            ' rather than propagated.
            ErrorMessage.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the current row's field from the list, along with every reference pair where that
    ''' field is either the source or the lookup value, so Save never tries to resolve a missing
    ''' field.
    ''' </summary>
    Private Sub bDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDel.Click
        If dgvTableFieldList.CurrentRow IsNot Nothing Then
            Dim tfId As Integer = dgvTableFieldList.CurrentRow.Cells(colTableFieldId.Name).Value
            Dim xlsMetadataFieldse = _tableFieldList.Single(Function(q) q.Id = tfId)
            _tableFieldList.Remove(xlsMetadataFieldse)
            For Each kv As KeyValuePair(Of Integer, Integer) In _fieldRefList.Where(Function(q) q.Key = tfId OrElse q.Value = tfId).ToList()
                _fieldRefList.Remove(kv.Key)
            Next
            dgvTableFieldList.DataSource = _tableFieldList
        End If

    End Sub

    Private Sub bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdd.Click
        ' New fields get Ids below every existing Id and never above zero. With Ids 5 and 7, the
        ' minimum 5 is clamped to 0 and the new Id is -1; with -1 present, the next is -2. This
        ' keeps Single lookups by Id unique until the field is saved.
        Dim maxId As Integer = If(_tableFieldList.Count = 0, 0, _tableFieldList.Min(Function(q1) q1.Id))
        maxId = IIf(maxId > 0, 0, maxId)

        ' Finds the first unused suffix: if NewField1 and NewField2 exist, n ends at 3.
        Dim nFlag As Boolean = True
        Dim n = 1
        While nFlag
            If _tableFieldList.Any(Function(q) q.Field = "NewField" & n) Then
                n += 1
            Else
                nFlag = False
            End If
        End While

        Dim xlsMetadataFieldse As New XlsMetadataFields
        With xlsMetadataFieldse
            .Id = maxId - 1
            .AliasField = "Новое поле" & n
            .Field = "NewField" & n
            ' New fields default to an editable NVARCHAR(max) column; the user changes name and
            ' type in the grid.
            .Type = "NVARCHAR(max)"
            .Ro = False
        End With

        _tableFieldList.Add(xlsMetadataFieldse)
        dgvTableFieldList.DataSource = _tableFieldList
    End Sub


    Private Sub bSetKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSetKey.Click
        SetKey()
    End Sub


    ''' <summary>
    ''' Re-enables all field buttons, then disables them and makes the grid read-only for fields the
    ''' table type owns: Code in parent-child or time-scale tables, and Name and Path in time-scale
    ''' tables. Either the current checkbox and combo or the stored table flags count, and type 2
    ''' always blocks the resource and responsible roles.
    ''' </summary>
    Private Sub dgvTableFieldList_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTableFieldList.SelectionChanged
        EnabledGridButton(True)
        If dgvTableFieldList.CurrentRow Is Nothing Then Exit Sub

        Dim field As String = dgvTableFieldList.CurrentRow.Cells(colTFField.Name).Value
        Dim isParentChild As Boolean = cbParentChild.Checked Or _table.IsParentChild
        Dim isTimeScale As Boolean = cbTableType.SelectedValue = 2 Or _table.TypeId = 2
        If (isParentChild Or isTimeScale) And (field = "Code") Then EnabledGridButton(False)
        If isTimeScale And (field = "Name" Or field = "Path") Then EnabledGridButton(False)
        If isTimeScale Then
            bSetResourceField.Enabled = False
            bSetResponsibleField.Enabled = False
        End If

    End Sub

    Private Sub EnabledGridButton(ByVal enable As Boolean)
        bSetKey.Enabled = enable
        bSetResourceField.Enabled = enable
        bSetResponsibleField.Enabled = enable
        bDel.Enabled = enable
        bSetReference.Enabled = enable
        dgvTableFieldList.ReadOnly = Not enable
    End Sub


    ''' <summary>
    ''' Opens ReferenceEditor for the current field, passing all other fields as candidates and the
    ''' field's resource flag. It then copies the chosen table, field and optional lookup pair onto
    ''' the field; the lookup Ids are 0 when the lookup checkbox is unchecked.
    ''' </summary>
    Private Sub bAddReference_Click(sender As Object, e As EventArgs) Handles bSetReference.Click
        Dim row As DataGridViewRow = dgvTableFieldList.CurrentRow
        If row IsNot Nothing Then
            Dim curFieldName As String = row.Cells(colTFField.Name).Value
            Dim curField As New XlsMetadataFields
            Dim list As New ComponentModel.BindingList(Of XlsMetadataFields)
            For Each tf As XlsMetadataFields In _tableFieldList
                If tf.Field <> curFieldName Then
                    list.Add(tf)
                Else
                    curField = tf
                End If
            Next

            Using refEditor As New ReferenceEditor(_table.Id, list, curField, row.Cells(colIsResField.Name).Value)
            If refEditor.ShowDialog = DialogResult.OK Then
                Dim tableFieldRef = _tableFieldList.Single(Function(q) q.Field = curFieldName)
                tableFieldRef.RefTableId = refEditor.cbTable.SelectedValue
                tableFieldRef.RefFieldId = refEditor.cbField.SelectedValue
                tableFieldRef.RefLookupFieldId = IIf(refEditor.cb.Checked, refEditor.cbLookupRef.SelectedValue, 0)
                tableFieldRef.LookupValueFieldId = IIf(refEditor.cb.Checked, refEditor.cbLookupValue.SelectedValue, 0)

                If refEditor.cb.Checked Then
                    ' The lookup value field must be in this list. The pair is kept for name
                    ' resolution when that field is not a stored field of this table or the table
                    ' is new; Not binds tighter than Or here.
                    Dim refTableField = _tableFieldList.Single(Function(q) q.Id = tableFieldRef.LookupValueFieldId)
                    If Not refTableField.TableId = _table.Id Or _table.Id = 0 Then _fieldRefList(tableFieldRef.Id) = refTableField.Id
                End If

                row.Cells(colIcon.Name).Value = My.Resources.Images.Reference
            End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Adds or removes the standard Code field as parent-child is toggled, unless Init is still
    ''' switching tables.
    ''' </summary>
    Private Sub cbParentChild_CheckedChanged(sender As Object, e As EventArgs) Handles cbParentChild.CheckedChanged
        If _tableId = _table.Id Then CheckField(cbParentChild.Checked, "Code")
    End Sub

    ''' <summary>
    ''' Checks only the field-name column: AdminMisc.CheckTableSysField returns a message for a
    ''' rejected name, and cancelling keeps the user on the row. For an unsaved key the key name is
    ''' refreshed, so renaming the key field keeps _fieldKeyName in step.
    ''' </summary>
    Private Sub dgvTableFieldList_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgvTableFieldList.RowValidating
        If e.ColumnIndex <> colTFField.Index Then
            e.Cancel = False
            Exit Sub
        End If

        Dim message As String = AdminMisc.CheckTableSysField(dgvTableFieldList.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, cbParentChild.Checked, False)
        If Not String.IsNullOrEmpty(message) Then
            MessageBox.Show(message, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
            Exit Sub
        End If

        If dgvTableFieldList.Rows(e.RowIndex).Cells(colIsKeyField.Name).Value And _table.KeyFieldId = 0 Then
            _fieldKeyName = dgvTableFieldList.Rows(e.RowIndex).Cells(colTFField.Name).Value
        End If

        e.Cancel = False
    End Sub

    Private Sub bSetResourceField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSetResourceField.Click
        SetResourceField()
    End Sub

    Private Sub tsbRevert_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        RevertTable()
    End Sub

    ''' <summary>
    ''' Type 2 clears parent-child, which may remove Code through its own handler, and disables the
    ''' time-scale and role buttons; type 1 re-enables them. The standard Code, Name and Path fields
    ''' are then added for type 2 or removed otherwise, the added Code replacing any Code still
    ''' present.
    ''' </summary>
    Private Sub cbTableType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTableType.SelectedIndexChanged
        Select Case cbTableType.SelectedValue
            Case 1 'простая таблица
                cbParentChild.Enabled = True
                tsbTimeScale.Enabled = True
                bSetResourceField.Enabled = True
                bSetResponsibleField.Enabled = True
            Case 2 'повременная таблица
                cbParentChild.Checked = False
                cbParentChild.Enabled = False
                tsbTimeScale.Enabled = False
                bSetResourceField.Enabled = False
                bSetResponsibleField.Enabled = False
        End Select

        If _tableId = _table.Id Then
            Dim isAdd As Boolean = cbTableType.SelectedValue = 2
            CheckField(isAdd, "Code")
            CheckField(isAdd, "Name")
            CheckField(isAdd, "Path")
        End If
    End Sub

    ''' <summary>
    ''' Adds or removes one standard field. Adding deletes every field with that name and appends
    ''' the standard definition; if none existed and the field is Code, the new last row is selected
    ''' and made the key. Removing deletes only the first match and, for Code, clears both the
    ''' stored key Id and the key name.
    ''' </summary>
    Private Sub CheckField(isAdd As Boolean, fieldName As String)
        ' Starts at 1 so only the add branch with no prior match can reach SetKey below.
        Dim metaFieldCount = 1
        If isAdd Then
            metaFieldCount = _tableFieldList.Where(Function(q) q.Field = fieldName).Count
            If metaFieldCount > 0 Then
                Dim metaList = _tableFieldList.Where(Function(q) q.Field = fieldName).ToList()
                For i = 0 To metaList.Count - 1
                    _tableFieldList.Remove(metaList.ElementAtOrDefault(i))
                Next
            End If

            Select Case fieldName
                Case "Code"
                    _tableFieldList.Add(XlsMetadataFields.GetFieldCode)
                Case "Name"
                    _tableFieldList.Add(XlsMetadataFields.GetFieldName)
                Case "Path"
                    _tableFieldList.Add(XlsMetadataFields.GetFieldPath)
            End Select
        Else
            Dim metaList As IEnumerable(Of XlsMetadataFields) = _tableFieldList.Where(Function(q) q.Field = fieldName)
            If metaList.Count > 0 Then
                _tableFieldList.Remove(metaList.ElementAtOrDefault(0))
                If fieldName = "Code" Then
                    _table.KeyFieldId = 0
                    _fieldKeyName = ""
                End If
            End If
        End If

        dgvTableFieldList.DataSource = _tableFieldList
        If isAdd And (metaFieldCount = 0) And fieldName = "Code" Then
            dgvTableFieldList.CurrentCell = dgvTableFieldList.Item(colTFAliasField.Name, dgvTableFieldList.Rows.Count - 1)
            SetKey()
        End If
    End Sub

    ''' <summary>
    ''' Makes the current row the key, refusing a row that already holds the resource, a reference
    ''' or the responsible role. A field stored in this saved table becomes _table.KeyFieldId with
    ''' the name cleared; otherwise its name is kept. E.g. in table 10, field 42 with TableId 10
    ''' sets KeyFieldId to 42, while a new field with Id -1 and another TableId is kept by name.
    ''' </summary>
    Private Sub SetKey()
        If dgvTableFieldList.CurrentRow IsNot Nothing Then
            If dgvTableFieldList.CurrentRow.Cells(colIsResField.Name).Value Then
                MessageBox.Show(My.Resources.Warning.TableEditor_SetKeyInRes, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If dgvTableFieldList.CurrentRow.Cells(colRefTableId.Name).Value > 0 Then
                MessageBox.Show(My.Resources.Warning.TableEditor_SetKeyInRef, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If dgvTableFieldList.CurrentRow.Cells(colIsResponsField.Name).Value Then
                MessageBox.Show(My.Resources.Warning.TableEditor_SetKeyInRespons, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim id As Integer = dgvTableFieldList.CurrentRow.Cells(colTableFieldId.Name).Value
            Dim tabId As Integer = dgvTableFieldList.CurrentRow.Cells(colTFTableId.Name).Value
            ' Nothing is recorded when the row is already the stored key; the icons are still
            ' redrawn.
            If Not (_table.KeyFieldId = id And id <> 0) Then
                If Not _table.Id = tabId Or _table.Id = 0 Then
                    _fieldKeyName = dgvTableFieldList.CurrentRow.Cells(colTFField.Name).Value
                Else
                    _table.KeyFieldId = id
                    _fieldKeyName = Nothing
                End If
            End If

            ' Only one row may carry the key flag, so every existing flag and its icon are cleared
            ' first.
            For Each r As DataGridViewRow In dgvTableFieldList.Rows
                If r.Cells(colIsKeyField.Name).Value Then
                    r.Cells(colIsKeyField.Name).Value = False
                    r.Cells(colIcon.Name).Value = My.Resources.Images.CleanBackground
                End If
            Next

            dgvTableFieldList.CurrentRow.Cells(colIcon.Name).Value = My.Resources.Images.KeyField
            dgvTableFieldList.CurrentRow.Cells(colIsKeyField.Name).Value = True
        End If
    End Sub

    Private Sub IsSetResponsibleField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSetResponsibleField.Click
        SetResourceField(True)
    End Sub

    ''' <summary>
    ''' Assigns the resource role, or the responsible role when isRespons is True, to the current
    ''' row, using the same Id-or-name rule as SetKey. A key row, a row with a reference or a row
    ''' holding the other role is refused with a warning.
    ''' </summary>
    Private Sub SetResourceField(Optional isRespons As Boolean = False)
        If dgvTableFieldList.CurrentRow IsNot Nothing Then
            If dgvTableFieldList.CurrentRow.Cells(colIsKeyField.Name).Value Then
                If isRespons Then
                    MessageBox.Show(My.Resources.Warning.TableEditor_SetResponsInKey, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show(My.Resources.Warning.TableEditor_SetResInKey, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                Exit Sub
            End If

            If dgvTableFieldList.CurrentRow.Cells(colRefTableId.Name).Value > 0 Then
                If isRespons Then
                    MessageBox.Show(My.Resources.Warning.TableEditor_SetResponsInRef, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show(My.Resources.Warning.TableEditor_SetResInRef, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                Exit Sub
            End If

            If isRespons Then
                If dgvTableFieldList.CurrentRow.Cells(colIsResField.Name).Value Then
                    MessageBox.Show(My.Resources.Warning.TableEditor_SetResponsInRes, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Else
                If dgvTableFieldList.CurrentRow.Cells(colIsResponsField.Name).Value Then
                    MessageBox.Show(My.Resources.Warning.TableEditor_SetResInRespons, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            End If

            Dim refTabId = 0
            Dim refId = 0
            Dim id As Integer = dgvTableFieldList.CurrentRow.Cells(colTableFieldId.Name).Value
            Dim tabId As Integer = dgvTableFieldList.CurrentRow.Cells(colTFTableId.Name).Value
            Dim resFieldId As Integer = IIf(isRespons, _table.ResponsFieldId, _table.ResFieldId)
            Dim isResFieldName As String = IIf(isRespons, colIsResponsField.Name, colIsResField.Name)
            If Not (resFieldId = id And id <> 0) Then
                If Not _table.Id = tabId Or _table.Id = 0 Then
                    If isRespons Then
                        _fieldResponsName = dgvTableFieldList.CurrentRow.Cells(colTFField.Name).Value
                    Else
                        _fieldResName = dgvTableFieldList.CurrentRow.Cells(colTFField.Name).Value
                    End If
                Else
                    If isRespons Then
                        _table.ResponsFieldId = id
                        _fieldResponsName = Nothing
                    Else
                        _table.ResFieldId = id
                        _fieldResName = Nothing
                    End If
                End If
            End If

            ' The previous holder loses the role and its reference Ids, which move to the current
            ' row. If either Id is 0, XlsMetadataFields.GetResourceField supplies both; if it
            ' returns Nothing, the values found here stay.
            For Each r As DataGridViewRow In dgvTableFieldList.Rows
                If r.Cells(isResFieldName).Value Then
                    r.Cells(colIcon.Name).Value = My.Resources.Images.CleanBackground
                    r.Cells(isResFieldName).Value = False
                    refId = r.Cells(colRefFieldId.Name).Value
                    r.Cells(colRefFieldId.Name).Value = 0
                    refTabId = r.Cells(colRefTableId.Name).Value
                    r.Cells(colRefTableId.Name).Value = 0
                End If
            Next
            If refTabId = 0 Or refId = 0 Then
                Dim xlsMetadataFieldse As XlsMetadataFields = XlsMetadataFields.GetResourceField
                If xlsMetadataFieldse IsNot Nothing Then
                    refId = xlsMetadataFieldse.Id
                    refTabId = xlsMetadataFieldse.TableId
                End If
            End If

            dgvTableFieldList.CurrentRow.Cells(colRefFieldId.Name).Value = refId
            dgvTableFieldList.CurrentRow.Cells(colRefTableId.Name).Value = refTabId

            dgvTableFieldList.CurrentRow.Cells(colIcon.Name).Value = IIf(isRespons, My.Resources.Images.Responsible, My.Resources.Images.Resource)
            dgvTableFieldList.CurrentRow.Cells(isResFieldName).Value = True
        End If
    End Sub

    ''' <summary>
    ''' Hands _table to the host's time-scale handler. For an unsaved table the user is asked first
    ''' and only an answer of No stops it; OrElse skips the question when the table is saved.
    ''' </summary>
    Private Sub tsbTimeScale_Click(sender As Object, e As EventArgs) Handles tsbTimeScale.Click
        If _isSave OrElse MessageBox.Show(My.Resources.Warning.TableEditor_SaveTable, My.Resources.Strings.ProjectName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.No Then
            AddTableTS(_table)
        End If
    End Sub
End Class
