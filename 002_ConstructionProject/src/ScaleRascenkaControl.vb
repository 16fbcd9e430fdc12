''' <summary>
''' Edits a bound list of PmScaleRascenka entries in a grid where each entry is identified by its
''' start date. Pressing Delete removes the entry whose start date matches the current row. Cell
''' validation checks edited cells: a start date must parse and must not repeat another row's date,
''' and any other column must parse as a Double. The _isCellEdit flag is set by CellBeginEdit and
''' limits these checks to cells the user has actually started editing.
''' </summary>
Public Class ScaleRascenkaControl

    Private _scaleRascenkaList As System.ComponentModel.BindingList(Of PmScaleRascenka)
    ''' <summary>
    ''' Set when an edit begins and cleared only after a value passes validation, so CellValidating
    ''' raised by plain focus moves does no checks.
    ''' </summary>
    Private _isCellEdit As Boolean

    Public Sub New(scaleRascenkaList As System.ComponentModel.BindingList(Of PmScaleRascenka))
        InitializeComponent()
        _scaleRascenkaList = scaleRascenkaList
        ' Only the designer's columns (such as colStart) are shown, not one per PmScaleRascenka
        ' property.
        dgv.AutoGenerateColumns = False
        dgv.DataSource = _scaleRascenkaList
    End Sub

    '** таблица
    Private Sub dgv_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv.KeyDown
        If (e.KeyCode = Keys.Delete) Then
            Dim row = Me.dgv.CurrentRow
            If row IsNot Nothing AndAlso Not row.IsNewRow Then
                ' The start date read back from the cell is the only key used to find the bound
                ' item.
                Dim startValue = Date.Parse(row.Cells(colStart.Name).Value)
                ' Single throws if no item or more than one item has this date, so it depends on
                ' start dates staying unique, which the validation enforces.
                Dim curRascenka = _scaleRascenkaList.Single(Function(q) q.Start = startValue)
                _scaleRascenkaList.Remove(curRascenka)
            End If
        End If
    End Sub

    Private Sub dgv_CellValidating(sender As System.Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgv.CellValidating
        If (_isCellEdit) Then
            If (e.ColumnIndex = colStart.Index) Then
                Try
                    Dim newStart = Date.Parse(e.FormattedValue)
                    ' A date already held by any other row is rejected.
                    Dim editedItem = dgv.Rows(e.RowIndex).DataBoundItem
                    ' The ReferenceEquals test leaves out the edited item itself, so confirming a
                    ' row's unchanged date is not counted as a duplicate.
                    Dim rowCount = _scaleRascenkaList.Where(Function(q) q.Start = newStart AndAlso Not Object.ReferenceEquals(q, editedItem)).Count
                    If (rowCount >= 1) Then
                        Misc.WarningMsg(My.Resources.messages.PmScaleRascenka_DublicateStart)
                        e.Cancel = True
                    End If
                Catch ex As Exception
                    Misc.ErrorMsg(My.Resources.messages.PmScaleRascenka_DateNotValid)
                    e.Cancel = True
                End Try
            Else
                Try
                    ' The parsed value is not kept. The parse only tests the text, so text that
                    ' does not parse, such as an empty cell, is rejected.
                    Dim newValue = Double.Parse(e.FormattedValue)
                Catch ex As Exception
                    Misc.ErrorMsg(My.Resources.messages.PmScaleRascenka_DoubleNotValid)
                    e.Cancel = True
                End Try
            End If

            ' One check per accepted edit. A rejected value is checked again. The next CellBeginEdit re-arms it.
            If Not e.Cancel Then _isCellEdit = False
        End If
    End Sub

    Private Sub dgv_CellBeginEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgv.CellBeginEdit
        _isCellEdit = True
    End Sub

End Class
