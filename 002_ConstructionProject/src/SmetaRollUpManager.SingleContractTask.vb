' Builds one roll-up grid row for a Project task and fills its schedule, volume, cost and contract
' columns from the task's custom fields. A material assignment with Flag20 set supplies the
' volume, performance and cost figures, and these are also written back into the task and
' assignment fields. Other non-cost assignments become nested child rows. With no such material
' assignment, the row uses task-level values, is marked as not assigned and is greyed out. The row
' is then attached to the grid or to a parent row, and CheckAndMarkPjTasks runs on it last.
Imports ConstructionProject.DALREBEX_Constants
Imports ConstructionProject.DALREBEX_Main
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports WinFrame

Partial Friend Class SmetaRollUpManager
    Inherits Form

#Region "Обычные СМР"
    Private Shared Sub SingleContractSMR_Task(TaskGrid As WinFrame.WinGrid.WinGrid, task_ As MSProject.Task, Optional SubRow As WinFrame.WinGrid.GridRow = Nothing)
        ' Only active, automatically scheduled, non-external tasks produce a row; any other task,
        ' or Nothing, is skipped without effect.
        If task_ IsNot Nothing AndAlso task_.Active AndAlso Not task_.Manual AndAlso Not task_.ExternalTask Then
            Dim nestedRow As WinGrid.NestedGridRow = GreateNewNestedRow()
            Dim newRow As WinGrid.GridRow = TaskGrid.NewRow
            Dim prj As MSProject.Project = task_.Parent
            Dim AnyAssigned As Boolean = False
            Dim hasNested As Boolean = False
            newRow.SetCellValue(TaskGrid.Columns("Main"), task_.Flag20)
            newRow.SetCellValue(TaskGrid.Columns("TaskName"), task_.Name)
            newRow.SetCellValue(TaskGrid.Columns("CodeName"), task_.Text20)
            newRow.SetCellValue(TaskGrid.Columns("Measure"), task_.Text30)
            newRow.SetCellValue(TaskGrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")
            ' Duration is in minutes, so dividing by HoursPerDay*60 gives working days; for
            ' example, 4800 minutes at 8 hours per day shows 10.
            newRow.SetCellValue(TaskGrid.Columns("Duration"), Format(task_.Duration / (prj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}"))
            newRow.SetCellValue(TaskGrid.Columns("TaskID"), task_.UniqueID)
            newRow.SetCellValue(TaskGrid.Columns("Start"), task_.Start)
            newRow.SetCellValue(TaskGrid.Columns("Finish"), task_.Finish)
            ' The stored 0–100 percentage becomes a fraction such as 0.45, and a zero value leaves
            ' the cell empty.
            If Not task_.PhysicalPercentComplete = 0 Then newRow.SetCellValue(TaskGrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
            newRow.SetCellValue(TaskGrid.Columns("ContractsIN"), task_.OutlineCode10)
            newRow.SetCellValue(TaskGrid.Columns("ContractsOUT"), task_.OutlineCode9)

            For Each assg As MSProject.Assignment In task_.Assignments
                If assg.Flag20 AndAlso assg.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then 'Проверка на переименованного (субподряда)
                    ' The task takes over the assignment's planned and actual volume, rounded to
                    ' six decimals, so later readers of Number20 and Number16 see the
                    ' subcontracted quantity.
                    task_.Number20 = Math.Round(assg.Work, 6)
                    task_.Number16 = Math.Round(assg.ActualWork, 6)
                    newRow.SetCellValue(TaskGrid.Columns("FValue"), Format(task_.Number20, "#,###,##0.0###"))
                    If Not task_.Number16 = 0 Then newRow.SetCellValue(TaskGrid.Columns("FactFValue"), Format(task_.Number16, "#,###,##0.0###") & " " & task_.Text30)
                    ' Gives daily output as the volume per duration minute times the minutes in a
                    ' day, using CurPj rather than the task's own project. For example, Work 500
                    ' over 4800 minutes at 8 hours per day gives 480*500/4800 = 50; zero duration
                    ' gives 0.
                    Dim dblperf As Double = If(Not task_.Duration = 0, Math.Round(DALREBEX_Main.CurPj.HoursPerDay * 60 * assg.Work / task_.Duration, 4), 0)
                    task_.Number17 = dblperf
                    assg.Number17 = dblperf
                    newRow.SetCellValue(TaskGrid.Columns("Performance"), dblperf & " " & task_.Text30 & "/" & DALREBEX_Constants.d)
                    newRow.SetCellValue(TaskGrid.Columns("Subcontractor"), assg.ResourceName)
                    newRow.SetCellValue(TaskGrid.Columns("AssgID"), assg.Index)
                    newRow.SetCellValue(TaskGrid.Columns("ItemCostIN"), $"{Format(assg.Cost2, PPInterop.FormatCurrency())}/{task_.Text30}")
                    ' Gives the margin as 1 minus (Cost5 plus the task's Number15) over Cost8,
                    ' guarded against division by zero. For example, 800 plus 100 over 1000 shows
                    ' 10.00%.
                    If Not assg.Cost8 = 0 Then newRow.SetCellValue(TaskGrid.Columns("MarginAdd"), FormatPercent(Math.Round(1 - ((assg.Cost5 + assg.Task.Number15) / assg.Cost8), 4), 2))
                    newRow.SetCellValue(TaskGrid.Columns("ItemCostOUT"), $"{Format(assg.Cost3, PPInterop.FormatCurrency())}/{task_.Text30}")
                    newRow.SetCellValue(TaskGrid.Columns("CostIN"), Format(assg.Cost5, PPInterop.FormatCurrency()))
                    newRow.SetCellValue(TaskGrid.Columns("CostOUT"), Format(assg.Cost8, PPInterop.FormatCurrency()))
                    If Not assg.Cost4 = 0 Then newRow.SetCellValue(TaskGrid.Columns("FactCostIN"), Format(assg.Cost4, PPInterop.FormatCurrency()))
                    If Not assg.Cost7 = 0 Then newRow.SetCellValue(TaskGrid.Columns("FactCostOUT"), Format(assg.Cost7, PPInterop.FormatCurrency()))
                    ' Each matching assignment overwrites the same cells, so when there are
                    ' several, the last one in the collection decides the row's values.
                    AnyAssigned = True
                    ' The flags are only ever set to true here and are never cleared on the
                    ' assignment.
                    If task_.Flag14 Then assg.Flag14 = True
                    If task_.Flag15 Then assg.Flag15 = True
                Else
                    ' Cost resources get no nested row; work and material resources without Flag20
                    ' do.
                    If Not assg.ResourceType = MSProject.PjResourceTypes.pjResourceTypeCost Then
                        AddNestedRow(nestedRow, assg)
                        hasNested = True
                    End If
                End If
            Next
            If Not AnyAssigned Then
                If Not task_.Number20 = 0 Then
                    ' With zero duration the stored performance becomes 1, and the Performance
                    ' cell below is then left as filled from Number17 earlier.
                    Dim dblPerf As Double = If(task_.Duration = 0, 1, Math.Round(task_.Number20 * 60 * DALREBEX_Main.CurPj.HoursPerDay / task_.Duration, 4))
                    ' The field is written only when the value differs.
                    If Not task_.Number17.Equals(dblPerf) Then task_.Number17 = dblPerf
                    newRow.SetCellValue(TaskGrid.Columns("FValue"), task_.Number20)
                    If Not task_.Duration = 0 Then newRow.SetCellValue(TaskGrid.Columns("Performance"), $"{Math.Round(DALREBEX_Main.CurPj.HoursPerDay * 60 * task_.Number20 / task_.Duration, 4)} {task_.Text30}/{DALREBEX_Constants.d}")
                End If
                If Not task_.Cost2 = 0 Then newRow.SetCellValue(TaskGrid.Columns("ItemCostIN"), $"{Format(task_.Cost2, PPInterop.FormatCurrency())}/{task_.Text30}")
                If Not task_.Cost3 = 0 Then newRow.SetCellValue(TaskGrid.Columns("ItemCostOUT"), $"{Format(task_.Cost3, PPInterop.FormatCurrency())}/{task_.Text30}")
                ' The Subcontractor cell is highlighted to flag the missing subcontract before the
                ' placeholder text is set.
                newRow.Cells(TaskGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                newRow.Cells(TaskGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                newRow.SetCellValue(TaskGrid.Columns("Subcontractor"), DALREBEX_Constants.NotAssigned)
                SetRowGrayed(newRow)
            End If
            ' The nested container is attached only when at least one child assignment was added,
            ' so tasks without children show no empty sub-grid.
            If hasNested Then newRow.NestedRows.Add(nestedRow)
            If SubRow Is Nothing Then TaskGrid.Rows.Add(newRow) Else SubRow.NestedRows.Add(newRow)

            ' Runs only after the row has been placed in the grid or under its parent.
            CheckAndMarkPjTasks(task_, newRow, TaskGrid)
        End If
    End Sub

#End Region

End Class
