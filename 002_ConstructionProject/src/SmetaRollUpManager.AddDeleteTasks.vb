' Code behind the roll-up form's project grid menu, which adds a summary task and deletes tasks in
' the open MS Project plan (CurPj) while keeping the wgProject grid in step. Both handlers resolve
' the grid row of the first selected cell to a project task through the UniqueID stored in its
' TaskID cell. Adding edits the project and inserts matching grid rows by hand. Deleting instead
' reloads the grid, resynchronises the roll-up dataset and re-marks the estimate positions in
' wgSmeta, in that order.
Imports MSP = Microsoft.Office.Interop.MSProject
Imports WinFrame
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Specialized
Imports Microsoft.Office.Interop
Imports System.Xml.Serialization
Imports UASTransportDataSet.UASTSdsRollUpTableAdapters

Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts a new bold summary row above the selected task, with one indented child task beneath
    ''' it, in both the project and the grid.
    ''' </summary>
    Private Sub AddSummaryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddSummaryToolStripMenuItem.Click
        Dim TrcAllow As Boolean = False
        Try
            Dim row As GridRow = Nothing
            Dim cell As GridCell = Nothing
            If wgProject.SelectedElements.Count > 0 Then
                cell = TryCast(wgProject.SelectedElements(0), GridCell)
                ' A selection inside a nested grid leaves row as Nothing, so the menu item does
                ' nothing.
                If cell IsNot Nothing AndAlso Not cell.Grid.IsNested Then
                    row = cell.ParentRow
                End If
            End If
            If row IsNot Nothing Then
                ' An empty or non-numeric TaskID cell makes CInt throw, which ends in the message
                ' box below.
                Dim tsk As MSP.Task = CurPj.Tasks.UniqueID(CInt(row.GetCellValue(TaskID)))
                If tsk IsNot Nothing Then
                    'здесь нужно запретить выполнение обработчиков измеенения на задании
                    'так как задание будет подчинениным, trace нужно запретить, а потом разрешить
                    TrcAllow = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If TrcAllow Then
                        DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                    End If
                    ' Tasks.Add inserts before the given ID, so the new task takes the selected
                    ' task's place in the plan.
                    Dim SumTsk As MSP.Task = CurPj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, tsk.ID)

                    SumTsk.Text29 = My.Resources.DALREBEXLoc_strings.SMR
                    'строка в таблице
                    Dim sumgrrw As GridRow = wgProject.NewRow
                    sumgrrw.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                    sumgrrw.SetCellValue(TaskID, SumTsk.UniqueID)

                    Dim bf As New Font(wgProject.Font.FontFamily, wgProject.Font.Size, FontStyle.Bold)
                    sumgrrw.Cells(wgProject.Columns("TaskName").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("Duration").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("Start").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("Finish").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("CostIN").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("CostOUT").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("Progress").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("FactCostIN").Index).Font = bf
                    sumgrrw.Cells(wgProject.Columns("FactCostOUT").Index).Font = bf

                    ' tsk.ID is read again here, after the first insertion, so ResTsk lands
                    ' between SumTsk and tsk. OutlineIndent then makes it a subtask of SumTsk.
                    Dim ResTsk As MSP.Task = CurPj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, tsk.ID)
                    ResTsk.OutlineIndent()
                    ResTsk.Text29 = tsk.Text29
                    ' The child starts at 1, and the same value is copied into the FValue column
                    ' below.
                    ResTsk.Number20 = 1
                    'строка в таблице
                    Dim resgrrw As GridRow = wgProject.NewRow
                    resgrrw.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                    resgrrw.SetCellValue(TaskID, ResTsk.UniqueID)
                    resgrrw.SetCellValue(FValue, ResTsk.Number20)
                    ' Insert shifts the selected row down one place, so its Index - 1 now points
                    ' at sumgrrw. For example, if the selected row was at index 3, sumgrrw goes to
                    ' 3 and the selected row moves to 4; 4 - 1 = 3.
                    If cell.ParentRow.ParentRow IsNot Nothing Then
                        cell.ParentRow.ParentRow.NestedRows.Insert(cell.ParentRow.Index, sumgrrw)
                        cell.ParentRow.ParentRow.NestedRows(cell.ParentRow.Index - 1).NestedRows.Add(resgrrw)
                    Else
                        wgProject.Rows.Insert(cell.ParentRow.Index, sumgrrw)
                        sumgrrw.NestedRows.Add(resgrrw)
                    End If
                    If TrcAllow Then
                        DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                    End If
                    ' Other open forms that show this project are refreshed after the edit.
                    DALREBEX_Handlers.OpenedFormsGridUpdate(CurPj)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' This runs again after an exception, so the change handler is never left switched
            ' off. Setting it twice on success has no further effect.
            If TrcAllow Then
                DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            End If
        End Try
    End Sub

    Private Sub DeleteTaskToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteTaskToolStripMenuItem.Click
        Try
            Dim row As GridRow = Nothing
            Dim cell As GridCell = Nothing
            If wgProject.SelectedElements.Count > 0 Then
                cell = TryCast(wgProject.SelectedElements(0), GridCell)
                If cell IsNot Nothing AndAlso Not cell.Grid.IsNested Then
                    row = cell.ParentRow
                End If
            End If
            If row IsNot Nothing Then
                Dim tsk As MSP.Task = CurPj.Tasks.UniqueID(CInt(row.GetCellValue(TaskID)))
                If tsk IsNot Nothing Then
                    ' The two branches differ only in the confirmation text. Deleting a summary
                    ' task in MS Project also removes its subtasks.
                    If tsk.Summary Then
                        If MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_RollUp_SumTaskDelete, tsk.Name), MsgBoxStyle.YesNo, My.Resources.DALREBEXLoc_messages.SMETA_RollUp_TaskDeleteHeader) = MsgBoxResult.Yes Then
                            tsk.Delete()
                            ' The grid is rebuilt from the project rather than by removing rows.
                            ' Marks are cleared before they are recomputed, so no stale position
                            ' stays marked.
                            TaskGridReLoad(wgProject)
                            PjToRollUpDSsynch()
                            ClearAllPositions(wgSmeta.Rows)
                            CheckAndMarkRolledUPsmPositions()
                        End If
                    Else
                        If MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_RollUp_TaskDelete, tsk.Name), MsgBoxStyle.YesNo, My.Resources.DALREBEXLoc_messages.SMETA_RollUp_TaskDeleteHeader) = MsgBoxResult.Yes Then
                            tsk.Delete()
                            TaskGridReLoad(wgProject)
                            PjToRollUpDSsynch()
                            ClearAllPositions(wgSmeta.Rows)
                            CheckAndMarkRolledUPsmPositions()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
