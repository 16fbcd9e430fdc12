' Builds and refreshes the payments grid for a Microsoft Project task tree, and keeps the Cost10
' of payment tasks in step with the Cost5 of CON/PRC work assigned to the same resource.
' TaskListLoadPayments fills the grid. Summary tasks become bold rows nested by outline, and leaf
' tasks become rows carrying a nested grid of their predecessors. SetRowPlat derives each leaf
' row's PercentIN share and writes it back to Number17. SGridRefreshPlat re-reads every row's task
' by UniqueID, tints cells whose values changed, and falls back to a full reload when a row cannot
' be matched or the form's task holds payments with Text24 set. CostIN_PaymentsOUT_Sync recomputes
' Number17-based payments and then calls CostIN_GOP_PaymentsOUT_Sync, which recomputes
' Text24-based payments and adds or deletes period payment tasks.
#Region "Imports"

Imports Microsoft.Office.Interop
Imports WF = WinFrame
Imports WFGC = WinFrame.WinGrid.Specialized

Imports System.Linq
Imports System.Drawing
Imports System.Windows.Forms

#End Region

''' <summary>
''' Holds only Shared members and keeps no state of its own. The grid, form and project are passed
''' in, apart from DALREBEX_Main.CurPj, which TaskListLoadPayments sets.
''' </summary>
Public Class DALREBEX_Grid_Payments_LoadRefresh

