' Renders one Project task and its eligible child tasks as nested grid rows, and writes computed
' quantities back into the project while doing so. Each child becomes a row under a row for the
' task. That child's unflagged assignments go into a further nested row, and its flagged
' assignment supplies its quantity, rate and cost cells. The task's own row is filled only after
' the child loop, so it picks up values the loop copied into the task. The optional SubRow decides
' whether the task row goes at the grid root or under another row.
Imports ConstructionProject.SmetaRollUpManager
Imports Microsoft
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calling this mutates the project as well as the grid: Number16, Number17 and Number20 of
    ''' children and the task, Number17 of flagged assignments, and the task's Text30 are
    ''' overwritten.
    ''' </summary>
    Private Shared Sub MultiContractSMR_Task(TaskGrid As WinFrame.WinGrid.WinGrid, task_ As MSProject.Task, Optional SubRow As WinFrame.WinGrid.GridRow = Nothing)
        Dim proj As MSProject.Project = task_.Parent
        Dim ParentRow As WinFrame.WinGrid.GridRow = TaskGrid.NewRow
        Dim WorkRow As WinFrame.WinGrid.GridRow
        Dim Assg As MSProject.Assignment
        Dim NestedRow As WinFrame.WinGrid.NestedGridRow
        Dim Perf As Double
        For Each subtask As MSProject.Task In task_.OutlineChildren
            ' Only automatically scheduled, active, non-summary children whose Text29 passes
            ' CheckInStr against the CON/СМР/БМР list get a row; all others are skipped without a
            ' trace in the grid.
            If subtask IsNot Nothing AndAlso
               Not subtask.Manual AndAlso
               subtask.Active AndAlso
               DALREBEX_Main.CheckInStr("CON,СМР,БМР", subtask.Text29) AndAlso
               Not subtask.Summary Then
                WorkRow = TaskGrid.NewRow
                WorkRow.SetCellValue(TaskGrid.Columns("Main"), subtask.Flag20)
                WorkRow.SetCellValue(TaskGrid.Columns("TaskName"), subtask.Name)
                WorkRow.SetCellValue(TaskGrid.Columns("CodeName"), subtask.Text20)
                WorkRow.SetCellValue(TaskGrid.Columns("Measure"), subtask.Text30)
                ' This is a preliminary value taken from the parent task; it is replaced below
                ' whenever the child has a flagged assignment or a stored Number20 with a nonzero
                ' duration.
                WorkRow.SetCellValue(TaskGrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")
                ' Duration is in minutes, so dividing by HoursPerDay*60 gives days, e.g. 2400 /
                ' (8*60) = 5.
                WorkRow.SetCellValue(TaskGrid.Columns("Duration"), Format(subtask.Duration / (proj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}"))
                WorkRow.SetCellValue(TaskGrid.Columns("TaskID"), subtask.UniqueID)
                WorkRow.SetCellValue(TaskGrid.Columns("Start"), subtask.Start)
                WorkRow.SetCellValue(TaskGrid.Columns("Finish"), subtask.Finish)

                ' A zero percentage leaves the Progress cell empty rather than showing 0%.
                If Not subtask.PhysicalPercentComplete = 0 Then
                    WorkRow.SetCellValue(TaskGrid.Columns("Progress"), CDbl(subtask.PhysicalPercentComplete / 100))
                End If

                WorkRow.SetCellValue(TaskGrid.Columns("ContractsIN"), subtask.OutlineCode10)
                WorkRow.SetCellValue(TaskGrid.Columns("ContractsOUT"), subtask.OutlineCode9)

                ' The nested row is created before the loop but attached at the end only if at
                ' least one unflagged assignment was added to it.
                NestedRow = GreateNewNestedRow()
                Dim NestedAdd = False
                Dim MultiSubComtNamed = False
                For Each Assg In subtask.Assignments
                    ' If several assignments are flagged, each overwrites the same cells and
                    ' fields, so the last one in the collection wins.
                    If Assg.Flag20 Then
                        subtask.Number20 = Math.Round(Assg.Work, 4)
                        subtask.Number16 = Math.Round(Assg.ActualWork, 4)
                        WorkRow.SetCellValue(TaskGrid.Columns("FValue"), subtask.Number20)
                        If subtask.Number16 <> 0 Then
                            WorkRow.SetCellValue(TaskGrid.Columns("FactFValue"), $"{subtask.Number16:F2} {subtask.Text30}")
                        End If

                        If Not subtask.Duration = 0 Then
                            ' Rate per day is work divided by duration in days, e.g. with 8 hours
                            ' per day, Work 4800 and Duration 2400 gives 480*4800/2400 = 960; a
                            ' zero duration yields 0 instead of dividing by zero.
                            Perf = Math.Round((DALREBEX_Main.CurPj.HoursPerDay * 60 * Assg.Work) / subtask.Duration, 4)
                        Else
                            Perf = 0
                        End If
                        Assg.Number17 = Perf
                        subtask.Number17 = Perf
                        ' When the assignment's task is itself flagged, its work also becomes the
                        ' parent's quantity, and the rate is recomputed against the parent's own
                        ' duration.
                        If Assg.Task.Flag20 Then
                            task_.Number20 = Math.Round(Assg.Work, 4)
                            ParentRow.SetCellValue(TaskGrid.Columns("FValue"), task_.Number20)

                            If Not task_.Duration = 0 Then
                                task_.Number17 = Math.Round((DALREBEX_Main.CurPj.HoursPerDay * 60 * Assg.Work) / task_.Duration, 4)
                            Else
                                task_.Number17 = 0
                            End If
                            task_.Text30 = subtask.Text30
                            ParentRow.SetCellValue(TaskGrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")

                            task_.Number16 = Math.Round(Assg.ActualWork, 4)
                            If Not task_.Number16 = 0 Then
                                ParentRow.SetCellValue(TaskGrid.Columns("FactFValue"), $"{task_.Number16:F2} {task_.Text30}")
                            End If
                        End If

                        ' This overwrites the preliminary Performance set earlier, now using this
                        ' assignment's rate and the child's unit.
                        WorkRow.SetCellValue(TaskGrid.Columns("Performance"), $"{CStr(Perf)} {subtask.Text30}/{DALREBEX_Constants.d}")
                        WorkRow.SetCellValue(TaskGrid.Columns("Subcontractor"), Assg.ResourceName)
                        WorkRow.SetCellValue(TaskGrid.Columns("AssgID"), Assg.Index)
                        WorkRow.SetCellValue(TaskGrid.Columns("ItemCostIN"), $"{Format(Assg.Cost2, PPInterop.FormatCurrency)}/{subtask.Text30}")
                        If Not Assg.Cost8 = 0 Then
                            ' The margin is 1 - (Cost5 + Number15) / Cost8, rounded to 4 places
                            ' and shown with 2 decimals, e.g. (800 + 100) / 1000 gives 10.00%; a
                            ' zero Cost8 leaves the cell blank.
                            WorkRow.SetCellValue(TaskGrid.Columns("MarginAdd"), FormatPercent(Math.Round(1 - ((Assg.Cost5 + Assg.Task.Number15) / Assg.Cost8), 4), 2))
                        End If
                        WorkRow.SetCellValue(TaskGrid.Columns("ItemCostOUT"), $"{Format(Assg.Cost3, PPInterop.FormatCurrency)}/{subtask.Text30}")
                        WorkRow.SetCellValue(TaskGrid.Columns("CostIN"), Format(Assg.Cost5, PPInterop.FormatCurrency))
                        WorkRow.SetCellValue(TaskGrid.Columns("CostOUT"), Format(Assg.Cost8, PPInterop.FormatCurrency))

                        If Not Assg.Cost4 = 0 Then
                            WorkRow.SetCellValue(TaskGrid.Columns("FactCostIN"), Format(Assg.Cost4, PPInterop.FormatCurrency))
                        End If
                        If Not Assg.Cost7 = 0 Then
                            WorkRow.SetCellValue(TaskGrid.Columns("FactCostOUT"), Format(Assg.Cost7, PPInterop.FormatCurrency))
                        End If
                        MultiSubComtNamed = True
                    Else
                        ' Any assignment without Flag20 is listed in the nested row instead of
                        ' filling the child's own cells.
                        AddNestedRow(NestedRow, Assg)
                        NestedAdd = True
                    End If
                Next
                ' Without a flagged assignment the row falls back to the child's stored Number20,
                ' Cost2 and Cost3, and is marked as having no subcontractor and grayed out.
                If Not MultiSubComtNamed Then
                    If Not subtask.Number20 = 0 Then
                        WorkRow.SetCellValue(TaskGrid.Columns("FValue"), subtask.Number20)
                        If Not subtask.Duration = 0 Then
                            ' This uses the same per-day formula as above, but on the stored
                            ' Number20, and only when the duration is nonzero.
                            WorkRow.SetCellValue(TaskGrid.Columns("Performance"), $"{Math.Round(DALREBEX_Main.CurPj.HoursPerDay * 60 * subtask.Number20 / subtask.Duration, 4)} {subtask.Text30}/{DALREBEX_Constants.d}")
                        End If
                    End If
                    If Not subtask.Cost2 = 0 Then
                        WorkRow.SetCellValue(TaskGrid.Columns("ItemCostIN"), $"{Format(subtask.Cost2, PPInterop.FormatCurrency)}/{subtask.Text30}")
                    End If
                    If Not subtask.Cost3 = 0 Then
                        WorkRow.SetCellValue(TaskGrid.Columns("ItemCostOUT"), $"{Format(subtask.Cost3, PPInterop.FormatCurrency)}/{subtask.Text30}")
                    End If
                    WorkRow.Cells(TaskGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                    WorkRow.Cells(TaskGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                    WorkRow.SetCellValue(TaskGrid.Columns("Subcontractor"), DALREBEX_Constants.NotAssigned)
                    SetRowGrayed(WorkRow)
                End If
                If NestedAdd Then
                    WorkRow.NestedRows.Add(NestedRow)
                End If
                ' The child row is attached even when it had no assignments at all, in which case
                ' it takes the unassigned branch above.
                ParentRow.NestedRows.Add(WorkRow)
                NestedRow = Nothing
                WorkRow = Nothing
            End If
        Next

        ' The parent's cells are written here, after the loop, so Measure and the unit suffixes
        ' use the Text30 that a flagged child may have copied into the task.
        ParentRow.SetCellValue(TaskGrid.Columns("Main"), task_.Flag20)
        ParentRow.SetCellValue(TaskGrid.Columns("TaskName"), task_.Name)
        ParentRow.SetCellValue(TaskGrid.Columns("Measure"), task_.Text30)
        ParentRow.SetCellValue(TaskGrid.Columns("Duration"), Format(task_.Duration / (proj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}"))
        ParentRow.SetCellValue(TaskGrid.Columns("TaskID"), task_.UniqueID)
        ParentRow.SetCellValue(TaskGrid.Columns("Start"), task_.Start)
        ParentRow.SetCellValue(TaskGrid.Columns("Finish"), task_.Finish)
        ParentRow.SetCellValue(TaskGrid.Columns("ItemCostIN"), $"{Format(task_.Cost2, PPInterop.FormatCurrency)}/{task_.Text30}")
        If Not task_.Cost8 = 0 Then
            ParentRow.SetCellValue(TaskGrid.Columns("MarginAdd"), FormatPercent(Math.Round(1 - ((task_.Cost5 + task_.Number15) / task_.Cost8), 4), 2))
        End If

        ParentRow.SetCellValue(TaskGrid.Columns("ItemCostOUT"), $"{Format(task_.Cost3, PPInterop.FormatCurrency)}/{task_.Text30}")
        ParentRow.SetCellValue(TaskGrid.Columns("CostIN"), Format(task_.Cost5, PPInterop.FormatCurrency))
        ParentRow.SetCellValue(TaskGrid.Columns("CostOUT"), Format(task_.Cost8, PPInterop.FormatCurrency))

        If Not task_.PhysicalPercentComplete = 0 Then
            ParentRow.SetCellValue(TaskGrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
        End If

        If Not task_.Cost4 = 0 Then
            ParentRow.SetCellValue(TaskGrid.Columns("FactCostIN"), Format(task_.Cost4, PPInterop.FormatCurrency))
        End If
        If Not task_.Cost7 = 0 Then
            ParentRow.SetCellValue(TaskGrid.Columns("FactCostOUT"), Format(task_.Cost7, PPInterop.FormatCurrency))
        End If

        ' With no SubRow the task becomes a top-level grid row; otherwise it nests under the given
        ' row, which lets a caller build deeper hierarchies.
        If SubRow Is Nothing Then
            TaskGrid.Rows.Add(ParentRow)
        Else
            SubRow.NestedRows.Add(ParentRow)
        End If
        ParentRow = Nothing
    End Sub
End Class
