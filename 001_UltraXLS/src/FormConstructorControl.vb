' Lists the XLS forms in a grid and keeps an editor control beside it loaded with the selected
' form. The editor calls back through three delegates wired on load to reload the list, to name a
' just-saved form so it gets selected, or to discard edits. Rebinding sets _isNeedRefresh to False
' so that grid selection events are ignored. CheckSelectForm then loads the current row into the
' editor once the grid is rebound.
#Region "Imports"

Imports System.ComponentModel

Imports UltraXLS.AdminMisc
Imports System.Linq
#End Region


Public Class FormConstructorControl

#Region "Fields"
    
    Private _formList As BindingList(Of XlsForm)
    ''' <summary>
    ''' Row index of the form currently loaded in the editor. A value of -1 makes the next
    ''' CheckSelectForm reload the editor even if the same row stays current.
    ''' </summary>
    Private _selectedRow As Integer = -1
    ''' <summary>
    ''' Set to False while the grid is rebound or its current cell is set, so the SelectionChanged
    ''' events those changes raise do not load the editor.
    ''' </summary>
    Private _isNeedRefresh As Boolean = True
    ''' <summary>
    ''' Name of a form the editor just saved. UpdateList uses it once to select that row and then
    ''' clears it.
    ''' </summary>
    Private _newFormName As String = ""
#End Region

#Region "Methods"

    Private Sub FormConstructorControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        dgvForms.AutoGenerateColumns = False
        formEditorControl.UpdateFormList = New FormEditorControl.DelegateUpdateFormList(AddressOf Me.UpdateList)
        formEditorControl.SetFormNewName = New FormEditorControl.DelegateSetFormNewName(AddressOf Me.SetFormNewName)
        formEditorControl.RevertForm = New FormEditorControl.DelegateRevertForm(AddressOf RevertForm)
        UpdateList()
    End Sub

    Private Sub RevertForm()
        ' Clearing the loaded row forces the editor to be reloaded with a fresh copy, even when
        ' the same row stays selected.
        _selectedRow = -1
        _formList = XlsForm.GetList()
        _isNeedRefresh = False
        dgvForms.DataSource = _formList
        _isNeedRefresh = True
        CheckSelectForm()
    End Sub

    Private Sub SetFormNewName(ByVal newProcessorName As String)
        _newFormName = newProcessorName
    End Sub

    Private Sub UpdateList()
        _formList = XlsForm.GetList()
        _isNeedRefresh = False
        dgvForms.DataSource = _formList
        'устанавливаем выделенную строку
        Dim r As Integer = IIf(_selectedRow >= 0, _selectedRow, 0)
        If r >= dgvForms.Rows.Count Then
            r = dgvForms.Rows.Count - 1
        End If
        If Not String.IsNullOrEmpty(_newFormName) Then
            For Each gridRow As DataGridViewRow In dgvForms.Rows
                ' On a match, _selectedRow is cleared so CheckSelectForm reloads the editor with
                ' the new form.
                If gridRow.Cells(colName.Name).Value = _newFormName Then
                    r = gridRow.Index
                    _selectedRow = -1
                    _newFormName = ""
                    Exit For
                End If
            Next
        End If
        If r >= 0 Then
            dgvForms.CurrentCell = dgvForms(1, r)
        End If
        _isNeedRefresh = True
        CheckSelectForm()
    End Sub


    Private Sub CheckSelectForm()
        formEditorControl.Visible = dgvForms.RowCount > 0
        ' The editor is reloaded only outside a rebind and when the current row differs from the
        ' one already loaded.
        If _isNeedRefresh AndAlso dgvForms.CurrentCell IsNot Nothing AndAlso _selectedRow <> dgvForms.CurrentCell.RowIndex Then
            _selectedRow = dgvForms.CurrentRow.Index
            Dim processorId As Integer = CInt(dgvForms.CurrentRow.Cells(colId.Name).Value)
            Dim dataItem As XlsForm = (From p As XlsForm In _formList _
                                            Where p.Id = processorId Select p).Single
            formEditorControl.Init(dataItem)
        End If
    End Sub

    Private Sub dgvForms_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvForms.SelectionChanged
        CheckSelectForm()
    End Sub

    Private Sub tsbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click
        UpdateList()
    End Sub

    Private Sub tsbCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCreate.Click
        If Not formEditorControl.Visible Then
            formEditorControl.Visible = True
        End If
        ' Passing Nothing starts a new form. The editor is shown even when the grid is empty.
        formEditorControl.Init(Nothing)
    End Sub

    Private Sub tsbDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDelete.Click
        If dgvForms.CurrentRow Is Nothing Then
            Exit Sub
        End If
        If MessageBox.Show(String.Format(My.Resources.Warning.DeleteConfirm, "форму"), My.Resources.Strings.ProjectName, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Dim processorId As Integer = CInt(dgvForms.CurrentRow.Cells(colId.Name).Value)
        Dim processor As XlsForm = (From p As XlsForm In _formList _
         Where p.Id = processorId Select p).Single
        processor.Delete()
        ' After deletion the sync procedure runs for the current processor id. The loaded row is
        ' then cleared so the reload picks a row and loads it afresh.
        ExecSqlScript("EXEC xls.FormSync " & CommonMisc.ProcessorId.ToString())
        _selectedRow = -1
        UpdateList()
    End Sub
#End Region
End Class
