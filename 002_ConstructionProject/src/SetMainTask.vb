''' <summary>
''' Lets the user pick one non-summary child of SummaryTask as its main task; the caller must set
''' SummaryTask before the form loads. On load, the grid is filled with the child tasks. Clicking a
''' row's first cell selects that task and clears the other rows, so only one can be chosen. Set
''' writes True to the chosen task's Flag20. The caller can read MainTask after close, and Cancel
''' sets it to Nothing.
''' </summary>
Public Class SetMainTask
    Public SummaryTask As Microsoft.Office.Interop.MSProject.Task
    Public MainTask As Microsoft.Office.Interop.MSProject.Task
    Dim DGVchangesAllowed As Boolean

    Private Sub SetMainTask_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If any child is itself a summary task, the list is dropped entirely and the user is
        ' warned.
        If DGV_Load() Then
            DataGridView1_TaskList.Rows.Clear()
            MsgBox(My.Resources.DALREBEXLoc_messages.SetMainTask, MsgBoxStyle.Exclamation)
        End If

        Button1_Set.Enabled = False

        Text = String.Format(My.Resources.DALREBEXLoc_messages.SetMainTask_text, SummaryTask.Name)
        AutoSize = False
        AutoScaleMode = AutoScaleMode.Dpi
        SplitContainer1.AutoScaleMode = AutoScaleMode.Inherit

        Dim dgvWidth As Integer = 0

        For Each col As DataGridViewColumn In DataGridView1_TaskList.Columns
            If col.Visible Then dgvWidth += col.Width
        Next

        ' The row-header width is added so that Panel1 fits the whole grid without a horizontal
        ' scrollbar.
        dgvWidth += DataGridView1_TaskList.TopLeftHeaderCell.Size.Width

        SplitContainer1.SplitterDistance = dgvWidth + SplitContainer1.SplitterWidth + 4
        SplitContainer1.Panel1MinSize = dgvWidth

        DataGridView1_TaskList.ScrollBars = ScrollBars.Vertical

        ' This is the DPI scale relative to 96. At 144 DPI the ratio is 1.5, so Panel2MinSize is
        ' scaled and the minimum height becomes 525.
        Dim ratio As Decimal = CurrentAutoScaleDimensions.Width / 96.0F
        MinimumSize = New Size(Convert.ToInt32(dgvWidth + SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize * ratio + 16),
                               Convert.ToInt32(350 * ratio))
        Width = MinimumSize.Width
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub Button1_Set_Click(sender As Object, e As EventArgs) Handles Button1_Set.Click
        If MainTask Is Nothing Then
            If MsgBox(My.Resources.DALREBEXLoc_messages.SetMainTask_noth, MsgBoxStyle.YesNo) = vbYes Then Me.Close()
        Else
            MainTask.Flag20 = True

            Me.Close()
        End If
    End Sub

    Private Sub DDGV_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1_TaskList.CellClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim flg As Boolean
            ' The cell's value is toggled, so clicking a selected row deselects it.
            flg = Not DataGridView1_TaskList.Rows(e.RowIndex).Cells("Main").Value
            DataGridView1_TaskList.Rows.Item(e.RowIndex).Cells("Main").Value = flg

            If flg Then
                ' The task is looked up by the ID stored in the TaskID cell of the owning
                ' project's task collection.
                MainTask = CType(SummaryTask.Parent, Microsoft.Office.Interop.MSProject.Project).Tasks.Item(CLng(DataGridView1_TaskList.Rows(e.RowIndex).Cells("TaskID").Value))

                For Each row As DataGridViewRow In DataGridView1_TaskList.Rows
                    If row.Index <> e.RowIndex Then
                        row.Cells("Main").Value = False
                    End If
                Next
                Button1_Set.Enabled = True
            Else
                MainTask = Nothing
                Button1_Set.Enabled = False
            End If
        End If
    End Sub

    Private Function DGV_Load() As Boolean
        Dim flag As Boolean = False

        DGVchangesAllowed = False

        For Each tsk As Microsoft.Office.Interop.MSProject.Task In SummaryTask.OutlineChildren
            If tsk IsNot Nothing Then
                If Not tsk.Summary Then
                    ' Values follow the column order: Main flag, name, Number20, Text30, ID.
                    DataGridView1_TaskList.Rows.Add(tsk.Flag20, tsk.Name, tsk.Number20, tsk.Text30, tsk.ID)
                Else
                    ' The loop stops at the first summary child, leaving the grid partly filled
                    ' until Load clears it.
                    flag = True : Exit For
                End If
            End If
        Next

        DGVchangesAllowed = True

        Return flag
    End Function

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        MainTask = Nothing
        Me.Close()
    End Sub

End Class
