' Lists error log entries in a grid and shows the selected entry's full message in a text box.
' Loading, refreshing and the show-all toggle all call UpdateList, which fetches the list again
' using the inverted toggle state and rebinds the grid.
Imports System.ComponentModel

Public Class ErrorLogControl
    Private _errorList As BindingList(Of XlsErrorLog)

    Public Sub New()

        ' Этот вызов является обязательным.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().

    End Sub

    Private Sub ErrorLogControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dgvErrorLog.AutoGenerateColumns = False
        UpdateList()
    End Sub

    Private Sub UpdateList()
        _errorList = XlsErrorLog.GetList(Not tsbVisibleAll.Checked)
        dgvErrorLog.DataSource = _errorList
    End Sub

    Private Sub dgvErrorLog_SelectionChanged(sender As Object, e As EventArgs) Handles dgvErrorLog.SelectionChanged
        If dgvErrorLog.CurrentRow IsNot Nothing Then
            rtbException.Clear()

            ' Reads the Id from the designer-defined column and looks up the matching entry in the
            ' bound list.
            Dim id As Integer = CInt(dgvErrorLog.CurrentRow.Cells(colId.Name).Value)

            Dim q = From i In _errorList Where i.Id = id

            If q.Count = 0 Then
                dgvErrorLog.CurrentCell = dgvErrorLog.Item(1, 0)
                Return
            End If

            rtbException.Text = q(0).FullMessage
        End If
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        UpdateList()
    End Sub

    Private Sub tsbVisibleAll_Click(sender As Object, e As EventArgs) Handles tsbVisibleAll.Click
        ' Flips the check state by hand before reloading with the new state.
        tsbVisibleAll.Checked = Not tsbVisibleAll.Checked
        UpdateList()
    End Sub
End Class
