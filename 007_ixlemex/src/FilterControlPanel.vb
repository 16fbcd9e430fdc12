''' <summary>
''' Edits the rows of the FilterBuilder set through ControlledFilter from its buttons, each acting
''' at its CurrentRow and doing nothing when there is no filter or no current row. Cut and copy keep
''' only a reference to the current row in copyedRow, and cut also removes that row from the grid.
''' Paste checks the stored row's Index: a cut row is out of the grid, so its Index is -1 and the
''' row object itself goes back in above the current row. Otherwise a new row is inserted there and
''' its cells are copied by column index. Once pasted, a cut row is in the grid again, so later
''' pastes copy its values.
''' </summary>
Public Class FilterControlPanel

    Dim filter As FilterBuilder = Nothing

    Public Property ControlledFilter() As FilterBuilder
        Get
            Return filter
        End Get
        Set(ByVal value As FilterBuilder)
            filter = value
        End Set
    End Property

    Dim copyedRow As DataGridViewRow = Nothing

    Private Sub FilterControlPanel_CutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterControlPanel_CutButton.Click

        If Not filter Is Nothing Then

            If Not (filter.CurrentRow Is Nothing) Then
                copyedRow = filter.CurrentRow
                filter.Rows.Remove(filter.CurrentRow)
            End If

        End If

    End Sub

    Private Sub FilterControlPanel_CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterControlPanel_CopyButton.Click

        If Not filter Is Nothing Then

            If Not (filter.CurrentRow Is Nothing) Then
                copyedRow = filter.CurrentRow
            End If

        End If

    End Sub

    Private Sub FilterControlPanel_PastButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterControlPanel_PastButton.Click

        If Not filter Is Nothing Then

            If Not (filter.CurrentRow Is Nothing) AndAlso Not (copyedRow Is Nothing) Then
                If copyedRow.Index = -1 Then
                    filter.Rows.Insert(filter.CurrentRow.Index, copyedRow)
                Else
                    Dim index As Integer = filter.CurrentRow.Index
                    filter.Rows.Insert(index, 1)
                    Dim pastedRow As DataGridViewRow = filter.Rows(index)
                    For Each cell As DataGridViewCell In pastedRow.Cells
                        cell.Value = copyedRow.Cells(cell.ColumnIndex).Value
                    Next
                End If
            End If

        End If


    End Sub

    Private Sub FilterControlPanel_InsRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterControlPanel_InsRowButton.Click

        If Not filter Is Nothing Then
            If Not (filter.CurrentRow Is Nothing) Then
                filter.Rows.Insert(filter.CurrentRow.Index, 1)
            End If
        End If

    End Sub

    Private Sub FilterControlPanel_RemoveRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterControlPanel_RemoveRowButton.Click

        If Not filter Is Nothing Then
            If Not (filter.CurrentRow Is Nothing) Then
                filter.Rows.Remove(filter.CurrentRow)
            End If
        End If

    End Sub
End Class