#Region "LoadPayments"


    ''' <summary>
    ''' Fills one main-grid row from a task. For an active leaf task with exactly one assignment, it
    ''' also derives the PercentIN share and may write Flag20, Flag16 and Number17 back to the
    ''' assignment and task. Columns are looked up by name, so the grid must already define
    ''' TaskName, Subcontractor, Estimated, PercentIN, IsFromSummaryIN, Start, Constraint, TaskID,
    ''' Progress, PaidIN and PaidOUT.
    ''' </summary>
    Private Shared Sub SetRowPlat(ByVal SGrid As WF.WinGrid.WinGrid, ByVal task_ As Microsoft.Office.Interop.MSProject.Task, ByVal Row As WF.WinGrid.GridRow)

        Dim currentProject As Microsoft.Office.Interop.MSProject.Project = CType(task_.Parent, MSProject.Project)

        Row.SetCellValue(SGrid.Columns("TaskName"), task_.Name)

        ' Summary and inactive tasks skip the subcontractor and percent columns entirely. They
        ' still receive name, start, constraint, ID, progress and paid values below.
        If Not task_.Summary And task_.Active Then

            If task_.Assignments.Count = 1 Then

                Row.SetCellValue(SGrid.Columns("Subcontractor"), task_.Assignments.Item(1).ResourceName)
                Row.SetCellValue(SGrid.Columns("Estimated"), task_.Estimated)

                ' Assignment change events are suppressed while this code writes Flag20 and
                ' Number17. The flag is turned back on afterwards only if it was on before, so an
                ' outer caller that already disabled it keeps it disabled.
                Dim bBe As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                If bBe Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                Try
                    Dim tAsg As Microsoft.Office.Interop.MSProject.Assignment = task_.Assignments.Item(1)

                    ' Flag20 is set on the assignment both through the task and through the
                    ' resource's own collection, matched by UniqueID, so both views carry it.
                    If Not tAsg.Flag20 And tAsg.Resource.Flag17 Then

                        tAsg.Flag20 = True

                        For Each asg As Microsoft.Office.Interop.MSProject.Assignment In currentProject.Resources(tAsg.ResourceID).Assignments
                            If asg.UniqueID = tAsg.UniqueID Then
                                asg.Flag20 = True
                                Exit For
                            End If
                        Next

                    End If

                    ' TryCast returns Nothing when the grid sits on a different form type. In that
                    ' case the percent calculation is skipped and the row shows no PercentIN.
                    Dim mndPayments As DALREBEX_Grid_Payments = TryCast(SGrid.FindForm, DALREBEX_Grid_Payments)

                    If mndPayments IsNot Nothing Then

                        ' Three cases choose the percent base. A nonzero task Cost9 divides the
                        ' assignment's Cost9 by the resource total from GetSubConCostOUT. A Flag16
                        ' on the task or assignment divides Cost10 by the resource's CON/PRC
                        ' subtotal under the outline parent. Otherwise Cost10 is divided by the
                        ' resource total from GetSubConCostIN.
                        If Not task_.Cost9.Equals(0.0) Then

                            Dim dResCostOut As Double = mndPayments.GetSubConCostOUT(tAsg.Resource.ID)

                            ' A zero divisor cannot yield a share, so the previously stored
                            ' Number17 is shown in gray instead of a freshly computed value.
                            If dResCostOut.Equals(0) Then

                                Row.SetCellValue(SGrid.Columns("PercentIN"), task_.Number17)
                                Row.Cells(SGrid.Columns("PercentIN").Index).ForeColor = Color.Gray
                            Else

                                ' For example, an assignment Cost9 of 2000 against a resource
                                ' total of 10000 gives 0.2.
                                Dim dPercent As Double = tAsg.Cost9 / dResCostOut

                                Row.SetCellValue(SGrid.Columns("PercentIN"), dPercent)

                                ' Number17 is written back only when the new share is nonzero and
                                ' differs from the stored value. A zero result therefore leaves
                                ' the earlier share in place, and an equal value causes no Project
                                ' write.
                                If Not dPercent.Equals(0) Then
                                    If Not tAsg.Number17.Equals(dPercent) Then
                                        tAsg.Number17 = dPercent
                                        task_.Number17 = dPercent
                                    End If
                                End If

                            End If

                        ElseIf task_.Flag16 OrElse tAsg.Flag16 Then

                            ' GetSummaryTaskSubconCost adds to this accumulator, so it must start
                            ' at zero. Only the task's outline parent subtree is summed, not the
                            ' whole project.
                            Dim dSumResCost As Double = 0
                            GetSummaryTaskSubconCost(task_.OutlineParent, tAsg.Resource, dSumResCost)

                            ' Both flags are set so the task and the assignment agree.
                            ' SGridCellRefreshPlat later compares the IsFromSummaryIN cell against
                            ' the task's Flag16.
                            If Not task_.Flag16 Then task_.Flag16 = True
                            If Not tAsg.Flag16 Then tAsg.Flag16 = True

                            Row.SetCellValue(SGrid.Columns("IsFromSummaryIN"), True)

                            If dSumResCost.Equals(0) Then

                                Row.SetCellValue(SGrid.Columns("PercentIN"), task_.Number17)
                                Row.Cells(SGrid.Columns("PercentIN").Index).ForeColor = Color.Gray
                            Else

                                ' For example, a Cost10 of 3000 against a subtree total of 20000
                                ' for this resource gives 0.15.
                                Dim dPercent As Double = tAsg.Cost10 / dSumResCost

                                Row.SetCellValue(SGrid.Columns("PercentIN"), dPercent)

                                If Not dPercent.Equals(0) Then
                                    If Not tAsg.Number17.Equals(dPercent) Then
                                        tAsg.Number17 = dPercent
                                        task_.Number17 = dPercent
                                    End If
                                End If

                            End If

                        Else
                            ' This is the default base when the task has no Cost9 and neither
                            ' Flag16 is set: the resource's IN total from the form.
                            Dim dResCostIn As Double = mndPayments.GetSubConCostIN(tAsg.Resource.ID)

                            If dResCostIn.Equals(0) Then

                                Row.SetCellValue(SGrid.Columns("PercentIN"), task_.Number17)
                                Row.Cells(SGrid.Columns("PercentIN").Index).ForeColor = Color.Gray
                            Else

                                Dim dPercent As Double = tAsg.Cost10 / dResCostIn

                                Row.SetCellValue(SGrid.Columns("PercentIN"), dPercent)

                                If Not dPercent.Equals(0) Then
                                    If Not tAsg.Number17.Equals(dPercent) Then
                                        tAsg.Number17 = dPercent
                                        task_.Number17 = dPercent
                                    End If
                                End If

                            End If
                        End If

                    End If

                Catch
                End Try
                ' This sits outside the Try, so the event flag is restored even when the block
                ' above fails and the empty Catch swallows the error.
                If bBe Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

            ElseIf task_.Assignments.Count = 0 Then
                ' An active leaf task with no assignment shows the NotAssigned marker in dark red
                ' on light yellow. Percent and Estimated stay blank.
                Row.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                Row.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                Row.SetCellValue(SGrid.Columns("Subcontractor"), DALREBEX_Constants.NotAssigned)
            ElseIf task_.Assignments.Count > 1 Then
                ' Several assignments make the subcontractor ambiguous, so a message shown in
                ' yellow on red replaces the name and no percent is computed.
                Row.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.Yellow
                Row.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.Red
                Row.SetCellValue(SGrid.Columns("Subcontractor"), My.Resources.DALREBEXLoc_strings.Paym_SetRowPlat)
            End If
        End If

        Row.SetCellValue(SGrid.Columns("Start"), task_.Start)

        Dim bConstraint As Boolean
        ' Only the pjMSO and pjSNET constraint types count as constrained. Every other constraint
        ' type leaves the box unchecked.
        If task_.ConstraintType = MSProject.PjConstraint.pjMSO OrElse task_.ConstraintType = MSProject.PjConstraint.pjSNET Then bConstraint = True Else bConstraint = False

        Row.SetCellValue(SGrid.Columns("Constraint"), bConstraint)

        Row.SetCellValue(SGrid.Columns("TaskID"), task_.UniqueID)

        ' Progress is stored as a fraction; for example, PercentComplete 40 becomes 0.4. Zero is
        ' left blank, and SGridCellRefreshPlat treats a zero or blank cell as no progress.
        If Not task_.PercentComplete = 0 Then

            Row.SetCellValue(SGrid.Columns("Progress"), task_.PercentComplete / 100)
        End If

        ' Paid amounts are stored as formatted text and left blank when zero. The refresh compares
        ' the formatted strings and treats an empty cell as a zero cost.
        If Not task_.Cost9 = 0 Then
            Row.SetCellValue(SGrid.Columns("PaidIN"), Format(task_.Cost9, PPInterop.FormatCurrency))
        End If

        If Not task_.Cost10 = 0 Then
            Row.SetCellValue(SGrid.Columns("PaidOUT"), Format(task_.Cost10, PPInterop.FormatCurrency))
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid for one task. Project calculation runs first so that costs and dates
    ''' are current, then the grid is configured, cleared and filled. Any failure is reported with a
    ''' localized message rather than propagated.
    ''' </summary>
    Friend Shared Sub TaskListLoadPayments(ByVal task_ As Microsoft.Office.Interop.MSProject.Task, frm_Payments As DALREBEX_Grid_Payments)

        Dim currentProject As Microsoft.Office.Interop.MSProject.Project = CType(task_.Parent, Microsoft.Office.Interop.MSProject.Project)

        ' Nothing is loaded, and the cursor is left untouched, when the project's work units fail
        ' this check.
        If Not DALREBEX_Main.IsWorkUnitsCorrect(currentProject) Then Exit Sub

        currentProject.Application.CalculateProject()

        frm_Payments.Cursor = Cursors.WaitCursor

        Try

            Dim SGrid As WF.WinGrid.WinGrid = frm_Payments.SGrid_Payments

            ' This must be set before rows are built, because the lag column at 341 divides by
            ' DALREBEX_Main.CurPj.HoursPerDay.
            DALREBEX_Main.CurPj = currentProject

            SGrid.AllowGroupCollapse = True
            SGrid.ShowTreeButtons = True
            SGrid.ShowTreeLines = True

            SGrid.AllowPaste = True
            SGrid.CausesValidation = True
            SGrid.ColumnClickBehavior = WF.WinGrid.ColumnClickBehavior.ColumnHeaderTextWordWrap
            SGrid.GridLines = WF.WinGrid.GridLinesDisplayType.VerticalAndHorizontal
            SGrid.KeyboardEditMode = WF.WinGrid.KeyboardEditMode.F2Key
            SGrid.MouseEditMode = WF.WinGrid.MouseEditMode.ClickOnSelectedCell
            SGrid.NullRepresentation = ""
            SGrid.RowEditMode = WF.WinGrid.RowEditMode.CellType
            SGrid.RowHighlightType = WF.WinGrid.RowHighlightType.CurrentAndSelectedRow
            SGrid.TabStop = True

            ' Clearing first makes the load idempotent, which SGridRefreshPlat relies on when it
            ' calls this method again for a reload.
            If Not SGrid.Rows.Count.Equals(0) Then SGrid.Rows.Clear()

            Dim tRow As WF.WinGrid.GridRow

            ' An active summary task produces a root row with its subtree nested beneath it. An
            ' active leaf produces one row with its predecessor grid. An inactive task leaves the
            ' grid empty.
            If task_.Summary AndAlso task_.Active Then

                tRow = SGrid.NewRow

                SetRowPlat(SGrid, task_, tRow)

                GridBuilderPlat(SGrid, task_, tRow)

                SGrid.Rows.Add(tRow)

            ElseIf task_.Active Then

                SingleContractPlat_Task(SGrid, task_)

            End If

            ' Only the first root row is expanded explicitly. Summary rows deeper in the tree are
            ' expanded by GridBuilderPlat as it adds them.
            If SGrid.Rows.Count > 0 Then SGrid.Rows.Item(0).Expanded = True

        Catch exc As Exception
            Misc.ShowException(exc, My.Resources.DALREBEXLoc_messages.PAY_grid_FailedToLoad)
        End Try

        ' The cursor is reset after the Try, so it returns to normal even after a reported
        ' exception.
        frm_Payments.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Recursively nests the outline children of a summary task under its row, and sets bold text
    ''' on that row's main columns. Children that contain no PAY-marked leaf, according to
    ''' IsInside_PAY, are left out, so empty branches of the outline never appear.
    ''' </summary>
    Private Shared Sub GridBuilderPlat(ByVal SGrid As WF.WinGrid.WinGrid, ByVal task_ As Microsoft.Office.Interop.MSProject.Task, ByVal Row As WF.WinGrid.GridRow)

        Dim nFont As Font = New Font(SGrid.Font.FontFamily, SGrid.Font.Size, FontStyle.Bold)
        Row.Cells(SGrid.Columns("TaskName").Index).Font = nFont
        Row.Cells(SGrid.Columns("Start").Index).Font = nFont
        Row.Cells(SGrid.Columns("PaidIN").Index).Font = nFont
        Row.Cells(SGrid.Columns("PaidOUT").Index).Font = nFont
        Row.Cells(SGrid.Columns("Progress").Index).Font = nFont

        For Each tl As Microsoft.Office.Interop.MSProject.Task In task_.OutlineChildren
            ' Checking IsInside_PAY here prunes whole branches. A summary child with no PAY leaf
            ' anywhere below it gets no row at all.
            If Not tl Is Nothing AndAlso tl.Active AndAlso IsInside_PAY(tl) Then

                If tl.Summary Then

                    Dim tRow As WF.WinGrid.GridRow = SGrid.NewRow

                    SetRowPlat(SGrid, tl, tRow)
                    ' The row is attached to its parent before recursion, so its own children are
                    ' added to a row that already sits in the tree.
                    tRow.Expanded = True
                    Row.NestedRows.Add(tRow)

                    GridBuilderPlat(SGrid, tl, tRow)
                Else

                    ' Leaf children are attached beneath this summary row, not at the root, by
                    ' passing Row as SubRow.
                    SingleContractPlat_Task(SGrid, tl, Row)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Defines the five columns of a predecessor sub-grid. Their DataPropertyName values are the
    ''' keys that SingleContractPlat_Task and SGridCellRefreshPlat use to read and write cells, so
    ''' renaming one breaks both.
    ''' </summary>
    Friend Shared Sub NestedBuilderPlat(ByVal NGridRow As WF.WinGrid.NestedGridRow)

        NGridRow.NestedGrid.Columns.Add(New WF.WinGrid.GridColumn With {.HeaderText = "ID",
                                                                        .DataPropertyName = "TaskID_Nested",
                                                                        .MinimumWidth = 15,
                                                                        .AllowEditing = True,
                                                                        .Visible = True,
                                                                        .ForeColorSource = WF.WinGrid.CellForeColorSource.ForeColor})
        NGridRow.NestedGrid.Columns.Add(New WF.WinGrid.GridColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.PredPayment,
                                                                        .DataPropertyName = "Task_Nested",
                                                                        .AllowEditing = False,
                                                                        .Width = 300,
                                                                        .HeaderHorizontalAlignment = StringAlignment.Center,
                                                                        .ForeColorSource = WF.WinGrid.CellForeColorSource.ForeColor})
        NGridRow.NestedGrid.Columns.Add(New WF.WinGrid.GridColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.Lag,
                                                                        .DataPropertyName = "Lag_Nested",
                                                                        .MinimumWidth = 50,
                                                                        .AllowEditing = True,
                                                                        .AutoSize = WF.WinGrid.ColumnAutoSizeMode.SizeToHeader,
                                                                        .CellHorizontalAlignment = StringAlignment.Far,
                                                                        .HeaderHorizontalAlignment = StringAlignment.Center})

        NGridRow.NestedGrid.Columns.Add(New WFGC.GridDateTimeColumn With {.HeaderText = DALREBEX_Constants.Start,
                                                                          .DataPropertyName = "Start_Nested",
                                                                          .DataFormatString = "{0:d}",
                                                                          .EditorType = GetType(WF.WinGrid.GridDateTimeEditor),
                                                                          .HeaderHorizontalAlignment = StringAlignment.Center,
                                                                          .MinimumWidth = 70,
                                                                          .AutoSize = WF.WinGrid.ColumnAutoSizeMode.SizeToHeader,
                                                                          .CellHorizontalAlignment = StringAlignment.Far,
                                                                          .AllowEditing = False})

        NGridRow.NestedGrid.Columns.Add(New WFGC.GridDateTimeColumn With {.HeaderText = DALREBEX_Constants.Finish,
                                                                        .DataPropertyName = "Finish_Nested",
                                                                        .DataFormatString = "{0:d}",
                                                                        .EditorType = GetType(WF.WinGrid.GridDateTimeEditor),
                                                                        .HeaderHorizontalAlignment = StringAlignment.Center,
                                                                        .MinimumWidth = 70,
                                                                        .AutoSize = WF.WinGrid.ColumnAutoSizeMode.SizeToHeader,
                                                                        .CellHorizontalAlignment = StringAlignment.Far,
                                                                        .AllowEditing = False})

        ' The nested grid uses cell-level selection and no row headers, and double-clicking the
        ' parent row does nothing, so edits stay within single cells.
        NGridRow.NestedGrid.AllowRowResize = True
        NGridRow.NestedGrid.RowEditMode = WF.WinGrid.RowEditMode.CellType
        NGridRow.NestedGrid.AllowGroupCollapse = True
        NGridRow.NestedGrid.ShowTreeButtons = True
        NGridRow.NestedGrid.ColumnClickBehavior = WF.WinGrid.ColumnClickBehavior.ColumnHeaderTextWordWrap
        NGridRow.NestedGrid.GridLines = WF.WinGrid.GridLinesDisplayType.VerticalAndHorizontal
        NGridRow.NestedGrid.ShowRootLines = False
        NGridRow.NestedGrid.NullRepresentation = ""
        NGridRow.NestedGrid.ParentRowDoubleClick = WF.WinGrid.ParentRowDoubleClickBehavior.NoAction
        NGridRow.NestedGrid.RowHighlightType = WF.WinGrid.RowHighlightType.CurrentRow
        NGridRow.NestedGrid.ShowRowHeaders = False
        NGridRow.NestedGrid.SelectionGranularity = WF.WinGrid.SelectionGranularity.Cell


    End Sub

    ''' <summary>
    ''' Creates the main row for a leaf task, fills it through SetRowPlat, and attaches a nested
    ''' grid listing the task's predecessors plus a final "*" row. The row goes to the grid root
    ''' when SubRow is Nothing, or under SubRow otherwise.
    ''' </summary>
    Private Shared Sub SingleContractPlat_Task(ByVal SGrid As WF.WinGrid.WinGrid, ByVal task_ As Microsoft.Office.Interop.MSProject.Task, Optional ByVal SubRow As WF.WinGrid.GridRow = Nothing)

        Dim NGridRow As New WF.WinGrid.NestedGridRow With {.AllowEditing = True}

        Dim tr As WF.WinGrid.GridRow
        Dim tRow As WF.WinGrid.GridRow = SGrid.NewRow

        SetRowPlat(SGrid, task_, tRow)

        NestedBuilderPlat(NGridRow)

        For Each td As Microsoft.Office.Interop.MSProject.TaskDependency In task_.TaskDependencies

            ' TaskDependencies holds links in both directions. Keeping only the links whose From
            ' task is not this task leaves just the predecessors.
            If Not td.From.ID = task_.ID Then

                tr = NGridRow.NestedGrid.NewRow
                tr.SetCellValue(NGridRow.NestedGrid.Columns("TaskID_Nested"), td.From.ID)
                tr.SetCellValue(NGridRow.NestedGrid.Columns("Task_Nested"), td.From.Name)
                ' Lag is divided by 60 × HoursPerDay, which converts minutes into working days.
                ' For example, a lag of 960 with 8 hours per day shows as 2 followed by the short
                ' day label. This relies on DALREBEX_Main.CurPj having been set.
                tr.SetCellValue(NGridRow.NestedGrid.Columns("Lag_Nested"), Format(td.Lag / (60 * DALREBEX_Main.CurPj.HoursPerDay), String.Format("# ##0.## {0}", My.Resources.DALREBEXLoc_strings.Day_sh)))
                tr.SetCellValue(NGridRow.NestedGrid.Columns("Start_Nested"), td.From.Start)
                tr.SetCellValue(NGridRow.NestedGrid.Columns("Finish_Nested"), td.From.Finish)

                NGridRow.NestedGrid.Rows.Add(tr)
                tr = Nothing

            End If
        Next

        ' A gray "*" row is appended after the predecessors. SGridCellRefreshPlat recognises it by
        ' that ID and skips it when refreshing names.
        tr = NGridRow.NestedGrid.NewRow
        tr.Cells(NGridRow.NestedGrid.Columns("Task_Nested").Index).ForeColor = Color.Gray
        tr.Cells(NGridRow.NestedGrid.Columns("TaskID_Nested").Index).ForeColor = Color.Gray
        tr.SetCellValue(NGridRow.NestedGrid.Columns("TaskID_Nested"), "*")
        tr.SetCellValue(NGridRow.NestedGrid.Columns("Task_Nested"), My.Resources.DALREBEXLoc_messages.NewPayTask)
        NGridRow.NestedGrid.Rows.Add(tr)

        Dim NestedRowsCount As Integer = 1
        tr = Nothing

        If Not NestedRowsCount = 0 Then tRow.NestedRows.Add(NGridRow)

        ' With no SubRow the leaf becomes a top-level row; otherwise it nests under the given
        ' summary row.
        If SubRow Is Nothing Then
            SGrid.Rows.Add(tRow)
        Else
            SubRow.NestedRows.Add(tRow)
        End If

    End Sub

    ''' <summary>
    ''' Updates an already loaded grid in place from project pj. It switches to a full reload
    ''' through TaskListLoadPayments when the form's task has Text24 payments, or when any row's
    ''' task cannot be found. Other errors are shown only in DEBUG builds.
    ''' </summary>
    Friend Shared Sub SGridRefreshPlat(ByVal SGrid As WF.WinGrid.WinGrid, ByVal pj As Microsoft.Office.Interop.MSProject.Project)

        ' CType throws when the grid is not on a DALREBEX_Grid_Payments form. That happens before
        ' the Try, so the error reaches the caller.
        Dim mndPayments As DALREBEX_Grid_Payments = CType(SGrid.FindForm, DALREBEX_Grid_Payments)

        Try

            ' When any payment under the form's task has a Text24 value, the rows are rebuilt
            ' rather than compared cell by cell.
            If GOPpaymentsExist(mndPayments.inTask) Then
                TaskListLoadPayments(mndPayments.inTask, mndPayments)
            Else

                For Each tRow As WF.WinGrid.GridRow In SGrid.Rows
                    Dim tID As Long = tRow.GetCellValue(SGrid.Columns("TaskID"))

                    Dim _task As Microsoft.Office.Interop.MSProject.Task
                    ' TaskID 0 is taken as the project summary task, whose UniqueID is 0. It is
                    ' refreshed through its nested rows and then its own cells.
                    If tID = 0 Then
                        _task = pj.ProjectSummaryTask
                        SGridRowResfreshPlat(SGrid, tRow, pj)
                        SGridCellRefreshPlat(SGrid, pj, tRow, _task)
                    Else
                        Try
                            _task = pj.Tasks.UniqueID(tID)

                            ' Only summary rows recurse into nested rows, because a leaf row's
                            ' single nested row is a predecessor grid, not task rows.
                            If _task.Summary Then

                                SGridRowResfreshPlat(SGrid, tRow, pj)
                            End If
                            SGridCellRefreshPlat(SGrid, pj, tRow, _task)

                        Catch
                            ' Any lookup or refresh failure, for example a deleted task UniqueID,
                            ' is turned into WinGridNotValidException so the outer handler can
                            ' rebuild the grid.
                            Throw New WinGridNotValidException
                        End Try
                    End If
                Next
            End If
        Catch exc_UnOS As WinGridNotValidException
            ' Recovery clears the rows and reloads from the form's task, discarding any partial
            ' in-place updates made before the failure.
            SGrid.Rows.Clear()
            TaskListLoadPayments(mndPayments.inTask, mndPayments)
        Catch exc As Exception

