' Shows metadata tables in a grid and keeps an editor panel in step with the selected row. The
' editor control gets four callbacks at load, so it can ask this control to reload the list,
' remember a new table's name, re-read the current table, or open a time-scale editor in the same
' panel. UpdateList rebinds the grid and then hands off to CheckSelectTable, which loads the
' chosen table into the editor. _selectedRow holds the row already loaded into the editor, so
' selection events that land on the same row do not reload it.
Imports System.ComponentModel
Imports Common
Public Class TableManagerControl

#Region "             Задание переменных"
    Private _tableList As BindingList(Of XlsMetadataTable)
    Private _selectedRow As Integer = -1
    Private _isNeedRefresh As Boolean = True
    Private _newTableName As String = ""

#End Region

    Private Sub TableManagerControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgvTable.AutoGenerateColumns = False

        ' These delegates let the editor call back into this control after saves, renames, reverts
        ' and time-scale requests.
        tableEditorControl.UpdateTableList = New TableEditorControl.DelegateUpdateTableList(AddressOf UpdateList)
        tableEditorControl.SetTableNewName = New TableEditorControl.DelegateSetTableNewName(AddressOf SetTableNewName)
        tableEditorControl.RevertTable = New TableEditorControl.DelegateRevertTable(AddressOf RevertTable)
        tableEditorControl.AddTableTS = New TableEditorControl.DelegateAddTableTS(AddressOf AddTableTs)

        UpdateList()
    End Sub

    Private Sub AddTableTs(ByVal table As XlsMetadataTable)
        Dim tsContorl As New TableEditorTsControl
        tsContorl.Init(table)
        tsContorl.ClearPanel2 = New TableEditorTsControl.DelegateClearPanel2(AddressOf ClearPanel2)
        tsContorl.Dock = DockStyle.Fill
        ' The first child of Panel2 is hidden rather than removed, so ClearTsPanel can show it
        ' again by matching its name.
        scTables.Panel2.Controls.Item(0).Visible = False
        scTables.Panel2.Controls.Add(tsContorl)
    End Sub

    Private Sub ClearPanel2()
        ClearTsPanel()
        _selectedRow = -1
        UpdateList()
    End Sub

    Private Sub ClearTsPanel()
        For i = 0 To scTables.Panel2.Controls.Count - 1
            If scTables.Panel2.Controls(i).Name = tableEditorControl.Name Then
                scTables.Panel2.Controls(i).Visible = True
            Else
                scTables.Panel2.Controls(i).Dispose()
            End If
        Next
    End Sub

    Private Sub RevertTable()
        ' Setting -1 makes CheckSelectTable see a changed row, so the editor reloads the current
        ' table.
        _selectedRow = -1
        CheckSelectTable()
    End Sub

    Private Sub SetTableNewName(ByVal newTableName As String)
        _newTableName = newTableName
    End Sub

    Private Sub UpdateList()
        'обновление списка
        _tableList = XlsMetadataTable.GetList(TableTypeEnum.None, 0)
        ' Rebinding the grid raises SelectionChanged; with the flag off, those events do not load
        ' the editor for rows passing by in the middle of the rebind.
        _isNeedRefresh = False
        dgvTable.DataSource = _tableList

        ' Starts at the remembered row, or row 0. When that row is now past the end, move to the
        ' last row; an empty list gives -1 and no cell is set.
        Dim selInd = CInt(IIf(_selectedRow >= 0, _selectedRow, 0))
        If selInd >= dgvTable.Rows.Count Then selInd = dgvTable.Rows.Count - 1

        'позиционирование по добавляемому объекту
        If Not String.IsNullOrEmpty(_newTableName) Then
            ' A name stored through SetTableNewName moves the selection to the matching row, found
            ' by the alias column. The name is then cleared so it is used only once.
            For Each dgvr As DataGridViewRow In dgvTable.Rows
                If dgvr.Cells(Me.colAliasTable.Name).Value = _newTableName Then
                    selInd = dgvr.Index
                    ' Resetting the remembered row makes CheckSelectTable load the new row even if
                    ' it has the same index as before.
                    _selectedRow = -1
                    _newTableName = ""
                    Exit For
                End If
            Next
        End If

        ' Column 1 is used as the anchor cell for the current row.
        If selInd >= 0 Then dgvTable.CurrentCell = dgvTable(1, selInd)
        _isNeedRefresh = True
        CheckSelectTable()
    End Sub

    Private Sub tsbCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCreate.Click
        If Not tableEditorControl.Visible Then tableEditorControl.Visible = True
        ' Passing Nothing puts the editor into create mode for a new table.
        tableEditorControl.Init(Nothing)
    End Sub

    Private Sub tsbDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDelete.Click
        If dgvTable.CurrentRow Is Nothing Then Exit Sub
        If MessageBox.Show(String.Format(My.Resources.Warning.DeleteConfirm, "таблицу"), My.Resources.Strings.ProjectName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then Exit Sub
        Dim id = CType(dgvTable.CurrentRow.Cells(Me.colId.Name).Value, Integer)
        'обновление списка
        If _tableList.Single(Function(q) q.Id = id).Delete() Then
            ' After a delete the selection goes back to row 0, or to -1 when the list is empty.
            _selectedRow = -1
            UpdateList()
        End If
    End Sub

    Private Sub dgvTable_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTable.SelectionChanged
        CheckSelectTable()
    End Sub

    Private Sub CheckSelectTable()
        ' One child means only the editor is present, and it is shown only while the grid has
        ' rows. More than one child means a time-scale editor is open, and changing the selection
        ' closes it.
        If scTables.Panel2.Controls.Count = 1 Then
            tableEditorControl.Visible = dgvTable.RowCount > 0
        ElseIf scTables.Panel2.Controls.Count > 1 Then
            ClearTsPanel()
        End If

        If _isNeedRefresh AndAlso dgvTable.CurrentCell IsNot Nothing AndAlso _selectedRow <> dgvTable.CurrentCell.RowIndex Then
            _selectedRow = dgvTable.CurrentRow.Index
            Dim id = CType(dgvTable.CurrentRow.Cells(Me.colId.Name).Value, Integer)
            Dim table = _tableList.Single(Function(q) q.Id = id)
            tableEditorControl.Init(table)
        End If
    End Sub


    Private Sub tsbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click
        UpdateList()
    End Sub

    Private Sub dgvTable_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvTable.RowsAdded
        ' Icons are set only when the added batch covers the whole list, or the whole list but
        ' one. This happens when the list is rebound. A Resources-type row gets the resource icon
        ' even if it is also a time-scale row, because that check runs second.
        If e.RowCount + 1 = _tableList.Count Or e.RowCount = _tableList.Count Then
            For Each dgvr As DataGridViewRow In dgvTable.Rows
                If dgvr.Cells(Me.colIsTimeScale.Name).Value Then dgvTable.Rows(dgvr.Index).Cells(Me.colIcon.Name).Value = My.Resources.Images.CalendarSmall
                If dgvr.Cells(Me.colTypeId.Name).Value = TableTypeEnum.Resources Then dgvTable.Rows(dgvr.Index).Cells(Me.colIcon.Name).Value = My.Resources.Images.Resource
            Next
        End If
    End Sub
End Class
