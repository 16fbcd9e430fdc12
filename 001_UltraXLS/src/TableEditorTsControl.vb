' Builds a time-scale table from a parent table and lets the user edit its field list before
' saving. Init must run first: it records the parent's view name, pre-fills the names with a
' "_TimeScale" suffix and seeds the grid with the parent's key field. The add, delete and
' reference buttons then change the shared _tableFieldList, and the reference button also records
' lookups in _fieldRefList. Save checks the inputs, turns those lookups into name pairs, saves the
' table, links it to the parent and calls the ClearPanel2 delegate.
Option Explicit On

Imports System.ComponentModel

Public Class TableEditorTsControl

    Private _tableFieldList As New BindingList(Of XlsMetadataFields)
    Private _table As New XlsMetadataTable
    Private _fieldKeyName As String
    ''' <summary>
    ''' Maps a field Id to the Id of the lookup value field chosen for it in the reference dialog.
    ''' Both Ids must stay in _tableFieldList, because save looks up each one by Id.
    ''' </summary>
    Private _fieldRefList As New Dictionary(Of Integer, Integer)
    'TimeScaleParent
    Private _timeScaleParent As String

    ''' <summary>
    ''' The host must assign this before a save can succeed, because it is invoked right after the
    ''' parent link is written.
    ''' </summary>
    Public ClearPanel2 As DelegateClearPanel2

    Public Delegate Sub DelegateClearPanel2()

    Public Sub New()

        InitializeComponent()

        colTFType.DataSource = FieldType.GetList
        colTFType.ValueMember = FieldType.GetValueStr
        colTFType.DisplayMember = FieldType.GetDisplayStr

        dgvTableFieldList.AutoGenerateColumns = False

        tt.SetToolTip(bAdd, "Добавить новое поле")
        tt.SetToolTip(bDel, "Удалить поле из таблицы")
        tt.SetToolTip(bSetReference, "Настроить справочник")

    End Sub

    Public Sub Init(ByVal table As XlsMetadataTable)

        'Подставляем таблицу "Родитель" 
        _timeScaleParent = table.ViewName
        tbAliasTable.Text = String.Format("{0}_TimeScale", table.AliasTable)
        tbViewName.Text = String.Format("{0}_TimeScale", table.ViewName)

        'Задаём значение KeyField для TimeScale
        Dim TS = XlsMetadataTable.GetList(TableTypeEnum.None, 0).Single(Function(q) q.ViewName = _timeScaleParent)
        ' Single throws if no table or more than one table has the parent's view name, or if its
        ' key field is not found. Example: a parent view "Sales" gives "Sales_TimeScale" here.
        Dim Fld As XlsMetadataFields = XlsMetadataFields.GetListByTableId(TS.Id).Single(Function(q) q.Id = TS.KeyFieldId)

        'id,TableId для TimeScale
        Fld.TableId = 0
        _fieldKeyName = Fld.Field

        _tableFieldList.Add(Fld)

        dgvTableFieldList.DataSource = _tableFieldList

    End Sub

    Private Sub bSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbSave.Click

        Try

            Dim errStr As String = ""

            If String.IsNullOrEmpty(tbAliasTable.Text) Then errStr += String.Format("{0}{1}", String.Format(My.Resources.Warning.FieldEmpty, "'Название'"), vbCrLf)
            If String.IsNullOrEmpty(tbViewName.Text) Then errStr += String.Format("{0}{1}", String.Format(My.Resources.Warning.FieldEmpty, "'Системное имя'"), vbCrLf)
            ' The key is treated as missing only when no key name has been recorded and _table has
            ' no KeyFieldId either.
            If (String.IsNullOrEmpty(_fieldKeyName) And (_table.KeyFieldId = 0)) Then errStr += String.Format("{0}{1}", My.Resources.Warning.TableKeyNotSet, vbCrLf)

            If Not String.IsNullOrEmpty(errStr) Then

                MessageBox.Show(errStr, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If

            Dim tbl As New XlsMetadataTable

            ' A non-zero Id means the existing table object is edited in place instead of a new
            ' one being created.
            If _table.Id <> 0 Then tbl = _table

            tbl.AliasTable = tbAliasTable.Text
            tbl.ViewName = tbViewName.Text

            ' Example: a view name of "Sales_TimeScale" gives the refresh name
            ' "Sales_TimeScale_Prop".
            tbl.RefreshTable = tbViewName.Text & "_Prop"

            tbl.IsTimeScale = True
            tbl.ResFieldId = 0
            tbl.ResponsFieldId = 0

            'Справочники для таблицы
            Dim reflst As New List(Of FieldReference)
            ' Save takes lookups as field-name pairs, so each Id pair is turned back into names
            ' from the current list.
            For Each field As KeyValuePair(Of Integer, Integer) In _fieldRefList

                ' Single throws if a recorded Id is no longer in the list. The save then stops in
                ' the Catch below.
                Dim name = _tableFieldList.Single(Function(q) q.Id = field.Key).Field
                Dim [ref] = _tableFieldList.Single(Function(q) q.Id = field.Value).Field

                reflst.Add(New FieldReference(name, [ref]))

            Next

            If tbl.Save(_tableFieldList, reflst, _fieldKeyName, "", "") Then

                ' The link to the parent is only written after Save returns True, so a failed save
                ' leaves no link.
                XlsLinks.InsertTs(_timeScaleParent, tbl.ViewName)

                ClearPanel2()

            End If

        Catch ex As Exception

            ErrorMessage.Show(ex)

        End Try

    End Sub

    Private Sub bDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bDel.Click

        If dgvTableFieldList.CurrentRow IsNot Nothing Then

            Dim fieldId As Integer = CInt(dgvTableFieldList.CurrentRow.Cells(colTableFieldId.Name).Value)
            Dim field As XlsMetadataFields = _tableFieldList.Single(Function(q) q.Id = fieldId)

            _tableFieldList.Remove(field)

            ' ToList takes a copy first so the dictionary is not changed while it is being
            ' enumerated. Entries where the deleted field is either the source or the target are
            ' removed.
            For Each kv As KeyValuePair(Of Integer, Integer) In _fieldRefList.Where(Function(q) q.Key = fieldId OrElse q.Value = fieldId).ToList()
                _fieldRefList.Remove(kv.Key)
            Next

            dgvTableFieldList.DataSource = _tableFieldList

        End If

    End Sub

    Private Sub bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdd.Click

        Dim findFieldId As Integer
        ' New fields get negative Ids so they never clash with stored positive Ids. Enumerable.Min
        ' throws on an empty list, so this depends on at least one field staying in the list.
        findFieldId = _tableFieldList.Min(Function(q1) q1.Id)

        ' Example: Ids {5, 7} give a minimum of 5, which becomes 0, so the new Id is -1. Ids {5,
        ' -1, -2} give -2, so the new Id is -3.
        findFieldId = CInt(IIf(findFieldId > 0, 0, findFieldId))

        Dim findNumber As Integer = 1
        Dim findMiss As Boolean = True

        ' Finds the lowest free suffix. If NewField1 and NewField2 exist, findNumber ends at 3.
        While findMiss

            If _tableFieldList.Any(Function(q) q.Field = String.Format("{0}{1}", "NewField", findNumber)) Then

                findNumber += 1

            Else

                findMiss = False

            End If

        End While

        Dim NewRow As New XlsMetadataFields() With {.Id = findFieldId - 1,
            .AliasField = String.Format("{0}{1}", "Новое поле", findNumber),
            .Field = String.Format("{0}{1}", "NewField", findNumber),
            .Type = "NVARCHAR(max)",
            .Ro = False}

        _tableFieldList.Add(NewRow)

        dgvTableFieldList.DataSource = _tableFieldList

    End Sub

    Private Sub dgvTableFieldList_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTableFieldList.SelectionChanged

        ' Buttons are re-enabled on every selection change, and only rows flagged as result fields
        ' then have reference setup turned off.
        EnabledGridButton(True)

        If (dgvTableFieldList.CurrentRow IsNot Nothing) AndAlso (CBool(dgvTableFieldList.CurrentRow.Cells(colIsResField.Name).Value)) Then

            bSetReference.Enabled = False

        End If

    End Sub

    Private Sub EnabledGridButton(ByVal enable As Boolean)

        bDel.Enabled = enable
        bSetReference.Enabled = enable

        dgvTableFieldList.ReadOnly = Not enable

    End Sub

    Private Sub bAddReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSetReference.Click


        Dim currentRow As DataGridViewRow = dgvTableFieldList.CurrentRow

        If currentRow IsNot Nothing Then


            Dim fieldName As String = CStr(currentRow.Cells(colTFField.Name).Value)

            Dim curField As XlsMetadataFields = New XlsMetadataFields

            Dim fieldRefList As New BindingList(Of XlsMetadataFields)

            ' The dialog is given every field except the one being edited. If no field matches the
            ' name, curField stays a new empty object.
            For Each fld As XlsMetadataFields In _tableFieldList
                If fld.Field <> fieldName Then

                    fieldRefList.Add(fld)

                Else

                    curField = fld

                End If
            Next

            Using frmEdReference As New ReferenceEditor(_table.Id, fieldRefList, curField, CBool(currentRow.Cells(colIsResField.Name).Value))

            If frmEdReference.ShowDialog = DialogResult.OK Then

                Dim addRef As XlsMetadataFields = _tableFieldList.Single(Function(q) q.Field = fieldName)

                addRef.RefTableId = CInt(frmEdReference.cbTable.SelectedValue)
                addRef.RefFieldId = CInt(frmEdReference.cbField.SelectedValue)
                ' When the lookup checkbox is cleared, both lookup Ids are set to 0.
                addRef.RefLookupFieldId = CInt(IIf(frmEdReference.cb.Checked, frmEdReference.cbLookupRef.SelectedValue, 0))
                addRef.LookupValueFieldId = CInt(IIf(frmEdReference.cb.Checked, frmEdReference.cbLookupValue.SelectedValue, 0))

                If frmEdReference.cb.Checked Then

                    ' Single throws if the chosen lookup value field is not in this control's
                    ' field list.
                    Dim lookupValueField As XlsMetadataFields = _tableFieldList.Single(Function(q) q.Id = addRef.LookupValueFieldId)

                    'Если справочник для РЕФЕРЕНСНОЙ таблицы не задаём
                    If ((lookupValueField.TableId <> _table.Id) Or (_table.Id = 0)) Then

                        ' Setting a lookup again on the same field replaces its earlier entry.
                        _fieldRefList(addRef.Id) = lookupValueField.Id

                    End If

                End If

                currentRow.Cells(colIcon.Name).Value = My.Resources.Images.Reference

            End If
            End Using

        End If

    End Sub

    Private Sub dgvTableFieldList_RowValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvTableFieldList.RowValidating

        'Проверка поля Field

        If e.ColumnIndex = colTFField.Index Then

            ' A non-empty string from CheckTableSysField means the name is rejected. Cancelling
            ' keeps the user on the row until it is corrected.
            Dim errStr As String = AdminMisc.CheckTableSysField(CStr(dgvTableFieldList.Rows(e.RowIndex).Cells(e.ColumnIndex).Value), False, True)

            If Not String.IsNullOrEmpty(errStr) Then

                MessageBox.Show(errStr, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True

            Else

                ' The key name taken from the grid is used only when _table has no stored key
                ' field.
                If dgvTableFieldList.Rows(e.RowIndex).Cells(colIsKeyField.Name).Value And (_table.KeyFieldId = 0) Then

                    _fieldKeyName = CStr(dgvTableFieldList.Rows(e.RowIndex).Cells(colTFField.Name).Value)

                End If

                e.Cancel = False

            End If

        Else

            e.Cancel = False

        End If

    End Sub

    Private Sub dgvTableFieldList_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dgvTableFieldList.RowsAdded

        ' Only the first row in the added range is checked. For the key field row, this sets the
        ' key icon when the grid binds.
        Dim row = dgvTableFieldList.Rows(e.RowIndex)

        If row IsNot Nothing Then

            If row.Cells(colTFField.Name).Value = _fieldKeyName Then

                row.Cells(colIcon.Name).Value = My.Resources.Images.KeyField

            End If

        End If

    End Sub

End Class
