' Keeps a grid of project tasks in step with the open project. Cell edits are written back to the
' tasks, and refreshes walk the grid rows and update them from the tasks. Edits and refreshes both
' clear DALREBEX_Handlers.AsgBeforeChangeEventAllow while they run, set it back only if it was set
' before, and wrap their project changes in one undo transaction. TaskGridRefresh visits the
' top-level rows and hands summary rows to SGridRowResfresh, which descends through nested rows
' recursively. Each row is matched to its task by the unique ID in its TaskID column.
Imports WinFrame
Imports WinFrame.WinGrid
Imports Microsoft.Office.Interop


Partial Class SmetaRollUpManager
    Inherits Form

    ''' <summary>
    ''' Recolors cells unless they are already marked: cells with a LavenderBlush, LightYellow or
    ''' Pink background keep it, and DarkRed text keeps its color.
    ''' </summary>
    Private Shared Sub SetRowNormalColors(Row As GridRow, ByVal forecolor As Color, ByVal backcolor As Color)
        For Each c As GridCell In Row.Cells
            If c.BackColor <> Color.LavenderBlush AndAlso c.BackColor <> Color.LightYellow AndAlso c.BackColor <> Color.Pink Then
                c.BackColor = backcolor
            End If
            If c.ForeColor <> Color.DarkRed Then
                c.ForeColor = forecolor
            End If
        Next
    End Sub

    Private Sub wgProject_AfterEdit(sender As Object, e As GridAfterEditEventArgs) Handles wgProject.AfterEdit
        Dim needResetEventEn = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If needResetEventEn Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Me.Cursor = Cursors.WaitCursor

        Try
            Dim undoID As Guid = Guid.NewGuid
            ' The undo entry is named after the edited column, so each grid edit is a single undo
            ' step in the project.
            DALREBEX_Main.CurPj.Application.OpenUndoTransaction(DALREBEX_Constants.undo_smr_prfx + e.Column.DataPropertyName, undoID)
            Try
            If e.Column.DataPropertyName = TaskName.DataPropertyName Then

                'rename task
                Dim newTskNameTrimmed As String = Misc.ReplaceForbiddenSymbolsForTaskname(e.Value.ToString, " ")
                If Not String.IsNullOrEmpty(newTskNameTrimmed) Then
                    Dim oTask As MSProject.Task = DALREBEX_Main.CurPj.Tasks.UniqueID(CInt(e.Row.GetCellValue(TaskID)))
                    e.Value = newTskNameTrimmed
                    oTask.Name = newTskNameTrimmed
                Else
                    e.Cancel = True
                End If
            End If
            Finally
                DALREBEX_Main.CurPj.Application.CloseUndoTransaction()
            End Try
        Catch ex As Exception
            ' Errors are only logged here; the cursor and the event flag are still restored below.
            GlobalLogger.Log(String.Format("ERROR pjWinGrid editing in SmetaRollUpManager, editing property '{0}' , --> '{1}'", e.Column.DataPropertyName, ex.Message), $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Err)
        End Try

        Me.Cursor = Cursors.Default
        If needResetEventEn Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub

    ''' <summary>
    ''' Пересоздаёт задачи
    ''' </summary>
    ''' <param name="TaskGrid"></param>
    Friend Shared Sub TaskGridReLoad(TaskGrid As WinGrid)
        ' The rows are cleared, screen updating is turned on and pending messages are processed
        ' before TskListload rebuilds the rows from the project summary task. The earlier
        ' ScreenUpdating value is restored afterwards.
        TaskGrid.Rows.Clear()
        Dim saveRowDraw As Boolean = DALREBEX_Main.CurPj.Application.ScreenUpdating
        DALREBEX_Main.CurPj.Application.ScreenUpdating = True
        System.Windows.Forms.Application.DoEvents()

        TskListload(DALREBEX_Main.CurPj.ProjectSummaryTask, TaskGrid)
        DALREBEX_Main.CurPj.Application.ScreenUpdating = saveRowDraw
    End Sub

    Friend Shared Sub TaskGridRefresh(TaskGrid As WinGrid, pj As MSProject.Project)
        Dim needResetEventEn = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If needResetEventEn Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Dim undoID As Guid = Guid.NewGuid
        pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_strings.undo_SMRrefr, undoID)

        ' Stamps the current time into Text20 of the project summary task, inside the same undo
        ' transaction.
        pj.ProjectSummaryTask.Text20 = Now.ToString

        Try
            For Each SummaryRow As GridRow In TaskGrid.Rows
                Dim oTask As MSProject.Task = pj.Tasks.UniqueID(CInt(SummaryRow.GetCellValue(TaskGrid.Columns("TaskID"))))
                ' A summary row first has its nested rows refreshed, and then the row itself gets
                ' both RowRefresh1 and RowRefresh2.
                If oTask.Summary Then
                    SGridRowResfresh(TaskGrid, SummaryRow, pj)
                End If
                RowRefresh1(TaskGrid, SummaryRow, oTask, pj)
                RowRefresh2(TaskGrid, SummaryRow, oTask)
            Next
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SGridRefreshEx)
        End Try

        pj.Application.CloseUndoTransaction()
        If needResetEventEn Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub

    Private Shared Sub SGridRowResfresh(TaskGrid As WinGrid, SummaryRow As GridRow, pj As MSProject.Project)
        For Each Row As GridRow In SummaryRow.NestedRows
            Dim taskId As Long
            ' Nested rows whose TaskID cell does not parse as a number are skipped.
            If Long.TryParse(Row.GetCellValue(TaskGrid.Columns("TaskID")), taskId) = False Then
                Continue For
            End If

            Dim oTask As MSProject.Task = pj.Tasks.UniqueID(taskId)
            RowRefresh1(TaskGrid, Row, oTask, pj)

            ' For example, take a row with a leaf child A and a summary child B that holds leaf C.
            ' A gets RowRefresh1 and RowRefresh2. B gets RowRefresh1 and then recursion, where C
            ' gets both.
            If oTask.Summary Then
                SGridRowResfresh(TaskGrid, Row, pj)
            Else
                RowRefresh2(TaskGrid, Row, oTask)
            End If
        Next
    End Sub


End Class
