' Shows the current processor's form queue and queue log in two grids, with a combo box that
' filters both grids by form. UpdateList reloads the lists and restores the chosen form and
' selected queue row, so a refresh keeps the user's place. The toolbar buttons refresh the lists,
' open a log entry's file, or run the form sync procedure.
Imports System.ComponentModel

Public Class QueueControl
    Private _formQueueList As BindingList(Of XlsFormQueue)
    Private _formfilterQueueList As BindingList(Of XlsFormQueue)
    Private _formQueueLogList As BindingList(Of XlsFormQueueLog)
    Private _formfilterQueueLogList As BindingList(Of XlsFormQueueLog)
    Private _formsList As New BindingList(Of XlsForm)
    ''' <summary>
    ''' Holds the form Id chosen in the combo box, not a row index; -1 means no filter.
    ''' </summary>
    Private _filteredRow As Int32 = -1
    Private _selectedRow As Int32 = -1

    Private _processorId As Int32 = 1

    Private Sub QueueControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _processorId = CommonMisc.ProcessorId

        cbForms.ValueMember = "Id"
        cbForms.DisplayMember = "Name"

        dgvFormQ.AutoGenerateColumns = False
        dgvFormQL.AutoGenerateColumns = False

        UpdateList()

    End Sub

    Private Sub UpdateList()
        Dim formId As Int32 = _filteredRow
        Dim selrow As Int32 = _selectedRow
        _formsList.Clear()
        _formsList = XlsForm.GetListbyProcessorId(_processorId)
        _formQueueList = XlsFormQueue.GetList(_processorId)
        _formQueueLogList = XlsFormQueueLog.GetList(_processorId)
        cbForms.DataSource = _formsList

        ' If the saved form Id is no longer in the reloaded list, fall back to -1 so both grids
        ' show all entries.
        If _formsList.Where(Function(t) t.Id = formId).Count() < 1 Then
            formId = -1
        Else
            cbForms.SelectedValue = formId
        End If

        Me.filterFormId(formId)

        ' Restores the saved row, clamped to the grid's size: a saved row 5 with 3 rows gives row
        ' 2, and an empty grid gives -1, so no cell is selected.
        Dim r As Int32 = CInt(IIf(selrow >= 0, selrow, 0))
        If r >= dgvFormQ.Rows.Count Then
            r = dgvFormQ.Rows.Count - 1
        End If
        If r >= 0 Then
            dgvFormQ.CurrentCell = dgvFormQ.Item(1, r)
        End If

        CheckSelectForm()

    End Sub

    Private Sub CheckSelectForm()
        If dgvFormQ.CurrentCell Is Nothing Then Return
        If _selectedRow <> dgvFormQ.CurrentCell.RowIndex Then
            _selectedRow = dgvFormQ.CurrentRow.Index
        End If
    End Sub
    Private Sub dgvFormQ_SelectionChanged(sender As Object, e As EventArgs) Handles dgvFormQ.SelectionChanged
        Me.CheckSelectForm()
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        Me.UpdateList()
    End Sub

    Private Sub tsbToExcel_Click(sender As Object, e As EventArgs) Handles tsbToExcel.Click
        If dgvFormQL.CurrentCell Is Nothing Then Exit Sub

        Try
            Process.Start(dgvFormQL.CurrentRow.Cells("L_UserPath").Value)
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Private Sub filterFormId(formId As Int32)
        If formId = -1 Then
            dgvFormQ.DataSource = _formQueueList
            dgvFormQL.DataSource = _formQueueLogList
            Return
        End If
        Dim q = _formQueueList.Where(Function(t) t.FormId = formId).ToList()
        ' Matching items are copied into new lists, so the full lists stay intact when the filter
        ' is changed later.
        _formfilterQueueList = New BindingList(Of XlsFormQueue)(q)
        dgvFormQ.DataSource = _formfilterQueueList

        Dim ql = _formQueueLogList.Where(Function(t) t.FormId = formId).ToList()
        _formfilterQueueLogList = New BindingList(Of XlsFormQueueLog)(ql)
        dgvFormQL.DataSource = _formfilterQueueLogList
    End Sub

    Private Sub cbForms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbForms.SelectedIndexChanged
        If IsNothing(cbForms.SelectedValue) Then Exit Sub
        ' Keeps the chosen form Id so that UpdateList can reapply the filter after a reload.
        _filteredRow = CInt(cbForms.SelectedValue)
        filterFormId(_filteredRow)
    End Sub

    Private Sub tbsSync_Click(sender As Object, e As EventArgs) Handles tbsSync.Click
        ' Passes this processor's Id to the sync procedure; the grids are not reloaded afterwards.
        AdminMisc.ExecSqlScript(("EXEC xls.FormSync " + CommonMisc.ProcessorId.ToString()))
    End Sub
End Class
