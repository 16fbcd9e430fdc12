' A grid editor for the resources of one norm code. It loads that code's resource list, binds it
' to the grid, and lets the user add rows, delete the current row, or fill a row by picking a
' resource kind from a dialog. Clicking the select column stores the clicked row and opens one
' reused dialog. Double-clicking a kind in that dialog copies the kind's fields into the stored
' row, so the cell click must come first.
Imports System.ComponentModel

Public Class NormResoureControl

    Public NormResList As BindingList(Of PmNormResource)
    Private _currentRow As DataGridViewRow
    Public NormCode As String
    Private _fResKindSelect As New Form

    Public Sub New(normCodeValue As String)
        InitializeComponent()
        NormCode = normCodeValue
        ' Rows added to or removed from this binding list show up in the grid directly.
        NormResList = PmNormResource.GetList(normCodeValue)
        ' Only the designer columns are shown, and the cell writes below find them by column name.
        dgv.AutoGenerateColumns = False
        dgv.DataSource = NormResList

        Dim resKindGrid As New UniversalGridControl("pm.ResourceKind_Select", "Код")
        resKindGrid.Dock = DockStyle.Fill
        AddHandler resKindGrid.dgv.DoubleClick, AddressOf dgvResKind_DoubleClick

        _fResKindSelect.ShowIcon = False
        _fResKindSelect.StartPosition = FormStartPosition.CenterParent
        _fResKindSelect.Size = New Size(750, 450)
        _fResKindSelect.MinimumSize = New Size(450, 250)
        _fResKindSelect.Text = My.Resources.strings.PmResourceKind_Select
        _fResKindSelect.Controls.Add(resKindGrid)

    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' A RowIndex of -1 means the header was clicked, so the dialog does not open.
        If e.RowIndex >= 0 And e.ColumnIndex = colSelectResKind.Index Then
            _currentRow = dgv.Rows(e.RowIndex)
            _fResKindSelect.ShowDialog()
        End If
    End Sub

    Private Sub dgvResKind_DoubleClick(sender As Object, e As EventArgs)
        Try
            Dim resKindGrid = DirectCast(_fResKindSelect.Controls(0), UniversalGridControl)
            If Not resKindGrid.dgv.Columns.Cast(Of DataGridViewColumn).Any(Function(column) column.DataPropertyName = resKindGrid.CodeField) Then
                Misc.WarningMsg(My.Resources.messages.Pm_NotCodeColumn)
                Return
            End If
            Dim row = resKindGrid.dgv.CurrentRow
            If row Is Nothing Then Return

            Dim resKind As New PmResourceKind
            resKind.GetByCode(CStr(row.Cells(resKindGrid.CodeField).Value))
            ' For example, norm "N1" and kind "K2" give code "N1_K2". A kind already used for this
            ' norm is refused, and the dialog stays open for another choice.
            Dim code$ = String.Format("{0}_{1}", NormCode, resKind.Code)
            If NormResList.Any(Function(q) q.Code = code) Then
                Misc.InformationMsg(String.Format(My.Resources.messages.PmResKind_IsUsed, resKind.Name))
                Return
            End If
            ' Writing through the cells updates the bound PmNormResource item.
            _currentRow.Cells(colCode.Name).Value = code
            _currentRow.Cells(colName.Name).Value = resKind.Name
            _currentRow.Cells(colMeasure.Name).Value = resKind.Measure
            _currentRow.Cells(colType.Name).Value = resKind.Type
            _currentRow.Cells(colTypeName.Name).Value = resKind.TypeName
            _currentRow.Cells(colResourceKind.Name).Value = resKind.Code
            _fResKindSelect.Close()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub

    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click
        NormResList.Add(New PmNormResource)
    End Sub

    Private Sub tsbDel_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        Dim row = dgv.CurrentRow
        If row Is Nothing Then Return
        Dim code$ = CStr(row.Cells(colCode.Name).Value)
        ' The item to remove is found by matching Code; if none matches, the list is left as it
        ' is.
        Dim q = NormResList.FirstOrDefault(Function(res) res.Code = code)
        If q IsNot Nothing Then NormResList.Remove(q)
    End Sub
End Class
