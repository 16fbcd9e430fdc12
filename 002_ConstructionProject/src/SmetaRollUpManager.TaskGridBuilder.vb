' Builds a tree of grid rows from a Microsoft Project task and its outline descendants, showing
' schedule, quantity, cost and margin columns. TskListload prepares the grid, turns off the shared
' DALREBEX_Handlers.AsgBeforeChangeEventAllow flag while it works, and builds the root row.
' GridBuilder styles each summary row and calls itself for nested summary tasks. Some tasks go to
' MultiContractSMR_Task and leaf tasks go to SingleContractSMR_Task, both of which receive the
' parent row. CheckAndMarkPjTasks colours rows, either from the RollUpTasksDS records or from the
' positions in Smeta.UASTS.STS_doc.
Imports Microsoft.Office.Interop

Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the grid starting from task_. It also stores the task's project in
    ''' DALREBEX_Main.CurPj, which is shared state that other code can read after this call.
    ''' </summary>
    Friend Shared Sub TskListload(ByVal task_ As MSProject.Task, ByVal TaskGrid As WinFrame.WinGrid.WinGrid)

        Dim CurProject As MSProject.Project = DirectCast(task_.Parent, MSProject.Project)
        DALREBEX_Main.CurPj = CurProject


        ' The wait cursor set here is reset after the Try block. The Catch does not rethrow, so
        ' the cursor is restored even when loading fails.
        With TaskGrid
            .AllowGroupCollapse = True
            .ShowTreeButtons = True
            .ShowTreeLines = True
            .AllowPaste = True
            .CausesValidation = True
            .ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.Select
            .GridLines = WinFrame.WinGrid.GridLinesDisplayType.Default
            .KeyboardEditMode = WinFrame.WinGrid.KeyboardEditMode.Default
            .MouseEditMode = WinFrame.WinGrid.MouseEditMode.Hybrid
            .NullRepresentation = ""
            .RowEditMode = WinFrame.WinGrid.RowEditMode.EditCurrent
            .RowHighlightType = WinFrame.WinGrid.RowHighlightType.EntireRowSelected
            .TabStop = True
            .Cursor = Cursors.WaitCursor
        End With


        ' The flag's original value is kept so that it is switched back on at the end only if it
        ' was on at the start. A flag that was already off stays off.
        Dim AsgBeforeChangeEventAllowCopy As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow

        If AsgBeforeChangeEventAllowCopy Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try

            If task_.Summary Then

                ' A summary task with Flag20 set that has no summary task inside its complex task
                ' is handed to MultiContractSMR_Task as a top-level entry, with no parent row.
                Dim AttachedMC As Boolean = (task_.Flag20 AndAlso Not (DALREBEX_Main.IsSummaryTaskExistInsideComplexTask(task_)))
                If AttachedMC Then
                    MultiContractSMR_Task(TaskGrid, task_, Nothing)

                Else


                    ' GridBuilder runs before the cell values are written. In one case it writes
                    ' CostOUT itself, and the CostOUT condition below leaves that value in place.
                    Dim ntask_ As WinFrame.WinGrid.GridRow = TaskGrid.NewRow

                    GridBuilder(TaskGrid, task_, ntask_)

                    With task_


                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Main)), .Flag20)

                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(TaskName)), .Name)

                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Measure)), .Text30)

                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Start)), .Start)

                        ' The duration line after this treats Duration as minutes and divides by
                        ' 60 times HoursPerDay. For example, 4800 minutes with an 8-hour day shows
                        ' as 10 followed by the day unit.
                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Finish)), .Finish)
                        'Duration
                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Duration)), Format(.Duration / (60 * CurProject.HoursPerDay), $"#,###,###.## {DALREBEX_Constants.d}"))

                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(TaskID)), .UniqueID)

                        ' FValue, like most columns below, is left empty when its source field is
                        ' zero, so the grid's empty NullRepresentation is shown instead.
                        If Not .Number20 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(FValue)), .Number20)


                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(CostIN)), Format(.Cost5, PPInterop.FormatCurrency()))
                        ' CostOUT is skipped only when Cost8 is zero while Number20 and Cost3 are
                        ' both non-zero. That is exactly the case in which GridBuilder has already
                        ' filled CostOUT with Cost3 times Number20.
                        If Not (.Cost8 = 0 AndAlso .Number20 <> 0 AndAlso Not (.Cost3 = 0)) Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(CostOUT)), Format(.Cost8, PPInterop.FormatCurrency()))
                        ' The margin is 1 − (Cost5 + Number15) / Cost8, rounded to 4 places. For
                        ' example, 800 + 100 over 1000 gives 0.1, shown as 10.00%. The zero check
                        ' on Cost8 prevents a division by zero.
                        If Not .Cost8 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(MarginAdd)), FormatPercent(Math.Round(1 - ((.Cost5 + .Number15) / .Cost8), 4), 2))


                        ' PhysicalPercentComplete is on a 0–100 scale and is stored as a fraction,
                        ' so 45 becomes 0.45.
                        If Not .PhysicalPercentComplete = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(Progress)), CDbl(.PhysicalPercentComplete / 100))
                        If Not .Number17 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(Performance)), $"{.Number17} {.Text30}/{DALREBEX_Constants.d}")


                        If Not .Cost2 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(ItemCostIN)), $"{Format(.Cost2, PPInterop.FormatCurrency())}/{.Text30}")
                        If Not .Cost3 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(ItemCostOUT)), $"{Format(.Cost3, PPInterop.FormatCurrency())}/{.Text30}")

                        If Not .Cost4 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(FactCostIN)), Format(.Cost4, PPInterop.FormatCurrency()))
                        If Not .Cost7 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(FactCostOUT)), Format(.Cost7, PPInterop.FormatCurrency()))


                    End With

                    ' The root row is added to the grid only after all of its children and values
                    ' are filled in.
                    TaskGrid.Rows.Add(ntask_)


                End If
            Else

                SingleContractSMR_Task(TaskGrid, task_, Nothing)
            End If

            ' Only the first top-level row is expanded. Nested summary rows expand themselves
            ' inside GridBuilder.
            If TaskGrid.Rows.Count > 0 Then TaskGrid.Rows(0).Expanded = True

        Catch ex As Exception

            ' The error is shown and then swallowed, so execution continues and the cursor and
            ' handler flag are still restored.
            Misc.ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.TskListLoadEx, vbCrLf))

        End Try

        TaskGrid.Cursor = Cursors.Default

        If AsgBeforeChangeEventAllowCopy Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

    End Sub

    ''' <summary>
    ''' Colours every cell of a row. If RollUpTasksDS is loaded, the colour comes from the first
    ''' roll-up record whose SmetaUID equals the task's UniqueID. Otherwise a fixed colour is used
    ''' when Smeta data holds the task's Text19 key.
    ''' </summary>
    Private Shared Sub CheckAndMarkPjTasks(ByVal tsk As MSProject.Task, ByVal row As WinFrame.WinGrid.GridRow, ByVal TaskGrid As WinFrame.WinGrid.WinGrid)

        If RollUpTasksDS IsNot Nothing Then

            Dim tskUID As Integer = tsk.UniqueID

            Dim tskCfs = From tsk_ In RollUpTasksDS.RollUpTaskInfo
                         Where tsk_.SmetaUID = tskUID

            If tskCfs.Any Then

                Dim rollupColor As Color = ColorTranslator.FromHtml(tskCfs.First.Color)

                Dim ChRows As New List(Of WinFrame.WinGrid.GridRow) From {
                    row
                }

                ' For records that are not rolled up, ancestor rows are coloured as well. The walk
                ' goes up at most OutlineLevel steps, so a level-3 task gives i = 2, 1, 0. It
                ' stops early at the grid's top row.
                If Not (tskCfs.First.RolledUP) Then
                    Dim rollupTsk = tsk.OutlineParent
                    Dim rollupRow = row.ParentRow

                    For i = tsk.OutlineLevel - 1 To 0 Step -1

                        ChRows.Add(rollupRow)

                        ' The ancestor whose Text19 starts with "FullSetFrom_" is coloured before
                        ' the loop stops. The task chain and the row chain climb in step, because
                        ' the grid rows mirror the outline.
                        If rollupTsk.Text19.StartsWith("FullSetFrom_", StringComparison.InvariantCulture) Then Exit For
                        rollupTsk = rollupTsk.OutlineParent

                        If rollupRow.ParentRow Is Nothing Then Exit For
                        rollupRow = rollupRow.ParentRow
                    Next

                End If

                For Each row_ In ChRows
                    For Each cell_ As WinFrame.WinGrid.GridColumn In TaskGrid.Columns

                        row_.Cells(cell_.Index).BackColor = rollupColor

                    Next
                Next
            End If

        Else


            ' Fallback when no roll-up data is loaded. Only the first document whose Positions
            ' contain the task's Text19 matters, because the row is painted once and the loop
            ' exits.
            For i As Integer = 0 To Smeta.UASTS.STS_doc.Count - 1

                If Not Smeta.UASTS.STS_doc(i).Positions.ContainsKey(tsk.Text19) Then Continue For

                For Each cell_ As WinFrame.WinGrid.GridColumn In TaskGrid.Columns

                    row.Cells(cell_.Index).BackColor = ColorTranslator.FromHtml("#FFE9E6BA")

                Next

                Exit For

            Next


        End If


    End Sub

    ''' <summary>
    ''' Styles one summary row, then adds rows for its outline children under it, calling itself for
    ''' each nested summary child.
    ''' </summary>
    Private Shared Sub GridBuilder(ByVal TaskGrid As WinFrame.WinGrid.WinGrid, ByVal task_ As MSProject.Task, ByVal Row As WinFrame.WinGrid.GridRow)

        Dim CurProject As MSProject.Project = task_.Parent

        ' A new bold font is created on each call and shared by the main value cells of this row
        ' only.
        Dim font_ As New Drawing.Font(TaskGrid.Font.FontFamily, TaskGrid.Font.Size, Drawing.FontStyle.Bold)

        Row.Cells(TaskGrid.Columns(NameOf(TaskName)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(Duration)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(Start)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(Finish)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(CostIN)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(CostOUT)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(MarginAdd)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(Progress)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(FactCostIN)).Index).Font = font_
        Row.Cells(TaskGrid.Columns(NameOf(FactCostOUT)).Index).Font = font_

        ' When both a quantity (Number20) and a unit out-price (Cost3) exist, the per-unit columns
        ' are greyed. If Cost8 is also zero, CostOUT is derived from them: for example, 50 × 20
        ' shows 1000, in orange-red and tagged with the VAspread text.
        If task_.Number20 <> 0 AndAlso Not (task_.Cost3 = 0) Then

            Row.Cells(TaskGrid.Columns(NameOf(FValue)).Index).ForeColor = Drawing.Color.DimGray
            Row.Cells(TaskGrid.Columns(NameOf(Measure)).Index).ForeColor = Drawing.Color.DimGray
            Row.Cells(TaskGrid.Columns(NameOf(Performance)).Index).ForeColor = Drawing.Color.DimGray
            Row.Cells(TaskGrid.Columns(NameOf(ItemCostIN)).Index).ForeColor = Drawing.Color.DimGray
            Row.Cells(TaskGrid.Columns(NameOf(ItemCostOUT)).Index).ForeColor = Drawing.Color.DimGray

            If task_.Cost8 = 0 Then

                Row.SetCellValue(TaskGrid.Columns(NameOf(CostOUT)), Format(task_.Cost3 * task_.Number20, PPInterop.FormatCurrency()))

                Row.Cells(TaskGrid.Columns(NameOf(CostOUT)).Index).ForeColor = Drawing.Color.OrangeRed
                Row.Cells(TaskGrid.Columns(NameOf(CostOUT)).Index).Tag = My.Resources.DALREBEXLoc_strings.VAspread
            End If

        End If


        ' Empty (Nothing) entries, inactive tasks and tasks that IsInside_SMR rejects are skipped,
        ' so none of them get a row.
        For Each tsk_ As MSProject.Task In task_.OutlineChildren

            If tsk_ Is Nothing OrElse Not (tsk_.Active) Then Continue For

            If Not (DALREBEX_Grid_SMR_LoadRefresh.IsInside_SMR(tsk_)) Then Continue For

            If tsk_.Summary Then

                Dim AttachedMC As Boolean = (tsk_.Flag20 AndAlso Not (DALREBEX_Main.IsSummaryTaskExistInsideComplexTask(tsk_)))

                If AttachedMC Then
                    MultiContractSMR_Task(TaskGrid, tsk_, Row)
                Else

                    ' A child row is attached to its parent before it is filled, unlike the root
                    ' row in TskListload, which is added to the grid only after it is complete.
                    Dim ntask_ As WinFrame.WinGrid.GridRow = TaskGrid.NewRow

                    Row.NestedRows.Add(ntask_)

                    GridBuilder(TaskGrid, tsk_, ntask_)

                    With tsk_

                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Main)), .Flag20)

                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(TaskName)), .Name)
                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Measure)), .Text30)

                        'Duration
                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Duration)), Format(.Duration / (CurProject.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}"))
                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Start)), .Start)
                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(Finish)), .Finish)

                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(TaskID)), .UniqueID)
                        If Not .Number20 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(FValue)), .Number20)


                        ntask_.SetCellValue(TaskGrid.Columns(NameOf(CostIN)), Format(.Cost5, PPInterop.FormatCurrency()))
                        If Not (.Cost8 = 0 AndAlso .Number20 <> 0 AndAlso Not (.Cost3 = 0)) Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(CostOUT)), Format(.Cost8, PPInterop.FormatCurrency()))
                        If Not .Cost8 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(MarginAdd)), FormatPercent(Math.Round(1 - ((.Cost5 + .Number15) / .Cost8), 4), 2))


                        If Not .PhysicalPercentComplete = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(Progress)), CDbl(.PhysicalPercentComplete / 100))
                        If Not .Number17 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(Performance)), $"{.Number17} {.Text30}/{DALREBEX_Constants.d}")


                        If Not .Cost2 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(ItemCostIN)), $"{Format(.Cost2, PPInterop.FormatCurrency())}/{.Text30}")
                        If Not .Cost3 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(ItemCostOUT)), $"{Format(.Cost3, PPInterop.FormatCurrency())}/{.Text30}")

                        If Not .Cost4 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(FactCostIN)), Format(.Cost4, PPInterop.FormatCurrency()))
                        If Not .Cost7 = 0 Then ntask_.SetCellValue(TaskGrid.Columns(NameOf(FactCostOUT)), Format(.Cost7, PPInterop.FormatCurrency()))

                        ' Every nested summary row starts expanded, so the whole tree is visible.
                        ntask_.Expanded = True

                    End With

                End If
            Else

                ' Non-summary children are added by SingleContractSMR_Task, which receives the
                ' current row as their parent.
                SingleContractSMR_Task(TaskGrid, tsk_, Row)
            End If

        Next

    End Sub

End Class