#If DEBUG Then
            Misc.ShowException(exc)
#End If

        End Try
    End Sub

    ''' <summary>
    ''' Reports whether the task, or any leaf below it, is PAY-marked in Text29 and has a non-empty
    ''' Text24. Summary children are searched recursively. Nothing, and any exception, yields False.
    ''' </summary>
    Private Shared Function GOPpaymentsExist(tsk As MSProject.Task) As Boolean

        Try

            If Not tsk Is Nothing Then
                If tsk.Summary Then
                    For Each task_ As MSProject.Task In tsk.OutlineChildren

                        If Not task_ Is Nothing Then
                            If task_.Summary Then
                                If GOPpaymentsExist(task_) Then
                                    Return True
                                End If
                            Else
                                ' The empty Then branch skips leaves that are not PAY-marked or
                                ' have an empty Text24; the Else returns True on the first match.
                                If Not DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", task_.Text29) OrElse String.IsNullOrEmpty(task_.Text24) Then

                                Else
                                    Return True
                                End If
                            End If
                        End If
                    Next
                Else
                    If Not DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", tsk.Text29) OrElse String.IsNullOrEmpty(tsk.Text24) Then

                    Else
                        Return True
                    End If
                End If
            End If
        Catch

        End Try
        GOPpaymentsExist = False
    End Function

    ''' <summary>
    ''' Refreshes every nested row under a summary row, recursing into summary children first and
    ''' then refreshing the cells of each row. Any failure is rethrown as WinGridNotValidException
    ''' so that SGridRefreshPlat rebuilds the grid.
    ''' </summary>
    Private Shared Sub SGridRowResfreshPlat(ByVal SGrid As WF.WinGrid.WinGrid, ByVal SummaryRow As WinFrame.WinGrid.GridRow, ByVal pj As Microsoft.Office.Interop.MSProject.Project)

        For Each tRow As WF.WinGrid.GridRow In SummaryRow.NestedRows

            Dim _task As Microsoft.Office.Interop.MSProject.Task

            Try

                _task = pj.Tasks.UniqueID(tRow.GetCellValue(SGrid.Columns("TaskID")))

                If _task.Summary Then
                    SGridRowResfreshPlat(SGrid, tRow, pj)
                End If

                SGridCellRefreshPlat(SGrid, pj, tRow, _task)

            Catch
                Throw New WinGridNotValidException
            End Try

        Next
    End Sub


    ''' <summary>
    ''' Compares each cell with the task's current value. A cell whose value differs is overwritten
    ''' and tinted LavenderBlush; a cell that matches is reset to the grid background. After each
    ''' refresh, the tint therefore marks only what changed since the previous refresh.
    ''' </summary>
    Private Shared Sub SGridCellRefreshPlat(ByVal SGrid As WF.WinGrid.WinGrid, ByVal pj As Microsoft.Office.Interop.MSProject.Project, ByVal Row As WF.WinGrid.GridRow, ByVal task_ As Microsoft.Office.Interop.MSProject.Task)

        If Not Row.GetCellValue(SGrid.Columns("TaskName")) = task_.Name Then
            Row.SetCellValue(SGrid.Columns("TaskName"), task_.Name)
            Row.Cells(SGrid.Columns("TaskName").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(SGrid.Columns("TaskName").Index).BackColor = SGrid.BackColor
        End If

        ' Subcontractor handling runs only for leaf tasks. On an unchanged single assignment the
        ' fore color is reset too, which clears the warning colors of an earlier zero or multiple
        ' assignment state.
        If Not task_.Summary Then

            If task_.Assignments.Count = 1 Then

                If Not Row.GetCellValue(SGrid.Columns("Subcontractor")) = task_.Assignments.Item(1).ResourceName Then

                    Row.SetCellValue(SGrid.Columns("Subcontractor"), task_.Assignments.Item(1).ResourceName)
                    Row.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LavenderBlush

                Else
                    Row.Cells(SGrid.Columns("Subcontractor").Index).BackColor = SGrid.BackColor
                    Row.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = SGrid.ForeColor
                End If

            ElseIf task_.Assignments.Count = 0 Then
                Row.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                Row.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                Row.SetCellValue(SGrid.Columns("Subcontractor"), DALREBEX_Constants.NotAssigned)
            ElseIf task_.Assignments.Count > 1 Then
                Row.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.Yellow
                Row.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.Red
                Row.SetCellValue(SGrid.Columns("Subcontractor"), My.Resources.DALREBEXLoc_strings.Paym_RefrPlat)
            End If
        End If

        ' Xor is true exactly when the checkbox and the pjMSO/pjSNET test disagree, so only a real
        ' change is written and tinted.
        If Row.GetCellValue(SGrid.Columns("Constraint")) Xor (task_.ConstraintType = MSProject.PjConstraint.pjMSO Or task_.ConstraintType = MSProject.PjConstraint.pjSNET) Then
            Row.SetCellValue(SGrid.Columns("Constraint"), task_.ConstraintType = MSProject.PjConstraint.pjMSO Or task_.ConstraintType = MSProject.PjConstraint.pjSNET)
            Row.Cells(SGrid.Columns("Constraint").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(SGrid.Columns("Constraint").Index).BackColor = SGrid.BackColor
        End If


        If Not Row.GetCellValue(SGrid.Columns("Start")) = task_.Start Then
            Row.SetCellValue(SGrid.Columns("Start"), task_.Start)
            Row.Cells(SGrid.Columns("Start").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(SGrid.Columns("Start").Index).BackColor = SGrid.BackColor
        End If


        ' The cell holds the fraction SetRowPlat stored, with zero for blank. For example, a cell
        ' of 0.4 with PercentComplete 40 matches, while PercentComplete 0 blanks the cell.
        Dim dProgress As Double = Row.GetCellValue(SGrid.Columns("Progress"))

        If dProgress = 0 Then

            If Not task_.PercentComplete = 0 Then
                Row.SetCellValue(SGrid.Columns("Progress"), task_.PercentComplete / 100)
                Row.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(SGrid.Columns("Progress").Index).BackColor = SGrid.BackColor
            End If

        Else

            If task_.PercentComplete = 0 Then
                Row.SetCellValue(SGrid.Columns("Progress"), Nothing)
                Row.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
            ElseIf Not dProgress = task_.PercentComplete / 100 Then
                Row.SetCellValue(SGrid.Columns("Progress"), task_.PercentComplete / 100)
                Row.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(SGrid.Columns("Progress").Index).BackColor = SGrid.BackColor
            End If
        End If

        ' IsFromSummaryIN is compared against the task's Flag16, which SetRowPlat sets together
        ' with this cell.
        If Not Row.GetCellValue(SGrid.Columns("IsFromSummaryIN")) = task_.Flag16 Then
            Row.SetCellValue(SGrid.Columns("IsFromSummaryIN"), task_.Flag16)
            Row.Cells(SGrid.Columns("IsFromSummaryIN").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(SGrid.Columns("IsFromSummaryIN").Index).BackColor = SGrid.BackColor
        End If

        If Not task_.Summary Then

            ' PercentIN is refreshed from the stored Number17 only; the share is not recomputed
            ' here, so it shows whatever SetRowPlat or the sync methods last wrote.
            If Not Row.GetCellValue(SGrid.Columns("PercentIN")) = task_.Number17 Then
                Row.SetCellValue(SGrid.Columns("PercentIN"), task_.Number17)
                Row.Cells(SGrid.Columns("PercentIN").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(SGrid.Columns("PercentIN").Index).BackColor = SGrid.BackColor
            End If

        End If

        ' For summary tasks the condition is false, so the Estimated cell is never written and
        ' only its background is reset.
        If Not Row.GetCellValue(SGrid.Columns("Estimated")) = task_.Estimated AndAlso Not task_.Summary Then
            Row.SetCellValue(SGrid.Columns("Estimated"), task_.Estimated)
            Row.Cells(SGrid.Columns("Estimated").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(SGrid.Columns("Estimated").Index).BackColor = SGrid.BackColor
        End If

        ' PaidIN is compared as formatted currency text. An empty cell stands for zero Cost9, and
        ' a cost that drops to zero empties the cell.
        Dim sPaid As String = Row.GetCellValue(SGrid.Columns("PaidIN"))

        If String.IsNullOrEmpty(sPaid) Then
            If Not task_.Cost9 = 0 Then
                Row.SetCellValue(SGrid.Columns("PaidIN"), Format(task_.Cost9, PPInterop.FormatCurrency))
                Row.Cells(SGrid.Columns("PaidIN").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(SGrid.Columns("PaidIN").Index).BackColor = SGrid.BackColor
            End If

        Else
            If task_.Cost9 = 0 Then
                Row.SetCellValue(SGrid.Columns("PaidIN"), String.Empty)
                Row.Cells(SGrid.Columns("PaidIN").Index).BackColor = Color.LavenderBlush
            ElseIf Not sPaid = Format(task_.Cost9, PPInterop.FormatCurrency) Then

                Row.SetCellValue(SGrid.Columns("PaidIN"), Format(task_.Cost9, PPInterop.FormatCurrency))
                Row.Cells(SGrid.Columns("PaidIN").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(SGrid.Columns("PaidIN").Index).BackColor = SGrid.BackColor
            End If
        End If

        Dim sPaid2 As String = Row.GetCellValue(SGrid.Columns("PaidOUT"))

        If String.IsNullOrEmpty(sPaid2) Then
            If Not task_.Cost10 = 0 Then
                Row.SetCellValue(SGrid.Columns("PaidOUT"), Format(task_.Cost10, PPInterop.FormatCurrency))
                Row.Cells(SGrid.Columns("PaidOUT").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(SGrid.Columns("PaidOUT").Index).BackColor = SGrid.BackColor
            End If
        Else
            If task_.Cost10 = 0 Then
                Row.SetCellValue(SGrid.Columns("PaidOUT"), String.Empty)
                Row.Cells(SGrid.Columns("PaidOUT").Index).BackColor = Color.LavenderBlush
            ElseIf Not sPaid2 = Format(task_.Cost10, PPInterop.FormatCurrency) Then
                Row.SetCellValue(SGrid.Columns("PaidOUT"), Format(task_.Cost10, PPInterop.FormatCurrency))
                Row.Cells(SGrid.Columns("PaidOUT").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(SGrid.Columns("PaidOUT").Index).BackColor = SGrid.BackColor
            End If
        End If

        'Updating Payment link data
        If Row.NestedRows.Count = 1 AndAlso Not task_.Summary AndAlso TypeOf Row.NestedRows(0) Is WF.WinGrid.NestedGridRow Then

            ' The predecessor grid is reached through the leaf row's single NestedGridRow; its
            ' rows hold the task IDs stored at build time.
            Dim NGR As WF.WinGrid.NestedGridRow = CType(Row.NestedRows(0), WF.WinGrid.NestedGridRow)

            For Each tNestedRow As WF.WinGrid.GridRow In NGR.NestedGrid.Rows

                ' The trailing "*" placeholder row has no task behind it and is skipped.
                If Not tNestedRow.GetCellValue(tNestedRow.Grid.Columns("TaskID_Nested")) = "*" Then

                    ' The stored value is a task ID, not a UniqueID, so it is looked up with
                    ' Tasks.Item. A failure here propagates to the callers, which rebuild the
                    ' grid.
                    Dim pj_task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Item(tNestedRow.GetCellValue(tNestedRow.Grid.Columns("TaskID_Nested")))

                    If Not tNestedRow.GetCellValue(tNestedRow.Grid.Columns("Task_Nested")) = pj_task_.Name Then
                        tNestedRow.SetCellValue(tNestedRow.Grid.Columns("Task_Nested"), pj_task_.Name)
                        tNestedRow.Cells(tNestedRow.Grid.Columns("Task_Nested").Index).BackColor = Color.LavenderBlush
                    Else
                        tNestedRow.Cells(NGR.NestedGrid.Columns("Task_Nested").Index).BackColor = SGrid.BackColor

                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reports whether a task is, or contains, a PAY-marked leaf that has a Parent and is not
    ''' external. Summary tasks return True on the first matching descendant. Any exception yields
    ''' False.
    ''' </summary>
    Public Shared Function IsInside_PAY(ByVal task_ As Microsoft.Office.Interop.MSProject.Task) As Boolean

        Dim Inside As Boolean = False

        Try

            If task_.Summary Then

                For Each task__ As Microsoft.Office.Interop.MSProject.Task In task_.OutlineChildren

                    If Not task__ Is Nothing Then
                        If IsInside_PAY(task__) Then
                            Return True
                        End If

                    End If
                Next

            Else
                ' A leaf must have a Parent, must not be an external task, and must match the PAY
                ' marker list in Text29.
                If Not task_.Parent Is Nothing AndAlso Not task_.ExternalTask AndAlso DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", task_.Text29) Then Inside = True
            End If

        Catch e As Exception

        End Try

        Return Inside
    End Function

    ''' <summary>
    ''' Adds to SumCost the Cost5 of the first Flag20 assignment for resource res on each CON- or
    ''' PRC-marked leaf below task_. SumCost is not reset, so callers start it at zero. For example,
    ''' two such leaves with Cost5 30000 and 20000 add 50000.
    ''' </summary>
    Public Shared Sub GetSummaryTaskSubconCost(ByVal task_ As MsProject.Task, ByVal res As MsProject.Resource, ByRef SumCost As Double)

        For Each task__ As Microsoft.Office.Interop.MSProject.Task In task_.OutlineChildren

            If task__.Summary Then

                GetSummaryTaskSubconCost(task__, res, SumCost)
            Else
                If DALREBEX_Main.CheckInStr("CON,СМР,БМР", task__.Text29) OrElse DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", task__.Text29) Then
                    For Each ass As MsProject.Assignment In task__.Assignments
                        ' Resources are matched by ID. Only the first Flag20 assignment of that
                        ' resource on a task is counted, so a task adds at most one Cost5.
                        If ass.Flag20 AndAlso ass.Resource.ID = res.ID Then
                            SumCost += ass.Cost5
                            Exit For
                        End If
                    Next
                End If
            End If
        Next

    End Sub

#End Region

#Region "Payments RefreshPlat"

#Region "Cost/Number Synchronization"

    ''' <summary>
    ''' Caches, per resource and grouping level, the CON/PRC total that CostIN_PaymentsOUT_Sync
    ''' computed for the first payment it met in that group. Later payments of the group reuse the
    ''' total instead of summing again.
    ''' </summary>
    Structure SubConPaymentsIN
        Public ResID As Long
        ''' <summary>
        ''' Holds the outline parent's ID for Flag16 payments, or 0 for totals taken over the whole
        ''' project.
        ''' </summary>
        Public ParentTaskID As Long
        Public TotalIN As Double
        ''' <summary>
        ''' Records whether the first payment of the group needed a correction. Later payments of
        ''' the group are adjusted only when this is True.
        ''' </summary>
        Public IsChanged As Boolean
    End Structure

    ''' <summary>
    ''' For each PAY leaf without Text24 that has a Flag20 assignment, keeps Cost10 and the Number17
    ''' share consistent with the resource's CON/PRC total. The total comes from the outline
    ''' parent's subtree for Flag16 tasks, or from the whole project otherwise. Tasks are visited in
    ''' project order, so the first payment of each group decides whether the group changes.
    ''' CostIN_GOP_PaymentsOUT_Sync runs afterwards.
    ''' </summary>
    Public Shared Sub CostIN_PaymentsOUT_Sync(ByVal pj As MSProject.Project)
        Try

            Dim SubConInList As New List(Of SubConPaymentsIN)

            For Each tsk As MSProject.Task In pj.Tasks

                ' Only active, non-summary, non-manual PAY leaves of this project are considered;
                ' subproject and external tasks are excluded.
                If Not tsk Is Nothing AndAlso tsk.Active AndAlso String.IsNullOrEmpty(tsk.Subproject) _
                    AndAlso pj.Name.StartsWith(tsk.Project) _
                    AndAlso Not tsk.Parent Is Nothing AndAlso Not tsk.ExternalTask AndAlso Not tsk.Summary AndAlso Not tsk.Manual _
                    AndAlso DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", tsk.Text29) Then

                    Dim ass As MSProject.Assignment = Nothing
                    ' The first Flag20 assignment on the task is the payment's subcontractor. A
                    ' task without one is skipped.
                    For Each sAss As MSProject.Assignment In tsk.Assignments
                        If sAss.Flag20 Then
                            ass = sAss
                            Exit For
                        End If
                    Next

                    Dim bFrom16 As Boolean = tsk.Flag16

                    If Not ass Is Nothing Then

                        If bFrom16 Then

                            Dim SCIN As SubConPaymentsIN = Nothing

                            Dim BSCIN_p As Boolean = False
                            ' A cached entry matches on resource ID and outline parent ID, so
                            ' Flag16 payments under different summary tasks keep separate totals.
                            For Each cSubconPayment As SubConPaymentsIN In SubConInList
                                If cSubconPayment.ResID = ass.Resource.ID AndAlso cSubconPayment.ParentTaskID = tsk.OutlineParent.ID Then
                                    SCIN = cSubconPayment
                                    BSCIN_p = True
                                    Exit For
                                End If
                            Next

                            If BSCIN_p Then
                                If SCIN.IsChanged AndAlso Not SCIN.TotalIN.Equals(0) Then
                                    ' A task with no work progress, not Estimated and with an
                                    ' empty Text24 gets Cost10 = total × Number17. Otherwise
                                    ' Number17 is recomputed from the fixed Cost10. For example, a
                                    ' total of 50000 and Number17 0.1 give a Cost10 of 5000.
                                    If tsk.PercentWorkComplete = 0 AndAlso Not tsk.Estimated AndAlso String.IsNullOrEmpty(tsk.Text24) Then

                                        Dim dCost As Double = SCIN.TotalIN * tsk.Number17
                                        ass.Cost10 = dCost
                                        tsk.Cost10 = dCost
                                        DALREBEX_Main.SetdResCostAsgValuesEqualToTask(ass)
                                    Else
                                        Dim dPercent As Double = ass.Cost10 / SCIN.TotalIN
                                        ass.Number17 = dPercent
                                        tsk.Number17 = dPercent
                                    End If
                                End If
                            Else
                                ' For the first payment in a group the total is summed afresh. A
                                ' zero total leaves the payment untouched and caches IsChanged as
                                ' False.
                                Dim dSumResCost As Double = 0
                                GetSummaryTaskSubconCost(tsk.OutlineParent, ass.Resource, dSumResCost)

                                Dim bChanged As Boolean = False

                                If Not dSumResCost.Equals(0) Then

                                    Dim dCost As Double = dSumResCost * tsk.Number17
                                    ' Differences of 0.00001 or less are treated as equal, so
                                    ' floating-point noise does not trigger a write.
                                    bChanged = Math.Abs(ass.Cost10 - dCost) > 0.00001
                                    If bChanged Then
                                        If tsk.PercentWorkComplete = 0 AndAlso Not tsk.Estimated AndAlso String.IsNullOrEmpty(tsk.Text24) Then
                                            ass.Cost10 = dCost
                                            tsk.Cost10 = dCost
                                            DALREBEX_Main.SetdResCostAsgValuesEqualToTask(ass)
                                        Else
                                            Dim dPercent As Double = ass.Cost10 / dSumResCost
                                            ass.Number17 = dPercent
                                            tsk.Number17 = dPercent
                                        End If
                                    End If
                                End If

                                ' The entry is cached even when nothing changed, so that later
                                ' payments of this resource and parent do not recompute the total.
                                SubConInList.Add(New SubConPaymentsIN With {.ResID = ass.ResourceID,
                                                                            .ParentTaskID = tsk.OutlineParent.ID,
                                                                            .TotalIN = dSumResCost,
                                                                            .IsChanged = bChanged})

                            End If

                        Else
                            Dim SCIN As SubConPaymentsIN = Nothing

                            Dim BSCIN_p As Boolean = False
                            For Each cSubconPayment As SubConPaymentsIN In SubConInList
                                If cSubconPayment.ResID = ass.Resource.ID AndAlso cSubconPayment.ParentTaskID = 0 Then
                                    SCIN = cSubconPayment
                                    BSCIN_p = True
                                    Exit For
                                End If
                            Next

                            If BSCIN_p Then
                                If SCIN.IsChanged AndAlso Not SCIN.TotalIN.Equals(0) Then
                                    If tsk.PercentWorkComplete = 0 AndAlso Not tsk.Estimated AndAlso String.IsNullOrEmpty(tsk.Text24) Then

                                        Dim dCost As Double = SCIN.TotalIN * tsk.Number17
                                        ass.Cost10 = dCost
                                        tsk.Cost10 = dCost
                                        DALREBEX_Main.SetdResCostAsgValuesEqualToTask(ass)
                                    Else
                                        Dim dPercent As Double = ass.Cost10 / SCIN.TotalIN
                                        ass.Number17 = dPercent
                                        tsk.Number17 = dPercent
                                    End If
                                End If
                            Else
                                ' Without Flag16 the total spans the whole project, starting from
                                ' the project summary task, and is cached under ParentTaskID 0.
                                Dim dSumResCost As Double = 0
                                GetSummaryTaskSubconCost(pj.ProjectSummaryTask, ass.Resource, dSumResCost)

                                Dim bChanged As Boolean = False

                                If Not dSumResCost.Equals(0) Then

                                    Dim dCost As Double = dSumResCost * tsk.Number17
                                    bChanged = Math.Abs(ass.Cost10 - dCost) > 0.00001
                                    If bChanged Then
                                        If tsk.PercentWorkComplete = 0 AndAlso Not tsk.Estimated AndAlso String.IsNullOrEmpty(tsk.Text24) Then
                                            ass.Cost10 = dCost
                                            tsk.Cost10 = dCost
                                            DALREBEX_Main.SetdResCostAsgValuesEqualToTask(ass)
                                        Else
                                            Dim dPercent As Double = ass.Cost10 / dSumResCost
                                            ass.Number17 = dPercent
                                            tsk.Number17 = dPercent
                                        End If
                                    End If
                                End If

                                SubConInList.Add(New SubConPaymentsIN With {.ResID = ass.ResourceID,
                                                                            .ParentTaskID = 0,
                                                                            .TotalIN = dSumResCost,
                                                                            .IsChanged = bChanged})
                            End If

                        End If
                    End If
                End If
            Next

            ' The Text24-based pass runs after Number17 has been settled for all other payments.
            CostIN_GOP_PaymentsOUT_Sync(pj)

        Catch e As Exception
#If DEBUG Then
            Misc.ShowException(e)
#End If
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes Cost10 for PAY leaves that have a Text24 value, working per group of resource and
    ''' OutlineCode10. A Text24 of two dates takes the CON/PRC cost falling in that period; "advnp"
    ''' or "postp" takes a percentage of the group total. A second pass then adds period payments
    ''' for work lying outside the covered periods and deletes payments whose period lies wholly
    ''' outside the work span.
    ''' </summary>
    Public Shared Sub CostIN_GOP_PaymentsOUT_Sync(ByVal pj As MSProject.Project)
        Try

            Dim pay As New List(Of MSProject.Assignment)
            Dim payGOP As New List(Of List(Of MSProject.Assignment))
            Dim payDetail As New List(Of List(Of MSProject.Assignment))

            ' Text24 dates are parsed and written with this fixed culture, so the stored text does
            ' not depend on the user's regional settings.
            Dim cultInfo As New System.Globalization.CultureInfo("es-ES")

            For Each tsk As MSProject.Task In pj.Tasks

                ' Each qualifying payment task contributes its first assignment whose resource has
                ' Flag17; tasks without such an assignment are left out.
                If Not tsk Is Nothing AndAlso pj.Name.StartsWith(tsk.Project) AndAlso
                   DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", tsk.Text29) AndAlso Not String.IsNullOrEmpty(tsk.Text24) AndAlso tsk.Active AndAlso Not tsk.Summary Then

                    For Each ass As MSProject.Assignment In tsk.Assignments
                        If ass.Resource.Flag17 Then
                            pay.Add(ass)
                            Exit For
                        End If
                    Next
                End If
            Next

            ' Payments are handled in order of Finish, so within a group later payments see the
            ' Cost10 values already written by earlier ones.
            pay = pay.OrderBy(Function(i) i.Finish).ToList

            For Each row As MSProject.Assignment In pay

                Dim pGOP As List(Of MSProject.Assignment) = Nothing
                ' OutlineCode10 together with the resource UniqueID identifies a group. The
                ' group's CON/PRC work assignments are cached in payGOP and its payments in
                ' payDetail.
                Dim GOP_Outline As String = row.Task.OutlineCode10

                For Each tList As List(Of MSProject.Assignment) In payGOP
                    If tList.Count > 0 AndAlso tList(0).Task.OutlineCode10 = GOP_Outline AndAlso tList(0).ResourceUniqueID = row.ResourceUniqueID Then
                        pGOP = tList
                        Exit For
                    End If
                Next

                ' The CON/PRC work of the group is its active leaf tasks with the same
                ' OutlineCode10, taking the Flag20 assignment of the same resource on each.
                If pGOP Is Nothing Then
                    pGOP = New List(Of MSProject.Assignment)

                    For Each tsk As MSProject.Task In pj.Tasks
                        If Not tsk Is Nothing AndAlso (DALREBEX_Main.CheckInStr("CON,СМР,БМР", tsk.Text29) OrElse DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", tsk.Text29)) AndAlso
                           tsk.Active AndAlso Not tsk.Summary AndAlso tsk.OutlineCode10 = GOP_Outline Then

                            For Each ass As MSProject.Assignment In tsk.Assignments
                                If ass.Flag20 AndAlso row.ResourceUniqueID = ass.ResourceUniqueID Then
                                    pGOP.Add(ass)
                                    Exit For
                                End If
                            Next

                        End If
                    Next

                    payGOP.Add(pGOP)
                End If

                Dim pCostList As List(Of MSProject.Assignment) = Nothing

                For Each tList As List(Of MSProject.Assignment) In payDetail
                    If tList.Count > 0 AndAlso tList(0).Task.OutlineCode10 = GOP_Outline AndAlso tList(0).ResourceUniqueID = row.ResourceUniqueID Then
                        pCostList = tList
                        Exit For
                    End If
                Next

                ' The group's payments are ordered by Start. The "postp" remainder logic relies on
                ' this order to pick the payment just before the last one.
                If pCostList Is Nothing Then
                    pCostList = (From i As MSProject.Assignment In pay Where i.ResourceUniqueID = row.ResourceUniqueID AndAlso i.Task.OutlineCode10 = GOP_Outline Order By i.Start).ToList
                    payDetail.Add(pCostList)
                End If

                Dim GOP_Cost As Double

                'New calculating method
                If Not row.Task.Estimated AndAlso pGOP.Count > 0 Then

                    Dim _GOP_Cost As Double = Aggregate s As MSProject.Assignment In pGOP Into Sum(CInt(s.Cost5))

                    ' Text24 holds either "start|finish" or a single keyword, so the split yields
                    ' two parts for a period payment.
                    Dim PayArray() As String = Split(row.Task.Text24, "|")

                    If PayArray.Length = 2 Then
                        Dim tStart, tFinish As Date
                        If Date.TryParse(PayArray(0), cultInfo, Globalization.DateTimeStyles.None, tStart) AndAlso Date.TryParse(PayArray(1), cultInfo, Globalization.DateTimeStyles.None, tFinish) Then

                            GOP_Cost = GetCostINforPeriod(pGOP, tStart, tFinish)

                            Dim dRetain As Double = row.Task.Number19
                            ' A Number19 from 0 up to 100 is a percentage withheld from the period
                            ' amount. For example, 10000 of work in the period with Number19 5
                            ' gives 9500. Values of 100 or more change nothing.
                            If dRetain >= 0 AndAlso dRetain < 100 Then
                                GOP_Cost *= (1 - dRetain / 100)
                                If Math.Abs(row.Cost10 - GOP_Cost) > 0.00001 Then
                                    row.Cost10 = Math.Round(GOP_Cost, 5)
                                    row.Task.Cost10 = row.Cost10
                                    row.Resource.Assignments.UniqueID(row.UniqueID).Cost10 = row.Cost10
                                End If
                            ElseIf dRetain < 0 Then

                                Dim advCost As Double = Aggregate item As MSProject.Assignment In pGOP Into Sum(CDbl(item.Cost5))

                                Dim dRetProcCost As Double = advCost * Math.Abs(dRetain / 100)

                                ' For a negative Number19, for example Number19 −5, Number18 10, a
                                ' period cost of 10000 and a group total of 100000: 10000 × (1 −
                                ' 15/100) + 5000 = 13500.
                                GOP_Cost = GOP_Cost * (1 - (row.Task.Number18 + Math.Abs(dRetain)) / 100) + dRetProcCost

                                If Math.Abs(row.Cost10 - GOP_Cost) > 0.00001 Then
                                    row.Cost10 = Math.Round(GOP_Cost, 5)
                                    row.Task.Cost10 = row.Cost10
                                    row.Resource.Assignments.UniqueID(row.UniqueID).Cost10 = row.Cost10
                                End If

                                ' This payment then absorbs the gap between the group total and
                                ' the sum of all the group's payments. It is skipped when that
                                ' would push its Cost10 below zero.
                                Dim post_ As Double = Aggregate i As MSProject.Assignment In pCostList Into Sum(CDbl(i.Cost10))

                                Dim RetProcentDiff As Double = advCost - post_

                                If Math.Abs(RetProcentDiff) > 0.00001 Then
                                    If Not (RetProcentDiff < 0 AndAlso Math.Abs(RetProcentDiff) > row.Cost10) Then
                                        row.Cost10 = Math.Round(row.Cost10 + RetProcentDiff, 5)
                                        row.Task.Cost10 = row.Cost10
                                        row.Resource.Assignments.UniqueID(row.UniqueID).Cost10 = row.Cost10
                                    End If
                                End If
                            End If
                        End If
                    Else
                        ' Keyword payments take Number19 percent of the group's total Cost5. For
                        ' example, 100000 with Number19 10 gives 10000.
                        If PayArray(0) = "advnp" OrElse PayArray(0) = "postp" Then

                            Dim postpCost As Double = Aggregate item As MSProject.Assignment In pGOP Into Sum(CDbl(item.Cost5))

                            Dim dProcentCost As Double = postpCost * (row.Task.Number19 / 100)

                            If Math.Abs(row.Cost10 - dProcentCost) > 0.00001 Then
                                row.Cost10 = Math.Round(dProcentCost, 5)
                                row.Task.Cost10 = row.Cost10
                                row.Resource.Assignments.UniqueID(row.UniqueID).Cost10 = row.Cost10
                            End If

                            'If Last
                            If PayArray(0) = "postp" Then
                                Dim ID As Long = row.ResourceUniqueID
                                Dim u_ID As Integer = row.UniqueID
                                ' For "postp" with more than one payment, the difference between
                                ' the group total and the payments' sum is added to the payment
                                ' just before the last by Start. It falls back to this payment
                                ' when a negative difference would exceed that one's Cost10.
                                If pCostList.Count > 1 Then
                                    Dim result As Double = 0
                                    result = Aggregate i As MSProject.Assignment In pCostList Into Sum(CDbl(i.Cost10))

                                    Dim dDiff As Double = postpCost - result

                                    If Math.Abs(dDiff) > 0.00001 Then
                                        Dim tempAss As MSProject.Assignment = pCostList(pCostList.Count - 2)
                                        If dDiff < 0 AndAlso Math.Abs(dDiff) > tempAss.Cost10 Then
                                            tempAss = row
                                        End If

                                        tempAss.Cost10 = Math.Round(tempAss.Cost10 + dDiff, 5)
                                        tempAss.Task.Cost10 = tempAss.Cost10
                                        tempAss.Resource.Assignments.UniqueID(tempAss.UniqueID).Cost10 = tempAss.Cost10
                                    End If

                                End If
                            End If


                        End If
                    End If

                End If


            Next

            ' The second pass works per cached CON/PRC group. It queues payments for deletion,
            ' extends periods after and before the covered range, and moves a withheld amount off
            ' deleted payments. Deletions happen only after all groups have been handled.
            If pay.Any Then

                Dim tasksToDelete As New List(Of MSProject.Task)

                For Each pRowList As List(Of MSProject.Assignment) In payGOP

                    If pRowList.Count = 0 Then Continue For

                    ' pRow gives the earliest work start and pRowByFinish the latest work finish.
                    ' Together they define the work span that payment periods must cover.
                    Dim pRow As IOrderedEnumerable(Of MSProject.Assignment) = From i As MSProject.Assignment In pRowList Order By i.Start
                    Dim pRowByFinish As IOrderedEnumerable(Of MSProject.Assignment) = From i As MSProject.Assignment In pRowList Order By i.Finish

                    Dim GOP_Outline As String = pRow(0).Task.OutlineCode10
                    Dim GOP_Res As MSProject.Resource = pRow(0).Resource

                    ' Here pGOP holds the group's payments, ordered by Finish, and not the work
                    ' assignments it holds in the first loop.
                    Dim pGOP As IOrderedEnumerable(Of MSProject.Assignment) = From i As MSProject.Assignment In pay
                                                                              Where i.ResourceUniqueID = GOP_Res.UniqueID AndAlso i.Task.OutlineCode10 = GOP_Outline
                                                                              Order By i.Finish

                    If pGOP.Any Then

                        For ns As Integer = 0 To pGOP.Count - 1
                            Dim payPeriod() As String = Split(pGOP(ns).Task.Text24, "|")
                            Dim payFinish, payStart As Date
                            If payPeriod.Length = 2 AndAlso Date.TryParse(payPeriod(1), cultInfo, Globalization.DateTimeStyles.None, payFinish) AndAlso Date.TryParse(payPeriod(0), cultInfo, Globalization.DateTimeStyles.None, payStart) Then
                                ' A dated payment whose period lies wholly before or after the
                                ' work span, and that has no progress and is not Estimated, is
                                ' queued for deletion.
                                If pRow(0).Start > payFinish OrElse pRowByFinish.Last.Finish < payStart Then
                                    If pGOP(ns).Task.PercentComplete = 0 AndAlso Not pGOP(ns).Task.Estimated Then
                                        tasksToDelete.Add(pGOP(ns).Task)
                                    End If
                                End If
                            End If
                        Next

                        ' Percentages come from the first "advnp" and the first "postp" payment,
                        ' when present. They are added into totalRetain, which new period payments
                        ' withhold.
                        Dim advnpProc As Double? = Nothing
                        Dim postpProc As Double? = Nothing

                        Dim advnpPays As IEnumerable(Of MSProject.Assignment) = From i As MSProject.Assignment In pGOP Where i.Task.Text24 = "advnp"
                        If advnpPays.Any Then advnpProc = advnpPays.First.Task.Number19

                        Dim postpPays As IEnumerable(Of MSProject.Assignment) = From i As MSProject.Assignment In pGOP Where i.Task.Text24 = "postp"
                        If postpPays.Any Then postpProc = postpPays.First.Task.Number19

                        Dim totalRetain As Double? = Nothing
                        Dim bRetainLast As Boolean = False

                        ' Without a "postp" payment, a negative Number19 on the last payment
                        ' supplies the withheld percentage. The new final period then takes over
                        ' that role.
                        If Not postpProc.HasValue AndAlso pGOP.Last.Task.Number19 < 0 Then
                            postpProc = Math.Abs(pGOP.Last.Task.Number19)
                            bRetainLast = True
                        End If

                        If postpProc.HasValue Then
                            If advnpProc.HasValue Then
                                totalRetain = postpProc.Value + advnpProc.Value
                            Else
                                totalRetain = postpProc.Value
                            End If
                        ElseIf advnpProc.HasValue Then
                            totalRetain = advnpProc.Value
                        End If

                        ' New tail periods continue from the last dated payment; a trailing
                        ' "postp" payment is stepped over.
                        Dim lastPayTask As MSProject.Task = pGOP.Last.Task
                        If pGOP.Last.Task.Text24 = "postp" Then lastPayTask = pGOP(pGOP.Count - 2).Task

                        Dim lastPayPeriod() As String = Split(lastPayTask.Text24, "|")
                        Dim periodStart, periodFinish As Date

                        ' Tail periods are added only when that payment's period parses and the
                        ' work finishes after it.
                        If lastPayPeriod.Length = 2 AndAlso Date.TryParse(lastPayPeriod(0), cultInfo, Globalization.DateTimeStyles.None, periodStart) AndAlso Date.TryParse(lastPayPeriod(1), cultInfo, Globalization.DateTimeStyles.None, periodFinish) AndAlso pRowByFinish.Last.Finish > periodFinish Then

                            Dim taskStart As Date = lastPayTask.Start
                            Dim tailSpan As TimeSpan = CDate(pRowByFinish.Last.Finish) - periodFinish
                            Dim periodSpan As TimeSpan = periodFinish - periodStart
                            Dim shiftCount As Integer = 0

                            ' When the work starts after that period, the period is rolled forward
                            ' to the one containing the work start. shiftCount counts the skipped
                            ' periods so they are not created.
                            If pRow(0).Start > periodFinish Then
                                While pRow(0).Start > periodFinish
                                    periodStart = periodFinish
                                    periodFinish = periodFinish.Add(periodSpan)
                                    taskStart = taskStart.Add(periodSpan)
                                    shiftCount += 1
                                End While
                                shiftCount -= 1
                                periodFinish = periodStart
                                taskStart = taskStart.Add(-periodSpan)
                            End If

                            ' Integer division counts whole periods. For example, a 70-day tail
                            ' with 30-day periods and no shift gives 70 \ 30 + 1 = 3 new payments.
                            Dim periodsCount As Integer = tailSpan.Days \ periodSpan.Days - shiftCount + 1
                            Dim prevTaskID As Integer = lastPayTask.ID

                            For nP As Integer = 0 To periodsCount - 1
                                periodStart = periodFinish
                                periodFinish = periodFinish.Add(periodSpan)
                                taskStart = taskStart.Add(periodSpan)

                                ' Each new task is inserted directly after the previous one, and
                                ' prevTaskID follows it, so the new payments stay in period order.
                                Dim newTask As MSProject.Task = pj.Tasks.Add(String.Format(My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_FromTo, My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_PayForPeriod, periodStart.ToShortDateString, periodFinish.ToShortDateString), prevTaskID + 1)
                                newTask.Start = taskStart
                                prevTaskID = newTask.ID

                                Dim newAsg As MSProject.Assignment = newTask.Assignments.Add(, GOP_Res.ID)
                                Dim newCost As Double

                                ' When bRetainLast is set, the final new period also carries the
                                ' withheld share of the group total. Its Number19 is set to the
                                ' negative percentage and its Number18 to the "advnp" percentage,
                                ' or 0.
                                If nP = periodsCount - 1 AndAlso bRetainLast Then
                                    Dim totalCost5 As Double = pRowList.Sum(Function(i) CDbl(i.Cost5))
                                    newCost = GetCostINforPeriod(pRowList, periodStart, periodFinish) * (1 - totalRetain.Value / 100) + totalCost5 * postpProc.Value / 100
                                    newTask.Number19 = -postpProc.Value
                                    newTask.Number18 = advnpProc.GetValueOrDefault()

                                    Dim lastAsg As MSProject.Assignment = pGOP.Last
                                    ' That withheld share is taken off the former last payment,
                                    ' which becomes an ordinary payment with Number19 =
                                    ' totalRetain. It is updated through the task, its assignment,
                                    ' and the resource's copy of the assignment.
                                    lastAsg.Task.Cost10 -= totalCost5 * postpProc.Value / 100
                                    lastAsg.Task.Number19 = totalRetain.Value
                                    lastAsg.Task.Number18 = 0
                                    lastAsg.Cost10 = lastAsg.Task.Cost10
                                    lastAsg.Number19 = totalRetain.Value
                                    lastAsg.Number18 = 0
                                    lastAsg = lastAsg.Resource.Assignments.UniqueID(lastAsg.UniqueID)
                                    lastAsg.Cost10 = lastAsg.Task.Cost10
                                    lastAsg.Number19 = totalRetain.Value
                                    lastAsg.Number18 = 0
                                Else
                                    ' An ordinary new period gets its work cost for the period,
                                    ' reduced by totalRetain percent when one is known.
                                    newCost = GetCostINforPeriod(pRowList, periodStart, periodFinish)
                                    If totalRetain.HasValue Then
                                        newCost *= 1 - totalRetain.Value / 100
                                        newTask.Number19 = totalRetain.Value
                                    End If
                                End If

                                ' New payments copy OutlineCode10 and Text29 from their neighbour,
                                ' so the later grouping and the PAY filters pick them up.
                                newTask.OutlineCode10 = lastPayTask.OutlineCode10
                                newAsg.Flag20 = True
                                newCost = Math.Round(newCost, 5)
                                newAsg.Cost10 = newCost
                                newAsg.Number19 = newTask.Number19
                                ' Cost10, Flag20 and Number19 are set both on the new assignment
                                ' and on the task's first assignment.
                                With newAsg.Task.Assignments.Item(1)
                                    .Flag20 = True
                                    .Cost10 = newCost
                                    .Number19 = newTask.Number19
                                End With
                                newTask.Cost10 = newCost
                                ' Text24 is written as "start|finish" in the fixed culture, so the
                                ' next run parses it as a period payment.
                                newTask.Text24 = String.Format("{0}{1}{2}", periodStart.ToString(cultInfo), "|", periodFinish.ToString(cultInfo))
                                newTask.Text29 = lastPayTask.Text29
                            Next
                        End If

                        ' Head periods are built back from the first dated payment; a leading
                        ' "advnp" payment is stepped over.
                        Dim firstPayTask As MSProject.Task = pGOP.First.Task
                        If pGOP.First.Task.Text24 = "advnp" Then firstPayTask = pGOP(1).Task

                        Dim firstPayPeriod() As String = Split(firstPayTask.Text24, "|")
                        Dim fPeriodStart, fPeriodFinish As Date

                        If firstPayPeriod.Length = 2 AndAlso Date.TryParse(firstPayPeriod(0), cultInfo, Globalization.DateTimeStyles.None, fPeriodStart) AndAlso Date.TryParse(firstPayPeriod(1), cultInfo, Globalization.DateTimeStyles.None, fPeriodFinish) AndAlso pRow.First.Start < fPeriodStart Then

                            Dim fTaskStart As Date = firstPayTask.Start
                            Dim headSpan As TimeSpan = fPeriodStart - CDate(pRow.First.Start)
                            Dim fPeriodSpan As TimeSpan = fPeriodFinish - fPeriodStart
                            Dim fShiftCount As Integer = 0

                            ' When the work finishes before the first period, the period is rolled
                            ' back to the one containing the work's last finish, and fShiftCount
                            ' counts the skipped periods.
                            If pRowByFinish.Last.Finish < fPeriodStart Then
                                While pRowByFinish.Last.Finish < fPeriodStart
                                    fPeriodFinish = fPeriodStart
                                    fPeriodStart = fPeriodStart.Add(-fPeriodSpan)
                                    fTaskStart = fTaskStart.Add(-fPeriodSpan)
                                    fShiftCount += 1
                                End While
                                fShiftCount -= 1
                                fPeriodStart = fPeriodFinish
                                fTaskStart = fTaskStart.Add(fPeriodSpan)
                            End If

                            ' This mirrors the tail count. For example, a 45-day head with 30-day
                            ' periods and no shift gives 45 \ 30 + 1 = 2 new payments, each
                            ' inserted before the previous one.
                            Dim fPeriodsCount As Integer = headSpan.Days \ fPeriodSpan.Days - fShiftCount + 1
                            Dim nextTaskID As Integer = firstPayTask.ID

                            For nP As Integer = 0 To fPeriodsCount - 1
                                fPeriodFinish = fPeriodStart
                                fPeriodStart = fPeriodStart.Add(-fPeriodSpan)
                                fTaskStart = fTaskStart.Add(-fPeriodSpan)

                                ' Inserting at nextTaskID places each new task in front of the one
                                ' created before it, so the earlier periods end up first.
                                Dim newTask As MSProject.Task = pj.Tasks.Add(String.Format(My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_FromTo, My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_PayForPeriod, fPeriodStart.ToShortDateString, fPeriodFinish.ToShortDateString), nextTaskID)
                                newTask.Start = fTaskStart
                                nextTaskID = newTask.ID

                                Dim newAsg As MSProject.Assignment = newTask.Assignments.Add(, GOP_Res.ID)
                                Dim newCost As Double = GetCostINforPeriod(pRowList, fPeriodStart, fPeriodFinish)
                                If totalRetain.HasValue Then
                                    newCost *= 1 - totalRetain.Value / 100
                                    newTask.Number19 = totalRetain.Value
                                End If

                                newTask.OutlineCode10 = firstPayTask.OutlineCode10
                                newAsg.Flag20 = True
                                newCost = Math.Round(newCost, 5)
                                newAsg.Cost10 = newCost
                                newAsg.Number19 = newTask.Number19
                                With newAsg.Task.Assignments.Item(1)
                                    .Flag20 = True
                                    .Cost10 = newCost
                                    .Number19 = newTask.Number19
                                End With
                                newTask.Cost10 = newCost
                                newTask.Text24 = String.Format("{0}{1}{2}", fPeriodStart.ToString(cultInfo), "|", fPeriodFinish.ToString(cultInfo))
                                newTask.Text29 = firstPayTask.Text29
                            Next
                        End If

                    End If

                    'Deleting pay nested tasks
                    Dim tasks_toDelete As IEnumerable(Of MSProject.Task) = From td As MSProject.Task In tasksToDelete Where td.OutlineCode10 = GOP_Outline AndAlso td.Number19 < 0
                    ' Among the group's queued deletions, only those with a negative Number19
                    ' matter here. The amount of the first of them is handed to a surviving
                    ' payment before deletion.
                    If tasks_toDelete.Any Then
                        'Reversed direction (From Last to First)

                        For ss As Integer = pGOP.Count - 1 To 0 Step -1

                            ' The search starts from the latest payment with a negative Number19,
                            ' then walks back to the nearest payment that is not queued for
                            ' deletion.
                            If pGOP(ss).Task.Number19 < 0 Then

                                For nn As Integer = ss To 0 Step -1

                                    Dim tTask As MSProject.Task = pGOP(nn).Task

                                    If Not (From td As MSProject.Task In tasksToDelete Where td.OutlineCode10 = GOP_Outline AndAlso td.UniqueID = tTask.UniqueID).Any Then
                                        ' That payment receives the deleted task's Cost10,
                                        ' Number19 and Number18, with the cost written to the
                                        ' task, its assignment and the resource's copy.
                                        Dim dCost As Double = tasks_toDelete(0).Cost10
                                        tTask.Cost10 += dCost
                                        tTask.Assignments.Item(1).Cost10 = tTask.Cost10
                                        tTask.Assignments.Item(1).Resource.Assignments.UniqueID(tTask.Assignments.Item(1).UniqueID).Cost10 = tTask.Cost10
                                        tTask.Number19 = tasks_toDelete(0).Number19
                                        tTask.Number18 = tasks_toDelete(0).Number18
                                        Exit For
                                    End If
                                Next

                                Exit For
                            End If
                        Next

                    End If

                Next

                ' Deletion waits until every group is processed, so the queries above never meet a
                ' deleted task.
                For Each tskd As MSProject.Task In tasksToDelete
                    tskd.Delete()
                Next

            End If


        Catch e As Exception
#If DEBUG Then
            Misc.ShowException(e)
#End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the part of the assignments' Cost5 that falls in the period, prorated by the daily
    ''' timescaled work. For example, a Cost5 of 12000 with total Work 4800 and 1200 of it in the
    ''' period contributes 3000. The function has no declared return type, so it returns Object.
    ''' </summary>
    Friend Shared Function GetCostINforPeriod(ByVal _DG_SMR_SubconAsg_list As List(Of MSProject.Assignment), ByVal _SMR_PayPeriod_start As Date, ByVal _SMR_PayPeriod_finish As Date)

        Dim CostInPeriod As Double
        For Each sma As MSProject.Assignment In _DG_SMR_SubconAsg_list
            ' Assignments with zero Work are skipped, which avoids dividing by zero.
            If Not sma.Work.Equals(0.0) Then
                Dim WorkInPeriod As Double = 0

                Dim tsv As MSProject.TimeScaleValues = sma.TimeScaleData(_SMR_PayPeriod_start,
                                                                         _SMR_PayPeriod_finish,
                                                                         MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork,
                                                                         MSProject.PjTimescaleUnit.pjTimescaleDays, 1)

                For Each tsvd As MSProject.TimeScaleValue In tsv
                    ' Days without work return non-numeric values and are left out of the sum.
                    If IsNumeric(tsvd.Value) Then WorkInPeriod += tsvd.Value
                Next

                ' When the period holds all the work, the full Cost5 is added, avoiding rounding
                ' drift from the division.
                If Math.Abs(WorkInPeriod - sma.Work) < 0.00001 Then
                    CostInPeriod += sma.Cost5
                Else
                    CostInPeriod += sma.Cost5 * WorkInPeriod / sma.Work
                End If
            End If
        Next

        Return CostInPeriod
    End Function


    ''' <summary>
    ''' Splits a resource's assignments on active leaf tasks into CON/PRC work and PAY payments,
    ''' using new lists. Cost5 of work and Cost10 of payments are added to the ByRef totals without
    ''' resetting them. A task matching both marker lists lands in both lists. A Nothing resource
    ''' leaves all arguments unchanged.
    ''' </summary>
    Friend Shared Sub GetSubCon_Assignments(ByVal SelSubconRes As MSProject.Resource, ByRef SubConAssignments As List(Of MSProject.Assignment), ByRef SubConPayments As List(Of MSProject.Assignment), Optional ByRef SMR_Proc_Total As Double = 0, Optional ByRef Payments_Total As Double = 0)

        If Not SelSubconRes Is Nothing Then

            SubConAssignments = New List(Of MSProject.Assignment)
            SubConPayments = New List(Of MSProject.Assignment)

            For Each sAsg As MSProject.Assignment In SelSubconRes.Assignments
                If sAsg.Task.Active AndAlso Not sAsg.Task.Summary Then

                    If DALREBEX_Main.CheckInStr("CON,СМР,БМР", sAsg.Task.Text29) OrElse DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", sAsg.Task.Text29) Then
                        SubConAssignments.Add(sAsg)
                        SMR_Proc_Total += sAsg.Cost5
                    End If

                    If DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", sAsg.Task.Text29) Then
                        SubConPayments.Add(sAsg)
                        Payments_Total += sAsg.Cost10
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' For assignments whose task has OutlineCode10 equal to DOG_Name, returns the earliest start,
    ''' the latest finish and the summed Cost5. Nothing is changed when the list is Nothing or
    ''' empty.
    ''' </summary>
    Friend Shared Sub GetDogovorParams(ByVal SubConAssignments As List(Of MSProject.Assignment), ByVal DOG_Name As String, ByRef NearestTask_Start As Date, ByRef LatestTask_Finish As Date, ByRef DOG_Total As Double)
        If Not SubConAssignments Is Nothing AndAlso SubConAssignments.Count > 0 Then

            Dim tpj As MSProject.Project = CType(SubConAssignments.First.Parent, MSProject.Project)

            ' The search bounds start inverted, at project finish and project start, so any match
            ' narrows them. With no match, the start comes back as the project finish and the
            ' finish as the project start.
            Dim tTS As Date = tpj.ProjectFinish
            Dim tTF As Date = tpj.ProjectStart
            Dim TotalState As Double = 0

            For Each sAsg As MSProject.Assignment In SubConAssignments
                If sAsg.Task.OutlineCode10 = DOG_Name Then
                    If sAsg.Task.Start < tTS Then tTS = sAsg.Task.Start
                    If sAsg.Task.Finish > tTF Then tTF = sAsg.Task.Finish
                    TotalState += sAsg.Cost5
                End If
            Next
            ' Each ByRef value is assigned only when it differs from the computed one.
            If Not NearestTask_Start.Equals(tTS) Then NearestTask_Start = tTS
            If Not LatestTask_Finish.Equals(tTF) Then LatestTask_Finish = tTF
            If Not DOG_Total.Equals(TotalState) Then DOG_Total = TotalState

        End If
    End Sub

#End Region

#End Region


End Class
