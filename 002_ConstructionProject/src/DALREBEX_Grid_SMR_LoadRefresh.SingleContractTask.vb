' Builds one grid row from a Microsoft Project task for the contract grid and adds it to the grid
' or under a parent row. A flagged material assignment supplies the row's quantity, performance
' and cost cells, and the task's stored fields are updated to match. Other non-cost assignments go
' into a nested row attached beneath the task row. When no flagged material assignment exists, the
' task's own stored values fill the row instead, and it is shown grayed with an unassigned
' subcontractor.
Imports System.Drawing
Imports System.Windows.Forms
Imports WinFrame.WinGrid

Imports Microsoft.Office.Interop
Imports ConstructionProject.DALREBEX_Constants

Partial Public Class DALREBEX_Grid_SMR_LoadRefresh

    Private Shared Sub SingleContractSMR_Task(ByVal SGrid As WinGrid, ByVal task_ As MSProject.Task, Optional ByVal SubRow As GridRow = Nothing)
        Dim ass As MSProject.Assignment, Gr As NestedGridRow, Row As GridRow, perMinute As Double, TaskPj As MSProject.Project
        Dim FirstMatRowFound As Boolean = False, SingleNestedRowAdded As Boolean = False
        ' Only active, automatically scheduled tasks that are not external produce a row; any
        ' other task, or Nothing, leaves the grid unchanged.
        If task_ IsNot Nothing AndAlso task_.Active AndAlso Not task_.Manual AndAlso Not task_.ExternalTask Then
            ' Assignment change handling is switched off during the rate table check and turned
            ' back on afterwards, but only if it was on to begin with.
            Dim allow As Boolean = AsgBeforeChangeEventAllow
            If allow Then
                AsgBeforeChangeEventAllow = False
            End If
            DALREBEX_Main.RateTableChangesCheckAndUpdate(task_)
            If allow Then
                AsgBeforeChangeEventAllow = True
            End If
            ' The nested row is created first, but it is attached only if at least one assignment
            ' is added to it.
            Gr = GreateNewNestedRow()
            Row = SGrid.NewRow()
            TaskPj = task_.Parent : FirstMatRowFound = False : SingleNestedRowAdded = False
            Row.SetCellValue(SGrid.Columns("Main"), task_.Flag20)
            Row.SetCellValue(SGrid.Columns("TaskName"), task_.Name)
            Row.SetCellValue(SGrid.Columns("CodeName"), task_.Text20)
            Row.SetCellValue(SGrid.Columns("Measure"), task_.Text30)
            ' This reads the stored Number17 value; the flagged material assignment or the
            ' fallback block may replace it later.
            Row.SetCellValue(SGrid.Columns("Performance"), String.Format("{0} {1}/{2}", task_.Number17, task_.Text30, d))
            ' Duration is held in minutes, so dividing by minutes per day gives days: 4800 minutes
            ' at 8 hours per day is 4800 / 480 = 10.
            Row.SetCellValue(SGrid.Columns("Duration"), Format(task_.Duration / (TaskPj.HoursPerDay * 60), String.Format("#,###,###.## {0}", d)))
            Row.SetCellValue(SGrid.Columns("TaskID"), task_.UniqueID)
            Row.SetCellValue(SGrid.Columns("Start"), task_.Start)
            Row.SetCellValue(SGrid.Columns("Finish"), task_.Finish)
            If task_.Flag14 Then Row.SetCellValue(SGrid.Columns("ItemCostINdetailed"), True)
            If task_.Flag15 Then Row.SetCellValue(SGrid.Columns("ItemCostOUTdetailed"), True)
            ' Percent complete is stored as 0 to 100 and written here as a fraction, so 45 becomes
            ' 0.45.
            If task_.PhysicalPercentComplete <> 0 Then Row.SetCellValue(SGrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
            If task_.Number15 <> 0 Then Row.SetCellValue(SGrid.Columns("Procure"), Format(task_.Number15, PPInterop.FormatCurrency()))
            If task_.Number19 <> 0 Then Row.SetCellValue(SGrid.Columns("ActsIN"), Format(task_.Number19, PPInterop.FormatCurrency()))
            If task_.Number18 <> 0 Then Row.SetCellValue(SGrid.Columns("ActsOUT"), Format(task_.Number18, PPInterop.FormatCurrency()))
            Row.SetCellValue(SGrid.Columns("ContractsIN"), task_.OutlineCode10)
            Row.SetCellValue(SGrid.Columns("ContractsOUT"), task_.OutlineCode9)
            For Each ass In task_.Assignments
                ' If several assignments are flagged materials, each one overwrites the row cells
                ' and task fields, so the last one wins. Cost resources are skipped entirely.
                If ass.Flag20 AndAlso ass.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                    task_.Number20 = Math.Round(ass.Work / DALREBEX_Main.WorkScaler, 6) 'Work exp with Fixed Value
                    task_.Number16 = Math.Round(ass.ActualWork / DALREBEX_Main.WorkScaler, 6) 'Actual Work
                    Row.SetCellValue(SGrid.Columns("FValue"), Format(task_.Number20, "#,###,##0.0###"))
                    If task_.Number16 <> 0 Then Row.SetCellValue(SGrid.Columns("FactFValue"), String.Format("{0} {1}", Format(task_.Number16, "#,###,##0.0###"), task_.Text30))
                    If Not task_.Duration = 0 Then
                        ' Zero duration gives 0 instead of dividing. Work 12000 (quantity 200) over
                        ' 4800 min at 8 h/day gives 480 * 12000 / (60 * 4800) = 20 per day.
                        perMinute = Math.Round((DALREBEX_Main.CurPj.HoursPerDay * 60 * ass.Work) / (DALREBEX_Main.WorkScaler * task_.Duration), 4)
                    Else
                        perMinute = 0
                    End If
                    ' Despite its name, this value is quantity per working day, and it is written
                    ' to both the task and the assignment.
                    task_.Number17 = perMinute 'Work per minute
                    ass.Number17 = perMinute
                    Row.SetCellValue(SGrid.Columns("Performance"), String.Format("{0} {1}/{2}", CStr(perMinute), task_.Text30, d))
                    Row.SetCellValue(SGrid.Columns("Subcontractor"), ass.ResourceName)
                    Row.SetCellValue(SGrid.Columns("AssgID"), ass.Index)
                    Row.SetCellValue(SGrid.Columns("ItemCostIN"), String.Format("{0}/{1}", Format(CDbl(ass.Cost2), PPInterop.FormatCurrency()), task_.Text30))
                    ' The margin is one minus the combined cost (Cost5 plus the task's Number15)
                    ' over Cost8. For example, 700 plus 100 over 1000 gives 0.2, shown as 20.00%.
                    ' The cell is skipped when Cost8 is zero, which avoids dividing by zero.
                    If CDbl(ass.Cost8) <> 0 Then Row.SetCellValue(SGrid.Columns("MarginAdd"), FormatPercent(Math.Round(1 - (CDbl(ass.Cost5) + ass.Task.Number15) / CDbl(ass.Cost8), 4), 2))
                    Row.SetCellValue(SGrid.Columns("ItemCostOUT"), String.Format("{0}/{1}", Format(CDbl(ass.Cost3), PPInterop.FormatCurrency()), task_.Text30))
                    Row.SetCellValue(SGrid.Columns("CostIN"), Format(CDbl(ass.Cost5), PPInterop.FormatCurrency()))
                    Row.SetCellValue(SGrid.Columns("CostOUT"), Format(CDbl(ass.Cost8), PPInterop.FormatCurrency()))
                    If CDbl(ass.Cost4) <> 0 Then
                        Row.SetCellValue(SGrid.Columns("FactCostIN"), Format(CDbl(ass.Cost4), PPInterop.FormatCurrency()))
                    End If
                    If CDbl(ass.Cost7) <> 0 Then
                        Row.SetCellValue(SGrid.Columns("FactCostOUT"), Format(CDbl(ass.Cost7), PPInterop.FormatCurrency()))
                    End If
                    FirstMatRowFound = True
                    ' Task flags are copied onto the assignment only when they are set; a cleared
                    ' task flag never clears the assignment's flag.
                    If task_.Flag14 Then
                        ass.Flag14 = True
                    End If
                    If task_.Flag15 Then
                        ass.Flag15 = True
                    End If
                ElseIf Not ass.ResourceType = MSProject.PjResourceTypes.pjResourceTypeCost Then
                    AddNestedRow(Gr, ass)
                    SingleNestedRowAdded = True
                End If
            Next
            If Not FirstMatRowFound Then
                ' With no flagged material assignment, the quantity comes from Number20, which an
                ' earlier load may have saved.
                If Not task_.Number20 = 0 Then 'exception SoFarTask exp
                    If Not task_.Duration = 0 Then
                        perMinute = Math.Round((task_.Number20 * 60 * DALREBEX_Main.CurPj.HoursPerDay) / task_.Duration, 4)
                    Else
                        ' Unlike the zero-duration case above, this path stores 1 instead of 0.
                        perMinute = 1
                    End If
                    ' Number17 is written only when it differs, so an unchanged task gets no field
                    ' update.
                    If Not task_.Number17.Equals(perMinute) Then task_.Number17 = perMinute
                    Row.SetCellValue(SGrid.Columns("FValue"), task_.Number20)
                    If Not task_.Duration = 0 Then
                        ' The Performance cell is left at its earlier value when duration is zero,
                        ' even though Number17 was set to 1.
                        Row.SetCellValue(SGrid.Columns("Performance"), String.Format("{0} {1}/{2}", Math.Round((DALREBEX_Main.CurPj.HoursPerDay * 60 * task_.Number20) / task_.Duration, 4), task_.Text30, d))
                    End If
                End If
                If Not task_.Cost2 = 0 Then Row.SetCellValue(SGrid.Columns("ItemCostIN"), String.Format("{0}/{1}", Format(task_.Cost2, PPInterop.FormatCurrency()), task_.Text30))
                If Not task_.Cost3 = 0 Then Row.SetCellValue(SGrid.Columns("ItemCostOUT"), String.Format("{0}/{1}", Format(task_.Cost3, PPInterop.FormatCurrency()), task_.Text30))
                Row.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                Row.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                ' The subcontractor cell is highlighted as unassigned, and the form's flag records
                ' that at least one such task exists.
                Row.SetCellValue(SGrid.Columns("Subcontractor"), NotAssigned)
                SetRowGrayed(Row)
                ' The grid must sit on a DALREBEX_Grid_SMR form, or the cast fails.
                If Not CType(SGrid.FindForm, DALREBEX_Grid_SMR).SubConNotAssignedTaskExist Then
                    CType(SGrid.FindForm, DALREBEX_Grid_SMR).SubConNotAssignedTaskExist = True
                End If
            End If
            ' Non-material assignments appear only as nested rows under the task row.
            If SingleNestedRowAdded Then Row.NestedRows.Add(Gr)
            ' With no parent row, the row goes at the top level; otherwise it nests under the
            ' given row.
            If SubRow Is Nothing Then
                SGrid.Rows.Add(Row)
            Else
                SubRow.NestedRows.Add(Row)
            End If
        End If
    End Sub

End Class
