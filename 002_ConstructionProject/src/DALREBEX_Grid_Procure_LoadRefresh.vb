' Builds and refreshes the procurement grid on DALREBEX_Grid_Procure from a Microsoft Project task
' tree, and writes some derived values back into the tasks. TskListloadProc fills the grid: an
' active summary task becomes a bold root row whose children are added recursively by
' GridBuilderProc, and each leaf becomes a row built by Procurement_Task. A leaf row can carry one
' nested grid of the tasks whose Text24 links point at it; AddOrResfreshNestedSMRTasklinks builds
' and later reconciles that grid, storing the summed linked volume in Number14 and the linked
' UniqueIDs in Text24. SGridRefreshProc and SGridRowResfreshProc walk the existing rows, rewrite
' cells that differ from the project and tint them, and give unchanged cells the grid's own back
' color. GridBuilderProc reads the shared CurPj, so TskListloadProc must set it first.
Imports Microsoft.Office.Interop.MSProject
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Specialized
Imports ConstructionProject.PPInterop

''' <summary>
''' All members are Shared, so callers use the class without an instance; the state it relies on
''' between calls is the outer CurPj project and the AsgBeforeChangeEventAllow switch.
''' </summary>
Public Class DALREBEX_Grid_Procure_LoadRefresh

#Region "Загрузка дерева задач в таблицу на DALREBEX_Grid_Procure"

    ''' <summary>
    ''' Loads the tree rooted at task_ into frm_Procure.SGrid_Procure, and does nothing unless
    ''' IsWorkUnitsCorrect accepts the task's project. The grid is set up for in-cell editing,
    ''' sorting on header click and tree display before any row is built, so the rows are created
    ''' with those settings already in place.
    ''' </summary>
    Friend Shared Sub TskListloadProc(ByVal task_ As Task, ByVal frm_Procure As DALREBEX_Grid_Procure)

        Dim Curpjv As Project = task_.Parent
        If DALREBEX_Main.IsWorkUnitsCorrect(Curpjv) = True Then
            ' The value of AsgBeforeChangeEventAllow at entry is kept in flag, and the switch is
            ' cleared for the whole load, while rows are built and task fields are written. It is
            ' set back to True afterwards only if it was on at entry, so a caller that had it off
            ' keeps it off.
            Dim flag As Boolean = AsgBeforeChangeEventAllow
            If flag Then
                AsgBeforeChangeEventAllow = False
            End If

            ' The cursor is reset after the Try block, so the default cursor comes back whether
            ' the load succeeds or an exception is reported.
            frm_Procure.Cursor = Cursors.WaitCursor
            Try

                'processing of Procurement Main
                With frm_Procure.SGrid_Procure
                    Dim newRow_sgrid As GridRow
                    ' CurPj is assigned here because GridBuilderProc takes its project from CurPj
                    ' rather than from its task argument; it must be set before the
                    ' GridBuilderProc call below.
                    CurPj = Curpjv
                    .AllowGroupCollapse = True
                    .ShowTreeButtons = True
                    .ShowTreeLines = True
                    .AllowPaste = True
                    .CausesValidation = True
                    .ColumnClickBehavior = ColumnClickBehavior.Sort
                    .GridLines = GridLinesDisplayType.Both
                    .KeyboardEditMode = KeyboardEditMode.EnterKey Or KeyboardEditMode.F2Key
                    .MouseEditMode = MouseEditMode.SingleClick
                    .NullRepresentation = ""
                    .RowEditMode = RowEditMode.InCell
                    .RowHighlightType = RowHighlightType.CellAndRowHeader
                    .TabStop = True

                    ' Only an active summary task becomes a root row with children. Any other
                    ' task, an inactive summary included, goes to Procurement_Task, which adds no
                    ' row at all for an inactive task.
                    If task_.Summary AndAlso task_.Active Then

                        newRow_sgrid = .NewRow()
                        newRow_sgrid.SetCellValue(.Columns("TaskName"), task_.Name)
                        newRow_sgrid.SetCellValue(.Columns("Measure"), task_.Text30)
                        newRow_sgrid.SetCellValue(.Columns("Start"), task_.Start)
                        newRow_sgrid.SetCellValue(.Columns("Finish"), task_.Finish)
                        ' Project gives Duration in minutes, so dividing by 60 times HoursPerDay
                        ' gives working days: 4800 minutes at 8 hours per day gives 4800 / 480 =
                        ' 10, shown with the unit text from DALREBEX_Constants.d after it.
                        newRow_sgrid.SetCellValue(.Columns("Duration"), Format(task_.Duration / (60 * Curpjv.HoursPerDay), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)))
                        newRow_sgrid.SetCellValue(.Columns("TaskID"), task_.UniqueID)
                        ' Zero values of Number20, PhysicalPercentComplete, Cost4 and Number19 are
                        ' skipped so those cells stay empty rather than showing 0; CostIN is
                        ' always written, and the FValue cell is light gray on summary rows
                        ' whether or not it holds a value.
                        If task_.Number20 <> 0 Then newRow_sgrid.SetCellValue(.Columns("FValue"), task_.Number20)
                        newRow_sgrid.Cells(.Columns("FValue").Index).ForeColor = Color.LightGray
                        newRow_sgrid.SetCellValue(.Columns("CostIN"), Format(task_.Cost5, FormatCurrency()))
                        ' PhysicalPercentComplete is a whole percentage and is stored as a
                        ' fraction: 45 becomes 0.45.
                        If Not task_.PhysicalPercentComplete = 0 Then newRow_sgrid.SetCellValue(.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
                        If Not task_.Cost4 = 0 Then newRow_sgrid.SetCellValue(.Columns("FactCostIN"), Format(task_.Cost4, FormatCurrency()))
                        If task_.Number19 <> 0 Then newRow_sgrid.SetCellValue(.Columns("ActsIN"), Format(task_.Number19, FormatCurrency()))

                        ' The subtree is built into newRow_sgrid before that row is added to the
                        ' grid, so the root row enters the grid with all its children already
                        ' attached.
                        GridBuilderProc(frm_Procure.SGrid_Procure, task_, newRow_sgrid)

                        .Rows.Add(newRow_sgrid)

                    Else
                        ' A task passed here without being an active summary becomes a single
                        ' top-level row, because Procurement_Task gets no SubRow.
                        Procurement_Task(frm_Procure.SGrid_Procure, task_)
                    End If

                    ' Only the first grid row is expanded here; GridBuilderProc expands each
                    ' summary child row as it creates it.
                    frm_Procure.SGrid_Procure.Rows(0).Expanded = True

                End With

            Catch ex As Exception

                ' Any exception ends the build at the failing step and is reported through
                ' ShowException with the localized TskListloadProcEx text.
                ShowException(ex, My.Resources.DALREBEXLoc_messages.TskListloadProcEx)
            End Try

            frm_Procure.Cursor = Cursors.Default

            If flag Then
                AsgBeforeChangeEventAllow = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the active children of task_ under Row in OutlineChildren order, recursing into
    ''' summaries. A child is skipped when IsInside_PROC finds no procurement leaf in it, so whole
    ''' branches without such leaves never appear. The project used for the duration math comes from
    ''' CurPj.
    ''' </summary>
    Private Shared Sub GridBuilderProc(ByVal SGrid As WinGrid, ByVal task_ As Task, ByVal Row As GridRow)

        Dim Curpjv As Project = CurPj
        Dim childGridRow As GridRow
        ' One bold Font is created per call and shared by nine value cells of Row; Measure and the
        ' other cells keep the grid font. Every summary row passes through here as Row, so each
        ' one ends up bold.
        Dim newFont As Font = New Font(SGrid.Font.FontFamily, SGrid.Font.Size, FontStyle.Bold)
        Row.Cells(SGrid.Columns("TaskName").Index).Font = newFont
        Row.Cells(SGrid.Columns("FValue").Index).Font = newFont
        Row.Cells(SGrid.Columns("Duration").Index).Font = newFont
        Row.Cells(SGrid.Columns("Start").Index).Font = newFont
        Row.Cells(SGrid.Columns("Finish").Index).Font = newFont
        Row.Cells(SGrid.Columns("CostIN").Index).Font = newFont
        Row.Cells(SGrid.Columns("Progress").Index).Font = newFont
        Row.Cells(SGrid.Columns("FactCostIN").Index).Font = newFont
        Row.Cells(SGrid.Columns("ActsIN").Index).Font = newFont

        For Each Stask As Task In task_.OutlineChildren

            If Not Stask Is Nothing Then

                ' An inactive child, or one with no procurement leaf beneath it, is dropped
                ' together with its whole subtree.
                If Stask.Active AndAlso IsInside_PROC(Stask) Then

                    If Stask.Summary Then

                        childGridRow = SGrid.NewRow()
                        childGridRow.SetCellValue(SGrid.Columns("TaskName"), Stask.Name)
                        childGridRow.SetCellValue(SGrid.Columns("Measure"), Stask.Text30)
                        childGridRow.SetCellValue(SGrid.Columns("Duration"), Format(Stask.Duration / (Curpjv.HoursPerDay * 60), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)))
                        childGridRow.SetCellValue(SGrid.Columns("Start"), Stask.Start)
                        childGridRow.SetCellValue(SGrid.Columns("Finish"), Stask.Finish)
                        childGridRow.SetCellValue(SGrid.Columns("TaskID"), Stask.UniqueID)
                        If Not Stask.Number20 = 0 Then childGridRow.SetCellValue(SGrid.Columns("FValue"), Stask.Number20)
                        childGridRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.LightGray
                        childGridRow.SetCellValue(SGrid.Columns("CostIN"), Format(Stask.Cost5, FormatCurrency()))
                        If Not Stask.PhysicalPercentComplete = 0 Then childGridRow.SetCellValue(SGrid.Columns("Progress"), CDbl(Stask.PhysicalPercentComplete / 100))
                        If Not Stask.Cost4 = 0 Then childGridRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(Stask.Cost4, FormatCurrency()))
                        If Not Stask.Number19 = 0 Then childGridRow.SetCellValue(SGrid.Columns("ActsIN"), Format(Stask.Number19, FormatCurrency()))

                        ' The summary child row is expanded and attached under Row, and the
                        ' recursive call then bolds it and fills in its own children.
                        childGridRow.Expanded = True

                        Row.NestedRows.Add(childGridRow)
                        GridBuilderProc(SGrid, Stask, childGridRow)

                    Else
                        ' A leaf goes to Procurement_Task with Row as SubRow, so its row is nested
                        ' under this summary and not added at the top level of the grid.
                        Procurement_Task(SGrid, Stask, Row)
                    End If

                End If

            End If

        Next
    End Sub

    ''' <summary>
    ''' Builds one row for a task and nests it under SubRow, or adds it at the top of the grid when
    ''' SubRow is omitted. Besides filling cells it writes into the task: CheckMeasure may set
    ''' Text30 and Text28, Flag20 assignments set Number20 and Number16, and
    ''' AddOrResfreshNestedSMRTasklinks sets Number14 and Text24. A task whose Parent is Nothing, or
    ''' that is inactive, produces no row.
    ''' </summary>
    Private Shared Sub Procurement_Task(ByVal SGrid As WinGrid, ByVal task_ As Task, Optional ByVal SubRow As GridRow = Nothing)

        ' The project is taken from the task itself, unlike GridBuilderProc, so this method does
        ' not depend on CurPj.
        Dim Curpjv As Project = task_.Parent

        If Curpjv IsNot Nothing AndAlso task_.Active Then

            Dim newRow As GridRow = SGrid.NewRow
            ' rescount records whether any assignment had Flag20 set; if none did, the
            ' Subcontractor cell gets the NotAssigned text and is highlighted.
            Dim rescount As Boolean = False

            newRow.SetCellValue(SGrid.Columns("TaskName"), task_.Name)

            'Гляну я на Measure
            CheckMeasure(task_)

            ' Text30 is read only after CheckMeasure has run, so a label just copied from the
            ' matching material resource is what appears as the measure.
            newRow.SetCellValue(SGrid.Columns("Measure"), task_.Text30)
            newRow.SetCellValue(SGrid.Columns("Duration"), Format(task_.Duration / (Curpjv.HoursPerDay * 60), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)))
            newRow.SetCellValue(SGrid.Columns("TaskID"), task_.UniqueID)
            newRow.SetCellValue(SGrid.Columns("Start"), task_.Start)
            newRow.SetCellValue(SGrid.Columns("Finish"), task_.Finish)
            If Not task_.PhysicalPercentComplete = 0 Then newRow.SetCellValue(SGrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
            If Not task_.Number19 = 0 Then newRow.SetCellValue(SGrid.Columns("ActsIN"), Format(task_.Number19, FormatCurrency()))
            newRow.SetCellValue(SGrid.Columns("ContractsIN"), task_.OutlineCode10)

            For Each oAsg As Assignment In task_.Assignments
                ' Flag20 marks the procurement assignment. Its Work and ActualWork over WorkScaler,
                ' rounded to 4 places (12.345678 becomes 12.3457), go into Number20 and Number16. With
                ' several flagged assignments each overwrites the same cells and fields, so the
                ' last one is what remains.
                If oAsg.Flag20 Then

                    task_.Number20 = Math.Round(oAsg.Work / DALREBEX_Main.WorkScaler, 4)
                    task_.Number16 = Math.Round(oAsg.ActualWork / DALREBEX_Main.WorkScaler, 4)
                    newRow.SetCellValue(SGrid.Columns("FValue"), task_.Number20)
                    ' FactFValue joins the actual volume, with two decimals in the current
                    ' culture, a space and Text30, so 3.5 is shown as 3.50 followed by the
                    ' measure; the cell stays empty when Number16 is 0.
                    If task_.Number16 <> 0 Then newRow.SetCellValue(SGrid.Columns("FactFValue"), String.Format("{0:F2} {1}", task_.Number16, task_.Text30))

                    newRow.SetCellValue(SGrid.Columns("Subcontractor"), oAsg.ResourceName)
                    newRow.SetCellValue(SGrid.Columns("AssgID"), oAsg.Index)
                    ' ItemCostIN holds the assignment's Cost2 per measure unit as "cost/measure".
                    ' The refresh code splits this text at "/" to read the cost back, so the cost
                    ' has to stay first.
                    newRow.SetCellValue(SGrid.Columns("ItemCostIN"), String.Format("{0}/{1}", Format(oAsg.Cost2, FormatCurrency()), task_.Text30))
                    newRow.SetCellValue(SGrid.Columns("CostIN"), Format(oAsg.Cost5, FormatCurrency()))
                    If Not oAsg.Cost4 = 0 Then newRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(oAsg.Cost4, FormatCurrency()))
                    rescount = True

                End If
            Next
            'computation of resource requested volume
            AddOrResfreshNestedSMRTasklinks(task_, SGrid, newRow)
            ' With no Text25 the cell gets the NotAssigned text in dark red on light yellow; every
            ' load starts from a new row, so this marking reflects only the current state of the
            ' task.
            If Not task_.Text25 = "" Then
                newRow.SetCellValue(SGrid.Columns("ResToProcure"), task_.Text25)
            Else
                newRow.Cells(SGrid.Columns("ResToProcure").Index).ForeColor = Color.DarkRed
                newRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = Color.LightYellow
                newRow.SetCellValue(SGrid.Columns("ResToProcure"), DALREBEX_Constants.NotAssigned)
            End If

            If Not rescount Then
                newRow.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                newRow.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                newRow.SetCellValue(SGrid.Columns("Subcontractor"), DALREBEX_Constants.NotAssigned)
            End If

            ' SubRow is Nothing only when TskListloadProc passes a task directly, which makes that
            ' task's row a top-level row.
            If SubRow Is Nothing Then
                SGrid.Rows.Add(newRow)
            Else
                SubRow.NestedRows.Add(newRow)
            End If
        End If
    End Sub
#End Region

#Region "Обновление дерева задач в таблице на DALREBEX_Grid_Procure"

    ''' <summary>
    ''' Refreshes the grid from pj, starting at the first row, which TskListloadProc made the root.
    ''' For a summary root, SGridRowResfreshProc reconciles the nested rows; otherwise the root row
    ''' itself is compared field by field. In both cases the root's Duration, Start, Finish, CostIN,
    ''' Progress and ActsIN are refreshed afterwards. A cell whose shown value differed is rewritten
    ''' and tinted LavenderBlush, or Pink for ActsIN, and an unchanged cell gets the grid's back
    ''' color, so a tint marks only what changed since the last refresh.
    ''' </summary>
    Friend Shared Sub SGridRefreshProc(ByVal SGrid As WinGrid, ByVal pj As Project)
        Try
            Dim newRow As GridRow = SGrid.Rows(0)
            Dim unid As Long = newRow.GetCellValue(SGrid.Columns("TaskID"))
            Dim tsk As Task
            ' A TaskID of 0 is resolved through ProjectSummaryTask and not through Tasks.UniqueID;
            ' an empty cell converts to 0 on assignment to the Long and takes the same path.
            If unid = 0 Then
                tsk = pj.ProjectSummaryTask
            Else
                tsk = pj.Tasks.UniqueID(unid)
            End If

            ' For a summary root only the descendants are reconciled, and the leaf-only fields
            ' below, from ResToProcure to ContractsIN, are not checked on the root row itself.
            If tsk.Summary Then
                SGridRowResfreshProc(SGrid, newRow, pj)
            Else

                'Name
                If Not newRow.GetCellValue(SGrid.Columns("TaskName")) = tsk.Name Then
                    newRow.SetCellValue(SGrid.Columns("TaskName"), tsk.Name)
                    newRow.Cells(SGrid.Columns("TaskName").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("TaskName").Index).BackColor = SGrid.BackColor
                End If

                'Resource requested volume
                If Not tsk.Text25 = "" Then
                    If Not newRow.GetCellValue(SGrid.Columns("ResToProcure")) = tsk.Text25 Then
                        newRow.SetCellValue(SGrid.Columns("ResToProcure"), tsk.Text25)
                        newRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = SGrid.BackColor
                    End If
                Else
                    newRow.Cells(SGrid.Columns("ResToProcure").Index).ForeColor = Color.DarkRed
                    newRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = Color.LightYellow
                    newRow.SetCellValue(SGrid.Columns("ResToProcure"), DALREBEX_Constants.NotAssigned)
                End If

                'Subcontractor(Assignment.ResourceName)
                Dim proc As String = DALREBEX_Constants.NotAssigned
                ' procCost2 starts as the task's own Cost2 and is replaced by the Cost2 of the
                ' first Flag20 assignment. The loop stops at that first match, so with several
                ' flagged assignments the refresh shows the first one's resource and cost.
                Dim procCost2 As Double = tsk.Cost2
                For Each oAsg As Assignment In tsk.Assignments
                    If oAsg.Flag20 = True Then
                        proc = oAsg.ResourceName
                        procCost2 = oAsg.Cost2
                        Exit For
                    End If
                Next
                If Not newRow.GetCellValue(SGrid.Columns("Subcontractor")) = proc Then
                    newRow.SetCellValue(SGrid.Columns("Subcontractor"), proc)
                    newRow.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("Subcontractor").Index).BackColor = SGrid.BackColor

                End If
                ' The linked-task grid and Number14 are refreshed before FValueReq is compared, so
                ' the checks below see the sum just computed from the current links.
                AddOrResfreshNestedSMRTasklinks(tsk, SGrid, newRow)

                'FValue
                If Not newRow.GetCellValue(SGrid.Columns("FValue")) = tsk.Number20 Then
                    newRow.SetCellValue(SGrid.Columns("FValue"), Math.Round(tsk.Number20, 4))
                    newRow.Cells(SGrid.Columns("FValue").Index).BackColor = Color.LavenderBlush

                Else

                    newRow.Cells(SGrid.Columns("FValue").Index).BackColor = SGrid.BackColor

                End If
                'FValueReq
                If newRow.GetCellValue(SGrid.Columns("FValue")) < tsk.Number14 Then
                    ' FValue turns red when the shown value is below Number14, the summed volume
                    ' of the linked tasks; otherwise the grid fore color is restored. Example:
                    ' FValue 8 against links summing to 10 is shown red.
                    newRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.Red
                Else
                    newRow.Cells(SGrid.Columns("FValue").Index).ForeColor = SGrid.ForeColor
                End If

                If Not newRow.GetCellValue(SGrid.Columns("FValueReq")) = tsk.Number14 Then
                    newRow.SetCellValue(SGrid.Columns("FValueReq"), Math.Round(tsk.Number14, 4))
                    newRow.Cells(SGrid.Columns("FValueReq").Index).BackColor = Color.LavenderBlush

                Else
                    newRow.Cells(SGrid.Columns("FValueReq").Index).BackColor = SGrid.BackColor
                End If
                'Measure
                If Not newRow.GetCellValue(SGrid.Columns("Measure")) = tsk.Text30 Then
                    newRow.SetCellValue(SGrid.Columns("Measure"), tsk.Text30)
                    newRow.Cells(SGrid.Columns("Measure").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("Measure").Index).BackColor = SGrid.BackColor
                End If

                'CostIN(Assignment.Cost2)
                Dim f_Cost2 As Double
                ' Only when a number can be parsed from the cost before the "/" of the
                ' "cost/measure" text is the cell compared, as shown, and rewritten.
                If ParseNumber(Split(newRow.GetCellValue(SGrid.Columns("ItemCostIN")), "/")(0), f_Cost2) Then
                    ' Both costs go through the same currency format before they are compared, so
                    ' values that differ only beyond the shown precision count as equal; the cell
                    ' is rewritten either way, which also picks up a changed measure in Text30.
                    If Not Format(f_Cost2, FormatCurrency()) = Format(procCost2, FormatCurrency()) Then
                        newRow.Cells(SGrid.Columns("ItemCostIN").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("ItemCostIN").Index).BackColor = SGrid.BackColor
                    End If
                    newRow.SetCellValue(SGrid.Columns("ItemCostIN"), String.Format("{0}/{1}", Format(procCost2, FormatCurrency()), tsk.Text30))
                End If

                'FV Fact
                Dim fvfct As String = newRow.GetCellValue(SGrid.Columns("FactFValue"))
                ' An empty cell and a zero Number16 count as the same state, so only a move
                ' between empty and nonzero, or a change in the formatted text, is tinted.
                If String.IsNullOrEmpty(fvfct) Then
                    If Not tsk.Number16 = 0 Then
                        newRow.SetCellValue(SGrid.Columns("FactFValue"), String.Format("{0:F2} {1}", tsk.Number16, tsk.Text30))
                        newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = SGrid.BackColor
                    End If
                Else
                    If tsk.Number16 = 0 Then
                        newRow.SetCellValue(SGrid.Columns("FactFValue"), String.Empty)
                        newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = Color.LavenderBlush
                    Else
                        If Not fvfct = String.Format("{0:F2} {1}", tsk.Number16, tsk.Text30) Then
                            newRow.SetCellValue(SGrid.Columns("FactFValue"), String.Format("{0:F2} {1}", tsk.Number16, tsk.Text30))
                            newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = Color.LavenderBlush
                        Else
                            newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = SGrid.BackColor
                        End If
                    End If
                End If

                'FactCostIN
                Dim FactCostIN As String = newRow.GetCellValue(SGrid.Columns("FactCostIN"))
                ' FactCostIN follows the same empty-equals-zero rule, comparing the shown text
                ' with Cost4 in currency format.
                If String.IsNullOrEmpty(FactCostIN) Then
                    If tsk.Cost4 <> 0 Then
                        newRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(tsk.Cost4, FormatCurrency()))
                        newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = SGrid.BackColor
                    End If
                Else
                    If tsk.Cost4 = 0 Then
                        newRow.SetCellValue(SGrid.Columns("FactCostIN"), String.Empty)
                        newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
                    Else
                        If Not FactCostIN = Format(tsk.Cost4, FormatCurrency()) Then
                            newRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(tsk.Cost4, FormatCurrency()))
                            newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
                        Else
                            newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = SGrid.BackColor
                        End If
                    End If
                End If

                'ContractsIN
                If Not newRow.GetCellValue(SGrid.Columns("ContractsIN")) = tsk.OutlineCode10 Then
                    newRow.SetCellValue(SGrid.Columns("ContractsIN"), tsk.OutlineCode10)
                    newRow.Cells(SGrid.Columns("ContractsIN").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("ContractsIN").Index).BackColor = SGrid.BackColor
                End If

            End If

            'Duration
            If Not newRow.GetCellValue(SGrid.Columns("Duration")) = Format(tsk.Duration / (pj.HoursPerDay * 60), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)) Then
                newRow.Cells(SGrid.Columns("Duration").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("Duration").Index).BackColor = SGrid.BackColor
            End If
            ' The value is written after the tint has been chosen, so the comparison above used
            ' the text shown before this refresh; CostIN below follows the same order.
            newRow.SetCellValue(SGrid.Columns("Duration"), Format(tsk.Duration / (pj.HoursPerDay * 60), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)))
            'Start
            If Not newRow.GetCellValue(SGrid.Columns("Start")) = tsk.Start Then
                newRow.SetCellValue(SGrid.Columns("Start"), tsk.Start)
                newRow.Cells(SGrid.Columns("Start").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("Start").Index).BackColor = SGrid.BackColor
            End If
            'Finish
            If Not newRow.GetCellValue(SGrid.Columns("Finish")) = tsk.Finish Then
                newRow.SetCellValue(SGrid.Columns("Finish"), tsk.Finish)
                newRow.Cells(SGrid.Columns("Finish").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("Finish").Index).BackColor = SGrid.BackColor
            End If

            'CostIN(TCost5)
            If Not newRow.GetCellValue(SGrid.Columns("CostIN")) = Format(tsk.Cost5, FormatCurrency()) Then
                newRow.Cells(SGrid.Columns("CostIN").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("CostIN").Index).BackColor = SGrid.BackColor
            End If
            newRow.SetCellValue(SGrid.Columns("CostIN"), Format(tsk.Cost5, FormatCurrency()))

            'Progress
            Dim Prog As Double = newRow.GetCellValue(SGrid.Columns("Progress"))
            ' An empty Progress cell reads as 0, the same as a task at 0 percent, so the two count
            ' as one state. A nonzero percentage is compared as a fraction, 60 percent being 0.6,
            ' and clearing to Nothing leaves the cell empty.
            If Prog = 0 Then
                If tsk.PhysicalPercentComplete <> 0 Then
                    newRow.SetCellValue(SGrid.Columns("Progress"), CDbl(tsk.PhysicalPercentComplete / 100))
                    newRow.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("Progress").Index).BackColor = SGrid.BackColor
                End If
            Else
                If tsk.PhysicalPercentComplete = 0 Then
                    newRow.SetCellValue(SGrid.Columns("Progress"), Nothing)
                    newRow.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
                Else
                    If Not Prog = CDbl(tsk.PhysicalPercentComplete / 100) Then
                        newRow.SetCellValue(SGrid.Columns("Progress"), CDbl(tsk.PhysicalPercentComplete / 100))
                        newRow.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
                    Else

                        newRow.Cells(SGrid.Columns("Progress").Index).BackColor = SGrid.BackColor
                    End If
                End If
            End If

            'ActsIN
            Dim actsin As String = newRow.GetCellValue(SGrid.Columns("ActsIN"))
            ' ActsIN changes are tinted Pink and not LavenderBlush, so updated Number19 amounts
            ' stand apart from other changes; empty and zero again count as equal.
            If String.IsNullOrEmpty(actsin) Then
                If Not tsk.Number19 = 0 Then
                    newRow.SetCellValue(SGrid.Columns("ActsIN"), Format(tsk.Number19, FormatCurrency()))
                    newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = Color.Pink
                Else
                    newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = SGrid.BackColor
                End If
            Else
                If tsk.Number19 = 0 Then
                    newRow.SetCellValue(SGrid.Columns("ActsIN"), String.Empty)
                    newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = Color.Pink
                Else
                    If Not actsin = Format(tsk.Number19, FormatCurrency()) Then
                        newRow.SetCellValue(SGrid.Columns("ActsIN"), Format(tsk.Number19, FormatCurrency()))
                        newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = Color.Pink
                    Else
                        newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = SGrid.BackColor
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception stops the refresh at the failing step and shows the localized
            ' SGridRefreshEx message; cells updated before that keep their new values.
            MsgBox(My.Resources.DALREBEXLoc_messages.SGridRefreshEx, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Reconciles every nested row of SummaryRow with the task whose UniqueID its TaskID cell
    ''' holds, and recurses into the rows of summary tasks. Fields that every row has are checked
    ''' first. The procurement fields, the linked-task grid and the FValue coloring against Number14
    ''' apply only to leaf tasks. Cells are tinted as in SGridRefreshProc.
    ''' </summary>
    Private Shared Sub SGridRowResfreshProc(ByVal SGrid As WinGrid, ByVal SummaryRow As GridRow, ByVal pj As Project)

        Dim newRow As GridRow
        Dim t_a_sk As Task
        Dim oAsg As Assignment
        Dim f_Cost2 As Double
        ' Bold marks an FValue that differs from the required volume in Number14, and the regular
        ' font restores one that matches; both fonts are made once per call, including each
        ' recursive call.
        Dim newFont As Font = New Font(SGrid.Font.FontFamily, SGrid.Font.Size, FontStyle.Bold)
        Dim RegFont As Font = New Font(SGrid.Font.FontFamily, SGrid.Font.Size, FontStyle.Regular)


        ' Under On Error Resume Next a statement that raises an error is passed over and execution
        ' continues with the next one, so the loop goes on to the remaining rows and fields.
        On Error Resume Next
        For Each newRow In SummaryRow.NestedRows
            ' The hidden TaskID cell holds the UniqueID written when the row was built, so the row
            ' finds its task again even after the task has been renamed or moved in Project.
            t_a_sk = pj.Tasks.UniqueID(CLng(newRow.GetCellValue(SGrid.Columns("TaskID"))))

            'Name
            If Not newRow.GetCellValue(SGrid.Columns("TaskName")) = t_a_sk.Name Then
                newRow.SetCellValue(SGrid.Columns("TaskName"), t_a_sk.Name)
                newRow.Cells(SGrid.Columns("TaskName").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("TaskName").Index).BackColor = SGrid.BackColor
            End If

            'FValue
            If Not newRow.GetCellValue(SGrid.Columns("FValue")) = t_a_sk.Number20 Then
                newRow.SetCellValue(SGrid.Columns("FValue"), Math.Round(t_a_sk.Number20, 4))
                newRow.Cells(SGrid.Columns("FValue").Index).BackColor = Color.LavenderBlush

            Else

                newRow.Cells(SGrid.Columns("FValue").Index).BackColor = SGrid.BackColor
            End If

            'Duration
            If Not newRow.GetCellValue(SGrid.Columns("Duration")) = Format(t_a_sk.Duration / (pj.HoursPerDay * 60), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)) Then
                newRow.Cells(SGrid.Columns("Duration").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("Duration").Index).BackColor = SGrid.BackColor
            End If
            newRow.SetCellValue(SGrid.Columns("Duration"), Format(t_a_sk.Duration / (pj.HoursPerDay * 60), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)))
            'Start
            If Not newRow.GetCellValue(SGrid.Columns("Start")) = t_a_sk.Start Then
                newRow.SetCellValue(SGrid.Columns("Start"), t_a_sk.Start)
                newRow.Cells(SGrid.Columns("Start").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("Start").Index).BackColor = SGrid.BackColor
            End If
            'Finish
            If Not newRow.GetCellValue(SGrid.Columns("Finish")) = t_a_sk.Finish Then
                newRow.SetCellValue(SGrid.Columns("Finish"), t_a_sk.Finish)
                newRow.Cells(SGrid.Columns("Finish").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("Finish").Index).BackColor = SGrid.BackColor
            End If

            'CostIN(TCost5)
            If Not newRow.GetCellValue(SGrid.Columns("CostIN")) = Format(t_a_sk.Cost5, FormatCurrency()) Then
                newRow.Cells(SGrid.Columns("CostIN").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("CostIN").Index).BackColor = SGrid.BackColor
            End If
            newRow.SetCellValue(SGrid.Columns("CostIN"), Format(t_a_sk.Cost5, FormatCurrency()))

            'Progress
            Dim Prog As Double = newRow.GetCellValue(SGrid.Columns("Progress"))
            If Prog = 0 Then
                If t_a_sk.PhysicalPercentComplete <> 0 Then
                    newRow.SetCellValue(SGrid.Columns("Progress"), CDbl(t_a_sk.PhysicalPercentComplete / 100))
                    newRow.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("Progress").Index).BackColor = SGrid.BackColor
                End If
            Else
                If t_a_sk.PhysicalPercentComplete = 0 Then
                    newRow.SetCellValue(SGrid.Columns("Progress"), Nothing)
                    newRow.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
                Else
                    If Not Prog = CDbl(t_a_sk.PhysicalPercentComplete / 100) Then
                        newRow.SetCellValue(SGrid.Columns("Progress"), CDbl(t_a_sk.PhysicalPercentComplete / 100))
                        newRow.Cells(SGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
                    Else

                        newRow.Cells(SGrid.Columns("Progress").Index).BackColor = SGrid.BackColor
                    End If
                End If
            End If

            'FactCostIN
            Dim FactCostIN As String = newRow.GetCellValue(SGrid.Columns("FactCostIN"))
            If String.IsNullOrEmpty(FactCostIN) Then
                If t_a_sk.Cost4 <> 0 Then
                    newRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(t_a_sk.Cost4, FormatCurrency()))
                    newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = SGrid.BackColor
                End If
            Else
                If t_a_sk.Cost4 = 0 Then
                    newRow.SetCellValue(SGrid.Columns("FactCostIN"), String.Empty)
                    newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
                Else
                    If Not FactCostIN = Format(t_a_sk.Cost4, FormatCurrency()) Then
                        newRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(t_a_sk.Cost4, FormatCurrency()))
                        newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("FactCostIN").Index).BackColor = SGrid.BackColor
                    End If
                End If
            End If

            'ActsIN
            Dim actsin As String = newRow.GetCellValue(SGrid.Columns("ActsIN"))
            If String.IsNullOrEmpty(actsin) Then
                If Not t_a_sk.Number19 = 0 Then
                    newRow.SetCellValue(SGrid.Columns("ActsIN"), Format(t_a_sk.Number19, FormatCurrency()))
                    newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = Color.Pink
                Else
                    newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = SGrid.BackColor
                End If
            Else
                If t_a_sk.Number19 = 0 Then
                    newRow.SetCellValue(SGrid.Columns("ActsIN"), String.Empty)
                    newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = Color.Pink
                Else
                    If Not actsin = Format(t_a_sk.Number19, FormatCurrency()) Then
                        newRow.SetCellValue(SGrid.Columns("ActsIN"), Format(t_a_sk.Number19, FormatCurrency()))
                        newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = Color.Pink
                    Else
                        newRow.Cells(SGrid.Columns("ActsIN").Index).BackColor = SGrid.BackColor
                    End If
                End If
            End If


            'ContractsIN
            If Not newRow.GetCellValue(SGrid.Columns("ContractsIN")) = t_a_sk.OutlineCode10 Then
                newRow.SetCellValue(SGrid.Columns("ContractsIN"), t_a_sk.OutlineCode10)
                newRow.Cells(SGrid.Columns("ContractsIN").Index).BackColor = Color.LavenderBlush
            Else
                newRow.Cells(SGrid.Columns("ContractsIN").Index).BackColor = SGrid.BackColor
            End If


            ' Summary rows recurse into their own nested rows; only leaf rows have their
            ' procurement cells and linked-task grid compared below.
            If t_a_sk.Summary Then
                SGridRowResfreshProc(SGrid, newRow, pj)
            Else
                'Resource requested volume
                If Not t_a_sk.Text25 = "" Then
                    If Not newRow.GetCellValue(SGrid.Columns("ResToProcure")) = t_a_sk.Text25 Then
                        newRow.SetCellValue(SGrid.Columns("ResToProcure"), t_a_sk.Text25)
                        newRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = SGrid.BackColor
                    End If
                Else
                    newRow.Cells(SGrid.Columns("ResToProcure").Index).ForeColor = Color.DarkRed
                    newRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = Color.LightYellow
                    newRow.SetCellValue(SGrid.Columns("ResToProcure"), DALREBEX_Constants.NotAssigned)

                End If

                'Subcontractor
                Dim proc As String = DALREBEX_Constants.NotAssigned
                ' As in SGridRefreshProc, the first Flag20 assignment gives the resource name and
                ' Cost2, and the task's Cost2 is used when no assignment is flagged.
                Dim procCost2 As Double = t_a_sk.Cost2
                For Each oAsg In t_a_sk.Assignments
                    If oAsg.Flag20 Then
                        proc = oAsg.ResourceName
                        procCost2 = oAsg.Cost2
                        Exit For
                    End If
                Next
                If Not newRow.GetCellValue(SGrid.Columns("Subcontractor")) = proc Then
                    newRow.SetCellValue(SGrid.Columns("Subcontractor"), proc)
                    newRow.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("Subcontractor").Index).BackColor = SGrid.BackColor
                    newRow.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = SGrid.ForeColor
                End If


                'FValue
                If Not newRow.GetCellValue(SGrid.Columns("FValue")) = t_a_sk.Number20 Then
                    newRow.SetCellValue(SGrid.Columns("FValue"), Math.Round(t_a_sk.Number20, 4))
                    newRow.Cells(SGrid.Columns("FValue").Index).BackColor = Color.LavenderBlush

                Else

                    newRow.Cells(SGrid.Columns("FValue").Index).BackColor = SGrid.BackColor
                End If
                'process of nested task-linka
                AddOrResfreshNestedSMRTasklinks(t_a_sk, SGrid, newRow)
                'FValueReq
                If newRow.GetCellValue(SGrid.Columns("FValue")) < t_a_sk.Number14 Then
                    ' Number14, just recomputed, is the required volume: FValue below it is red
                    ' and bold, above it blue and bold, and equal to it uses the grid color and a
                    ' regular font. Example: FValue 12 against links summing to 10 is blue.
                    newRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.Red
                    CType(newRow.Cells(SGrid.Columns("FValue").Index), GridElement).Font = newFont
                ElseIf newRow.GetCellValue(SGrid.Columns("FValue")) > t_a_sk.Number14 Then
                    newRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.Blue
                    CType(newRow.Cells(SGrid.Columns("FValue").Index), GridElement).Font = newFont
                Else
                    newRow.Cells(SGrid.Columns("FValue").Index).ForeColor = SGrid.ForeColor
                    CType(newRow.Cells(SGrid.Columns("FValue").Index), GridElement).Font = RegFont
                End If

                ' FValueReq is compared with Number14 as it is and written rounded to four places.
                If Not newRow.GetCellValue(SGrid.Columns("FValueReq")) = t_a_sk.Number14 Then
                    newRow.SetCellValue(SGrid.Columns("FValueReq"), Math.Round(t_a_sk.Number14, 4))
                    newRow.Cells(SGrid.Columns("FValueReq").Index).BackColor = Color.LavenderBlush

                Else
                    newRow.Cells(SGrid.Columns("FValueReq").Index).BackColor = SGrid.BackColor
                End If
                'Measure
                If Not newRow.GetCellValue(SGrid.Columns("Measure")) = t_a_sk.Text30 Then
                    newRow.SetCellValue(SGrid.Columns("Measure"), t_a_sk.Text30)
                    newRow.Cells(SGrid.Columns("Measure").Index).BackColor = Color.LavenderBlush
                Else
                    newRow.Cells(SGrid.Columns("Measure").Index).BackColor = SGrid.BackColor
                End If

                'CostIN(Assignment.Cost2)

                If ParseNumber(Split(newRow.GetCellValue(SGrid.Columns("ItemCostIN")), "/")(0), f_Cost2) Then
                    ' This is the same ItemCostIN handling as in SGridRefreshProc: the cost before
                    ' "/" is compared in currency format, then the cell is rewritten with the
                    ' current cost and measure.
                    If Not Format(f_Cost2, FormatCurrency()) = Format(procCost2, FormatCurrency()) Then
                        newRow.Cells(SGrid.Columns("ItemCostIN").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("ItemCostIN").Index).BackColor = SGrid.BackColor
                    End If
                    newRow.SetCellValue(SGrid.Columns("ItemCostIN"), String.Format("{0}/{1}", Format(procCost2, FormatCurrency()), t_a_sk.Text30))
                End If

                'FV Fact
                Dim fvfct As String = newRow.GetCellValue(SGrid.Columns("FactFValue"))
                If String.IsNullOrEmpty(fvfct) Then
                    If Not t_a_sk.Number16 = 0 Then
                        newRow.SetCellValue(SGrid.Columns("FactFValue"), String.Format("{0:F2} {1}", t_a_sk.Number16, t_a_sk.Text30))
                        newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = Color.LavenderBlush
                    Else
                        newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = SGrid.BackColor
                    End If
                Else
                    If t_a_sk.Number16 = 0 Then
                        newRow.SetCellValue(SGrid.Columns("FactFValue"), String.Empty)
                        newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = Color.LavenderBlush
                    Else
                        If Not fvfct = String.Format("{0:F2} {1}", t_a_sk.Number16, t_a_sk.Text30) Then
                            newRow.SetCellValue(SGrid.Columns("FactFValue"), String.Format("{0:F2} {1}", t_a_sk.Number16, t_a_sk.Text30))
                            newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = Color.LavenderBlush
                        Else
                            newRow.Cells(SGrid.Columns("FactFValue").Index).BackColor = SGrid.BackColor
                        End If
                    End If
                End If


            End If
        Next
    End Sub
#End Region

#Region "Оформление дерева задач с таблице на DALREBEX_Grid_Procure"
    ''' <summary>
    ''' Creates the container row for a leaf's list of linked tasks. It is a NestedGridRow whose
    ''' inner grid has a number column filled with each linked task's ID, plus name, volume, start
    ''' and finish columns, and a hidden TaskUID_Nested column that AddOrResfreshNestedSMRTasklinks
    ''' matches on. Every inner column is read-only, although the row itself allows editing.
    ''' </summary>
    Private Shared Function NewNestedGridSMRTaskRow() As NestedGridRow

        NewNestedGridSMRTaskRow = New NestedGridRow With {.AllowEditing = True}

        With NewNestedGridSMRTaskRow.NestedGrid

            .Columns.Add(New GridColumn With {.HeaderText = "№", .DataPropertyName = "TaskID_Nested", .Width = 35, .AllowEditing = False})
            .Columns.Add(New GridColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.NestedTask, .DataPropertyName = "TaskName_Nested", .AllowEditing = False, .Width = 500, .HeaderHorizontalAlignment = StringAlignment.Near})
            .Columns.Add(New GridColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.FV, .DataPropertyName = "FValue_Nested", .AllowEditing = False, .MinimumWidth = 60, .Width = 60, .CellHorizontalAlignment = StringAlignment.Center, .HeaderHorizontalAlignment = StringAlignment.Center})
            .Columns.Add(New GridDateTimeColumn With {.HeaderText = DALREBEX_Constants.Start, .DataPropertyName = "Start_Nested", .AllowEditing = False, .DataFormatString = "{0:d}", .EditorType = GetType(GridDateTimeEditor), .HeaderHorizontalAlignment = StringAlignment.Center, .MinimumWidth = 70, .AutoSize = ColumnAutoSizeMode.ColumnContents, .CellHorizontalAlignment = StringAlignment.Far})
            .Columns.Add(New GridDateTimeColumn With {.HeaderText = DALREBEX_Constants.Finish, .DataPropertyName = "Finish_Nested", .AllowEditing = False, .DataFormatString = "{0:d}", .EditorType = GetType(GridDateTimeEditor), .HeaderHorizontalAlignment = StringAlignment.Center, .MinimumWidth = 70, .AutoSize = ColumnAutoSizeMode.ColumnContents, .CellHorizontalAlignment = StringAlignment.Far})
            ' The hidden column carries the matching key, because the ID shown in the first column
            ' changes when tasks are reordered in Project, while the UniqueID stays the same.
            .Columns.Add(New GridColumn With {.HeaderText = "TaskID", .DataPropertyName = "TaskUID_Nested", .AllowEditing = False, .Visible = False})

            .AllowRowResize = True
            .RowEditMode = RowEditMode.InCell
            .AllowGroupCollapse = True
            .ShowTreeButtons = True
            .ColumnClickBehavior = ColumnClickBehavior.Sort
            .GridLines = GridLinesDisplayType.Both
            .ShowRootLines = False
            .NullRepresentation = ""
            .ParentRowDoubleClick = ParentRowDoubleClickBehavior.AutoExpandCollapse
            .RowHighlightType = RowHighlightType.Cell
            .ShowRowHeaders = False
            .SelectionGranularity = SelectionGranularity.Cell
        End With

    End Function
    ''' <summary>
    ''' Finds each active non-summary task whose Text29 passes CheckInStr with "CON,СМР,БМР" and
    ''' whose Text24 links to task_, and lists those tasks in a nested grid under row. Text24 holds
    ''' "|"-separated "UniqueID, volume" pairs. The matched volumes are summed into task_.Number14
    ''' and the matched UniqueIDs joined into task_.Text24. On a first build the nested grid is
    ''' attached only if something matched; on refresh, rows that already exist are updated, new
    ''' links are added and rows no longer linked are removed.
    ''' </summary>
    Private Shared Sub AddOrResfreshNestedSMRTasklinks(ByVal task_ As Task, ByVal SGrid As WinGrid, ByVal row As GridRow)

        Dim FVGood As Double = 0
        Dim NestedRowAdd As Boolean = False
        ' An existing linked-task grid is recognised only when the row has exactly one nested row
        ' and that row is a NestedGridRow; a summary row with child task rows never qualifies, and
        ' neither does a leaf row that has no nested row yet.
        Dim NestedRowExists As Boolean = row.NestedRows.Count = 1 AndAlso TypeOf (row.NestedRows(0)) Is NestedGridRow
        Dim SMRTaskRow As NestedGridRow
        Dim SMR_ProcID As String = String.Empty

        If NestedRowExists Then

            SMRTaskRow = CType(row.NestedRows(0), NestedGridRow)

        Else

            ' A new container is built up front so matches have a place to go; if nothing matches
            ' it is never attached to row.
            SMRTaskRow = NewNestedGridSMRTaskRow()

        End If


        ' Every task in the project is scanned on each call, so building a grid makes one full
        ' pass over the project for each procurement leaf.
        For Each tsk As Task In CType(task_.Parent, Project).Tasks
            If (tsk IsNot Nothing AndAlso tsk.Active AndAlso Not tsk.Summary AndAlso CheckInStr("CON,СМР,БМР", tsk.Text29)) Then
                Dim txt24 As String = ""
                txt24 = tsk.Text24
                If Not String.IsNullOrEmpty(txt24) Then

                    ' Example: Text24 "57, 12.5|60, 3" splits at "|" into "57, 12.5" and "60, 3",
                    ' and each part splits at ", " into a UniqueID and a volume. If task_ has
                    ' UniqueID 57, only the first pair matches and 12.5 is added to the sum.
                    Dim SMR_ProcLinks() As String = Split(txt24, "|")
                    Dim ProcSMR_Link() As String
                    Dim tskUID As Long
                    Dim FV As Double
                    ' Volumes may be written with a comma or a dot as decimal separator; the comma
                    ' format is tried first and the dot format only if that one fails.
                    Dim pj_NF As New Globalization.NumberFormatInfo With {.NumberDecimalSeparator = "."}
                    Dim ru_NF As New Globalization.NumberFormatInfo With {.NumberDecimalSeparator = ","}

                    For Each SMR_ProcLink As String In SMR_ProcLinks

                        ProcSMR_Link = Split(SMR_ProcLink, ", ")

                        ' A part whose text before ", " is not a whole number is skipped, and so
                        ' is a matching pair whose volume parses in neither format.
                        If Long.TryParse(ProcSMR_Link(0), tskUID) Then

                            If tskUID = task_.UniqueID AndAlso
                                (Double.TryParse(ProcSMR_Link(1), Globalization.NumberStyles.Number, ru_NF, FV) OrElse
                                Double.TryParse(ProcSMR_Link(1), Globalization.NumberStyles.Number, pj_NF, FV)) Then

                                Dim SMRRow As GridRow = Nothing

                                If NestedRowExists Then


                                    ' A linked task already shown is found by its UniqueID and
                                    ' marked Checked; the mark lasts through the scan and tells
                                    ' the clean-up step below that the row is still linked.
                                    For Each GridRow_Nested As GridRow In SMRTaskRow.NestedGrid.Rows

                                        If GridRow_Nested.GetCellValue(SMRTaskRow.NestedGrid.Columns("TaskUID_Nested")) = tsk.UniqueID Then

                                            SMRRow = GridRow_Nested
                                            GridRow_Nested.Checked = True
                                            Exit For
                                        End If
                                    Next

                                End If

                                ' A new link gets a full row with its volume rounded to four
                                ' places; an existing row is compared cell by cell, with changed
                                ' cells tinted LavenderBlush and unchanged ones given the main
                                ' grid's back color.
                                If SMRRow Is Nothing Then

                                    SMRRow = SMRTaskRow.NestedGrid.NewRow
                                    SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("TaskID_Nested"), tsk.ID)
                                    SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("TaskName_Nested"), tsk.Name)
                                    SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("Start_Nested"), tsk.Start)
                                    SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("Finish_Nested"), tsk.Finish)
                                    SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("FValue_Nested"), Math.Round(FV, 4))
                                    SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("TaskUID_Nested"), tsk.UniqueID)
                                    SMRTaskRow.NestedGrid.Rows.Add(SMRRow)

                                Else
                                    'refresh pro SMRRow
                                    If Not SMRRow.GetCellValue(SMRTaskRow.NestedGrid.Columns("TaskName_Nested")) = tsk.Name Then
                                        SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("TaskName_Nested"), tsk.Name)
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("TaskName_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("TaskName_Nested").Index).BackColor = SGrid.BackColor
                                    End If
                                    ' On refresh the volume is compared and written as parsed,
                                    ' without the rounding used for a new row.
                                    If Not SMRRow.GetCellValue(SMRTaskRow.NestedGrid.Columns("FValue_Nested")) = FV Then
                                        SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("FValue_Nested"), FV)
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("FValue_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("FValue_Nested").Index).BackColor = SGrid.BackColor
                                    End If
                                    If Not SMRRow.GetCellValue(SMRTaskRow.NestedGrid.Columns("Start_Nested")) = tsk.Start Then
                                        SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("Start_Nested"), tsk.Start)
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("Start_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("Start_Nested").Index).BackColor = SGrid.BackColor
                                    End If
                                    If Not SMRRow.GetCellValue(SMRTaskRow.NestedGrid.Columns("Finish_Nested")) = tsk.Finish Then
                                        SMRRow.SetCellValue(SMRTaskRow.NestedGrid.Columns("Finish_Nested"), tsk.Finish)
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("Finish_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        SMRRow.Cells(SMRTaskRow.NestedGrid.Columns("Finish_Nested").Index).BackColor = SGrid.BackColor
                                    End If

                                End If

                                ' SMR_ProcID collects the matched UniqueIDs as a comma list such
                                ' as "57,60". Once it is longer than 248 characters, further IDs
                                ' are not appended and the row's TaskName cell turns light gray;
                                ' those volumes still go into the sum.
                                If String.IsNullOrEmpty(SMR_ProcID) Then
                                    SMR_ProcID = tsk.UniqueID
                                ElseIf (SMR_ProcID.Length <= 248) Then
                                    SMR_ProcID = String.Format("{0},{1}", SMR_ProcID, tsk.UniqueID)
                                Else
                                    'is too long
                                    row.Cells(SGrid.Columns("TaskName").Index).BackColor = Color.LightGray
                                End If

                                ' FVGood adds the volume of every matched pair, so a task linked
                                ' twice with 2 and 3 adds 5.
                                FVGood += FV
                                NestedRowAdd = True

                                SMRRow = Nothing

                            End If
                        End If
                    Next

                End If
            End If
        Next

        ' task_.Text24 is written only when the collected list differs, so a task whose links are
        ' unchanged is not touched; with no matches the list is the empty string.
        If Not task_.Text24.Equals(SMR_ProcID) Then
            task_.Text24 = SMR_ProcID
        End If

        ' Clean-up runs only for a grid that already existed: unchecked rows did not match in this
        ' pass and are removed, and checked rows are unmarked for the next refresh. Rows to delete
        ' are collected in removeList and removed after the loop, so the inner row collection is
        ' not changed while it is being enumerated.
        If NestedRowExists Then

            'delete old SMR Rows
            Dim removeList As List(Of GridRow) = New List(Of GridRow)

            For Each OldGridRow_Nested As GridRow In SMRTaskRow.NestedGrid.Rows
                If OldGridRow_Nested.Checked = True Then
                    OldGridRow_Nested.Checked = False
                Else
                    removeList.Add(OldGridRow_Nested)
                End If
            Next

            For Each row_ As GridRow In removeList
                row_.Remove()
            Next

            'remove NestedGridSMRTaskRow is grid was empty
            If SMRTaskRow.NestedGrid.Rows.Count = 0 Then
                ' When every link is gone the container row itself is detached, so the next call
                ' finds no NestedGridRow and builds a new one.
                SMRTaskRow.Remove()
            End If

            removeList.Clear()

        ElseIf NestedRowAdd Then

            ' A new container is attached only when at least one link matched, and FValueReq and
            ' the FValue color are set only on this first-build path; on refresh both callers set
            ' them after this method returns.
            row.NestedRows.Add(SMRTaskRow)

            ' FValueReq shows the summed linked volume rounded to four places, the same figure
            ' that is stored in Number14 below.
            row.SetCellValue(SGrid.Columns("FValueReq"), Math.Round(FVGood, 4))

            Dim newFont As Font = New Font(SGrid.Font.FontFamily, SGrid.Font.Size, FontStyle.Bold)

            ' Example: Number20 of 8 against linked volumes summing to 10 makes FValue red and
            ' bold, and 12 against 10 makes it blue and bold; equal values leave the cell as it
            ' was.
            If task_.Number20 < FVGood Then
                row.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.Red
                CType(row.Cells(SGrid.Columns("FValue").Index), GridElement).Font = newFont
            ElseIf task_.Number20 > FVGood Then
                row.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.Blue
                CType(row.Cells(SGrid.Columns("FValue").Index), GridElement).Font = newFont
            End If

        End If

        ' Number14 ends up as the summed volume of the current links, 0 when none match, and is
        ' written only when it differs.
        If Not task_.Number14.Equals(FVGood) Then
            task_.Number14 = FVGood
        End If

    End Sub

    ''' <summary>
    ''' Copies the MaterialLabel of the material resource named in Text25 into Text30 and Text28.
    ''' Budget resources and resources with Flag17 set are skipped, and the first remaining name
    ''' match wins. Nothing changes when Text25 is empty, no resource matches, or the label is empty
    ''' or already equal to Text30. A failure while writing either field is ignored, so the caller
    ''' goes on with whatever Text30 then holds.
    ''' </summary>
    Private Shared Sub CheckMeasure(task_ As Task)
        If task_ IsNot Nothing AndAlso Not String.IsNullOrEmpty(task_.Text25) Then
            Dim Curpjv As Project = task_.Parent
            Dim m_as_uref As String = String.Empty
            For Each res As Resource In Curpjv.Resources
                If Not res Is Nothing AndAlso
                        Not res.Budget AndAlso
                        res.Type = PjResourceTypes.pjResourceTypeMaterial AndAlso
                         (Not res.Flag17) AndAlso
                           res.Name = task_.Text25 Then
                    m_as_uref = res.MaterialLabel
                    Exit For
                End If
            Next
            If Not String.IsNullOrEmpty(m_as_uref) Then
                If Not task_.Text30.Equals(m_as_uref) Then
                    Try
                        task_.Text30 = m_as_uref
                        task_.Text28 = m_as_uref
                    Catch
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True for a leaf with a parent project that is not external and whose Text29 passes
    ''' CheckInStr with "PRC,Закупки,Закупівлі", and for a summary when any descendant leaf does;
    ''' the search stops at the first hit. An exception leaves the result False.
    ''' </summary>
    Public Shared Function IsInside_PROC(ByVal task_ As Task) As Boolean
        IsInside_PROC = False
        Try

            ' A summary is decided by recursion alone, so its own Text29 plays no part, and a
            ' summary with no children returns False.
            If task_.Summary Then

                For Each tsk As Task In task_.OutlineChildren
                    If Not tsk Is Nothing Then
                        If IsInside_PROC(tsk) Then
                            IsInside_PROC = True
                            Exit Function
                        End If
                    End If
                Next
            Else
                If task_.Parent IsNot Nothing AndAlso
                    Not task_.ExternalTask AndAlso
                    (CheckInStr("PRC,Закупки,Закупівлі", task_.Text29)) Then
                    IsInside_PROC = True
                End If
            End If

        Catch ex As Exception
        End Try
    End Function
#End Region

End Class
