' Builds an editable grid over one database view described by an XlsScheme. InitGrid reads the
' field list and creates a DataTable and matching grid columns. It also builds a SqlDataAdapter
' whose select, update, insert and delete statements come from the view name, the key field and
' the fields, and then loads the rows. Init must run first, because every handler checks the
' initialized flag that is set only after loading. Table and grid events pass through wrappers
' that switch EventsEnabled off while a handler runs, and changed or deleted rows are queued for
' single-row writes; Save writes the whole table at once.
Imports System.Data.SqlClient


Public Class FillDataControl
    ''' <summary>
    ''' Stays False until InitGrid has filled the table, so table and grid events raised while
    ''' loading are ignored by EventEnabled and AddPendingChanges.
    ''' </summary>
    Dim initialized As Boolean = False
    Dim scheme As XlsScheme
    Dim View As XlsView

    ''' <summary>
    ''' Errors while building the grid are logged rather than thrown, which leaves initialized
    ''' False, so later events do nothing.
    ''' </summary>
    Friend Sub Init(ByVal scheme As XlsScheme)
        Me.scheme = scheme
        Try
            InitGrid()
        Catch ex As Exception
            Call New XlsErrorLog(ex).Save()
        End Try

    End Sub

    Private Sub InitGrid()
        ' Reset before rebuilding, so a repeated call ignores events until the new table is
        ' loaded.
        initialized = False

        EventsEnabled = False

        dgv_ViewData.Columns.Clear()
        Dim lst As FieldsList = XlsField.GetListByViewId(scheme.Id)
        ' Keyed by ColNo, so grid columns end up in ascending ColNo order whatever the order of
        ' the field list; a repeated ColNo makes Add throw, and the whole load is logged as an
        ' error.
        Dim lstAdded As New SortedDictionary(Of Integer, DataGridViewColumn)

        Table = New DataTable(scheme.SchemeName)
        DataAdapter = New SqlDataAdapter
        View = XlsView.GetByViewId(scheme.Id)
        DataAdapter.SelectCommand = New SqlCommand
        DataAdapter.SelectCommand.Connection = db
        DataAdapter.UpdateCommand = New SqlCommand
        DataAdapter.UpdateCommand.Connection = db

        DataAdapter.InsertCommand = New SqlCommand
        DataAdapter.InsertCommand.Connection = db
        DataAdapter.DeleteCommand = New SqlCommand
        DataAdapter.DeleteCommand.Connection = db
        ' The delete statement needs only the key, which is read from the row's KeyField column
        ' and sent as NVarChar.
        DataAdapter.DeleteCommand.Parameters.Add(New SqlParameter("@" & View.KeyField, SqlDbType.NVarChar, 0, View.KeyField))

        Table.BeginInit()
        Dim ColumnId As DataColumn = Nothing
        For Each fld As XlsField In lst
            Dim clm As DataColumn = Table.Columns.Add(fld.Name, fld.Type)
            ' ColumnId is set only when the loop reaches the key field, so a self-referencing
            ' field listed before it gets Nothing as the parent column.
            If View.KeyField = fld.Name Then
                ColumnId = clm
            End If

            Dim col As DataGridViewColumn
            If fld.RefView = "" Then
                col = New DataGridViewTextBoxColumn
            Else
                Dim ComboCol As New DataGridViewComboBoxColumn
                ' A field that refers to this same view draws its choices from the table being
                ' edited, and the constraint ties its values to existing key values; other
                ' references get Value/Display pairs from XlsReference.
                If fld.RefView = View.ViewName Then
                    ComboCol.ValueMember = fld.RefField
                    ComboCol.DisplayMember = fld.RefField
                    ComboCol.DataSource = Table
                    Table.Constraints.Add("FK_" & clm.ColumnName, ColumnId, clm)
                Else
                    ComboCol.ValueMember = "Value"
                    ComboCol.DisplayMember = "Display"
                    ComboCol.DataSource = XlsReference.GetItemsList(fld.RefView, fld.RefField)
                End If
                col = ComboCol
            End If
            col.Name = fld.Name
            col.DataPropertyName = fld.Name
            col.HeaderText = fld.Header
            ' A positive Width acts as a relative fill weight: widths 100 and 50 give the first
            ' column twice the share of spare space, while zero or less keeps default sizing.
            If fld.Width > 0 Then
                col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                col.FillWeight = fld.Width
            End If

            lstAdded.Add(fld.ColNo, col)
            DataAdapter.UpdateCommand.Parameters.Add(fld.SqlCommandParametr)
            DataAdapter.InsertCommand.Parameters.Add(fld.SqlCommandParametr)

        Next

        For Each clm As DataGridViewColumn In lstAdded.Values
            dgv_ViewData.Columns.Add(clm)
        Next

        Table.EndInit()

        dv_ViewData.Table = Table

        ' For a view Orders with key Id, the delete text becomes "delete from app.Orders where
        ' [Id]=@Id"; the other statements insert the field list as formatted by lst.ToString with
        ' each pattern.
        DataAdapter.SelectCommand.CommandText = String.Format("select {1} from app.{0}", View.ViewName, lst.ToString("[{0}]"))
        DataAdapter.UpdateCommand.CommandText = String.Format("update app.{0} set {2} where [{1}]=@{1}", View.ViewName, View.KeyField, lst.ToString("[{0}]=@{0}"))
        DataAdapter.InsertCommand.CommandText = String.Format("insert into app.{0} ({1}) values ({2})", View.ViewName, lst.ToString("[{0}]"), lst.ToString("@{0}"))
        DataAdapter.DeleteCommand.CommandText = String.Format("delete from app.{0} where [{1}]=@{1}", View.ViewName, View.KeyField)

        Table.BeginLoadData()
        DataAdapter.Fill(Table)
        Table.EndLoadData()

        ' Both flags are set only after the fill, so the rows loaded above are not queued as
        ' pending changes.
        initialized = True

        EventsEnabled = True
    End Sub

    Public Sub Save()
        ' A new row still being typed in is discarded rather than written half-filled.
        If dgv_ViewData.CurrentRow IsNot Nothing AndAlso dgv_ViewData.CurrentRow.IsNewRow Then
            dgv_ViewData.CancelEdit()
        End If

        ' Update sends each added, modified or deleted row with the matching command, and
        ' AcceptChanges then marks all rows unchanged.
        DataAdapter.Update(Table)
        Table.AcceptChanges()
    End Sub

    Dim DataAdapter As SqlDataAdapter
    Dim WithEvents Table As DataTable
    ''' <summary>
    ''' Holds rows changed or deleted since the last commit; CommitPendingChanges writes them one at
    ''' a time in arrival order.
    ''' </summary>
    Dim PendingChanges As New Queue(Of DataRow)
    Dim EventsEnabled As Boolean = False

    Private Sub AddPendingChanges(ByVal dr As DataRow)
        If initialized Then
            PendingChanges.Enqueue(dr)
        End If
    End Sub

    Private Sub CommitPendingChanges()
        If Not initialized Then Return

        If dgv_ViewData.CurrentRow IsNot Nothing AndAlso dgv_ViewData.CurrentRow.IsNewRow Then
            dgv_ViewData.CancelEdit()
        End If

        ' RowChanged catches its own errors, so one failing row does not stop the rest of the
        ' queue.
        While PendingChanges.Count > 0
            RowChanged(PendingChanges.Dequeue())
        End While
    End Sub

    Private Sub RowChanged(ByVal dr As DataRow)
        Try
            If Not initialized Then Return
            If dr.RowState = DataRowState.Unchanged Then Return

            ' Writes just this row; a row that ends up Detached, such as an added row removed
            ' again, cannot accept changes, hence the check.
            DataAdapter.Update(New DataRow() {dr})
            If dr.RowState <> DataRowState.Detached Then
                dr.AcceptChanges()
            End If
        Catch ex As Exception
            Call New XlsErrorLog(ex).Save()
        End Try
    End Sub


    Public Enum _Events
        Table_RowChanged
        Table_RowDeleting
        dgv_ViewData_DataError
        dgv_ViewData_RowEnter
        dgv_ViewData_CurrentCellDirtyStateChanged
    End Enum

    ''' <summary>
    ''' Before loading, nothing passes; afterwards DataError always passes, even inside another
    ''' handler, while the other events also need EventsEnabled.
    ''' </summary>
    Private Function EventEnabled(ByVal e As _Events) As Boolean
        If Not initialized Then Return False

        If e = _Events.dgv_ViewData_DataError Then Return True

        Return EventsEnabled
    End Function

    Public Sub hTable_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles Table.RowChanged
        If EventEnabled(_Events.Table_RowChanged) Then
            ' Turned off during the handler so that events it triggers itself are not handled
            ' again, and turned back on even after a logged error.
            EventsEnabled = False
            Try
                Table_RowChanged(sender, e)

            Catch ex As Exception
                Call New XlsErrorLog(ex).Save()
            End Try
            EventsEnabled = True
        End If
    End Sub

    Public Sub Table_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        AddPendingChanges(e.Row)
    End Sub

    Public Sub hTable_RowDeleting(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles Table.RowDeleting
        If EventEnabled(_Events.Table_RowDeleting) Then
            EventsEnabled = False
            Try
                Table_RowDeleting(sender, e)
            Catch ex As Exception
                Call New XlsErrorLog(ex).Save()
            End Try
            EventsEnabled = True
        End If
    End Sub

    Public Sub Table_RowDeleting(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        AddPendingChanges(e.Row)
    End Sub

    Private Sub h_dgv_ViewData_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_ViewData.DataError
        If EventEnabled(_Events.dgv_ViewData_DataError) Then
            EventsEnabled = False
            Try
                dgv_ViewData_DataError(sender, e)
            Catch ex As Exception
                Call New XlsErrorLog(ex).Save()
            End Try
            ' DataError can enter while EventsEnabled is False, so this line sets it True
            ' regardless of its value on entry.
            EventsEnabled = True
        End If
    End Sub

    Private Sub dgv_ViewData_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If initialized Then
            MsgBox("Откат изменений")
            If PendingChanges.Count > 0 AndAlso e.RowIndex >= 0 Then
                ' Rolls back the row whose cell failed; with an empty queue nothing is undone.
                Dim drv = TryCast(dgv_ViewData.Rows(e.RowIndex).DataBoundItem, DataRowView)
                If drv IsNot Nothing Then drv.Row.RejectChanges()
            End If
        End If
    End Sub

    Private Sub h_dgv_ViewData_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ViewData.CurrentCellDirtyStateChanged
        If EventEnabled(_Events.dgv_ViewData_CurrentCellDirtyStateChanged) Then
            EventsEnabled = False
            Try
                dgv_ViewData_CurrentCellDirtyStateChanged(sender, e)
            Catch ex As Exception
                Call New XlsErrorLog(ex).Save()
            End Try
            EventsEnabled = True
        End If
    End Sub

    Private Sub dgv_ViewData_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Commits the cell value as soon as it becomes dirty, such as when a combo item is picked,
        ' instead of when focus leaves the cell.
        If initialized AndAlso dgv_ViewData.IsCurrentCellDirty Then
            dgv_ViewData.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

    End Sub
End Class
