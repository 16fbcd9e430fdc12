' Shows the form-tracking records for the current processor in a grid, with a combo box that
' narrows the grid to one form. UpdateList reloads both lists from the data layer. It then
' restores the chosen form and the selected row from _filteredRow and _selectedRow, which the
' combo box and grid events keep current. Push passes the selected record to the PushTask
' delegate. The delete buttons remove records from storage and from both the full and the filtered
' bound lists.
Imports TPEx.MainDb
Imports System.ComponentModel
Public Class FormManagerControl
    Private _formTrackingList As BindingList(Of XlsFormTracking)
    Private _formfilterTrackingList As BindingList(Of XlsFormTracking)
    Private _formsList As BindingList(Of XlsForm) = New BindingList(Of XlsForm)

    ''' <summary>
    ''' Holds the form Id chosen in the combo box, not a row, or -1 for no filter.
    ''' </summary>
    Private _filteredRow As Integer = -1
    ''' <summary>
    ''' Grid row index to reselect after a reload; when it is -1, UpdateList starts at row 0.
    ''' </summary>
    Private _selectedRow As Integer = -1
    Private _processorId As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Delegate Sub DelegatePushTask(tracingTask As XlsFormTracking)

    ''' <summary>
    ''' The host assigns this; the control only calls it with the record chosen in tsbPush_Click.
    ''' </summary>
    Public PushTask As DelegatePushTask


    Private Sub FormManagerControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The processor Id scopes both the forms list and the tracking list.
        _processorId = CommonMisc.ProcessorId
        cbForms.ValueMember = "Id"
        cbForms.DisplayMember = "Name"
        dgvFormTracking.AutoGenerateColumns = False
        UpdateList()
    End Sub

    Private Sub UpdateList()
        ' Both values are copied before reloading because rebinding cbForms raises
        ' SelectedIndexChanged, which overwrites _filteredRow.
        Dim formId As Integer = _filteredRow
        Dim rowId As Integer = _selectedRow
        _formsList.Clear()
        _formsList = XlsForm.GetListbyProcessorId(_processorId)
        _formTrackingList = XlsFormTracking.GetList(_processorId)
        cbForms.DataSource = _formsList

        ' If the saved form is no longer in the list, the grid shows every record; otherwise the
        ' combo box is set back to that form.
        If _formsList.Where(Function(i) i.Id = formId).Count < 1 Then
            formId = -1
        Else
            cbForms.SelectedValue = formId
        End If
        filterFormId(formId)

        ' With 5 rows and a saved row of 5, for example after the last row was deleted, selectRow
        ' becomes 4.
        Dim selectRow As Integer = CInt(IIf(rowId >= 0, rowId, 0))

        If selectRow = dgvFormTracking.Rows.Count Then
            selectRow -= 1
        End If

        If selectRow >= 0 And selectRow <= dgvFormTracking.Rows.Count Then
            ' Making a cell in column 3 current moves the current row to selectRow.
            dgvFormTracking.CurrentCell = dgvFormTracking(3, selectRow)
        End If
        CheckSelectForm()
    End Sub

    Private Sub CheckSelectForm()
        If dgvFormTracking.CurrentCell IsNot Nothing Then
            If _selectedRow <> dgvFormTracking.CurrentCell.RowIndex Then
                _selectedRow = dgvFormTracking.CurrentRow.Index
            End If
        End If
    End Sub

#Region "Toolstrip functions"

    Private Sub dgvFormTracking_SelectionChanged(sender As Object, e As EventArgs) Handles dgvFormTracking.SelectionChanged
        CheckSelectForm()
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        UpdateList()
    End Sub

    Private Sub tsbPush_Click(sender As Object, e As EventArgs) Handles tsbPush.Click
        If dgvFormTracking.CurrentCell IsNot Nothing Then
            ' The row index is saved so that UpdateList reselects the same row. The Id is
            ' read from the selected row before reloading and looked up in the fresh list.
            _selectedRow = dgvFormTracking.CurrentRow.Index
            Try
                ' The Id is read before UpdateList, because the reload rebinds the grid.
                Dim trackingId As Integer = CInt(dgvFormTracking.CurrentRow.Cells(colId.Name).Value)
                UpdateList()
                Dim selectForms = _formTrackingList.Where(Function(i) i.Id = trackingId)
                If selectForms.Count = 0 Then
                    MessageBox.Show(My.Resources.Warning.FormManagerControl_TaskNotFound, My.Resources.Strings.ProjectName,
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If
                Dim tracingtask = selectForms.First
                ' A relative UserPath raises an exception, and the handler below shows it.
                If Not IO.Path.IsPathRooted(tracingtask.UserPath) Then
                    Throw New Exception("Неправильный путь: " + tracingtask.UserPath)
                End If
                PushTask(tracingtask)
                ' The list is reloaded so the grid reflects any changes the pushed task made.
                UpdateList()
            Catch ex As Exception
                ErrorMessage.Show(ex)
            End Try
        End If
    End Sub

    Private Sub tsbToExcel_Click(sender As Object, e As EventArgs) Handles tsbToExcel.Click
        If dgvFormTracking.CurrentCell IsNot Nothing Then
            Try
                ' Starts the record's file through the shell, opening it with its associated
                ' application.
                Process.Start(dgvFormTracking.CurrentRow.Cells("UserPath").Value)
            Catch ex As Exception
                ErrorMessage.Show(ex)
            End Try
        End If
    End Sub
#End Region

    Private Sub filterFormId(formId As Integer)
        If formId = -1 Then
            dgvFormTracking.DataSource = _formTrackingList
            Return
        End If

        ' Filters a copy, so the full list stays intact and clearing the filter only rebinds it.
        Dim filteredformTrackingList = _formTrackingList.Where(Function(i) i.FormId = formId).ToList
        _formfilterTrackingList = New BindingList(Of XlsFormTracking)(filteredformTrackingList)
        dgvFormTracking.DataSource = _formfilterTrackingList
    End Sub

    Private Sub cbForms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbForms.SelectedIndexChanged
        ' SelectedValue is Nothing while the combo box has no selection.
        If Not IsNothing(cbForms.SelectedValue) Then
            _filteredRow = CInt(cbForms.SelectedValue)
            filterFormId(_filteredRow)
        End If
    End Sub

    Private Sub FormManagerControl_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            UpdateList()
        End If
    End Sub

    Private Sub tsbDelete_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        Try
            If dgvFormTracking.CurrentRow Is Nothing Then
                Return
            End If

            Dim id As Integer = CInt(dgvFormTracking.CurrentRow.Cells(colId.Name).Value)
            If id > 0 Then
                XlsFormTracking.Delete(id)
                ' Single throws unless exactly one record has this Id, and the handler shows that
                ' error. The item is removed from both lists, so whichever list is bound updates.
                Dim item = _formTrackingList.Single(Function(i) i.Id = id)
                _formTrackingList.Remove(item)
                If _formfilterTrackingList IsNot Nothing Then
                    _formfilterTrackingList.Remove(item)
                End If
            End If
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

    End Sub

    Private Sub tsbDeleteAll_Click(sender As Object, e As EventArgs) Handles tsbDeleteAll.Click
        ' Passes 0, whereas tsbDelete_Click only passes Ids above zero; the local lists are then
        ' cleared without a reload.
        XlsFormTracking.Delete(0)
        _formTrackingList.Clear()
        If _formfilterTrackingList IsNot Nothing Then
            _formfilterTrackingList.Clear()
        End If
    End Sub
End Class
