' Recalculates the Cost3/Cost8 custom-field pair on Microsoft Project tasks and assignments and
' assigns a subcontractor resource to grid tasks that lack one. The three CostOUT calculations
' walk the outline recursively. On a leaf task they pick the first assignment with Flag20 set,
' give it a new Cost8 and set Cost3 to Cost8 divided by Number20. They copy both values onto the
' task, then call CostOUT_DetailedItemsSync to rescale the task's other assignments by the same
' factor. Every method that edits assignments first turns off
' DALREBEX_Handlers.AsgBeforeChangeEventAllow and turns it back on afterwards, but only if it was
' on at the start.
Imports ConstructionProject.ConsProj.Win
Imports ConstructionProject.DALREBEX_Handlers
Imports ConstructionProject.DALREBEX_Main
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.VisualBasic.FileIO
Imports WinFrame
Imports WinFrame.WinGrid

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form


#Region "OutCost Calculation"
    'Выполняется до расчета внутренних (см. комментарий в коде)
    'Рекурсия проставляется снизу вверх (с последнего уровня). Потом на стандартного расчета значения ОХР.
    'ОХР от суммы по внутренним ресурсам (прямые операции и т.п.)
    Private Sub CostOUTCalculation(ByVal task_ As Task, ByVal scalevalue_ As Double)
        ' The handler flag is saved so that a nested or outer call which had already turned it off
        ' still finds it off when this method ends.
        Dim PreviousAsgBeforeChangeEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try
            ' A summary task is only recalculated from its children when its own Cost8 is
            ' non-zero.
            If task_.Summary Then
                'Если суммарка пересчет из рекурсии
                If task_.Cost8 <> 0 Then
                    'Если внутренние определяются процентом - нужно их пересчитать (пересчет в рекурсии, т.к. выполняется вверх)
                    For Each subtask As Task In task_.OutlineChildren
                        CostOUTCalculation(subtask, scalevalue_)
                        ' After a child is handled, its Cost3 is derived again from its Cost8:
                        ' Cost8 1000 with Number20 4 gives Cost3 250. A child whose Number20 is
                        ' zero or negative keeps its old Cost3.
                        If subtask.Flag20 AndAlso subtask.Number20 > 0 Then subtask.Cost3 = subtask.Cost8 / subtask.Number20
                    Next
                    'Если все субреса оказались сл.ресурсы процент внутренних не проставится. -> нужно в таком случае посчитать сумму стандартным стл.расчетом
                    If task_.Flag20 AndAlso Not task_.Number20 = 0 Then task_.Cost3 = task_.Cost8 / task_.Number20
                End If
            Else
                Dim assg As Assignment = Nothing
                For Each asg As Assignment In task_.Assignments
                    If asg.Flag20 Then assg = asg : Exit For
                Next
                ' Only the first Flag20 assignment counts, and it is skipped when its Cost3 is
                ' zero. Scale 1.1 turns Cost8 1000 into 1100, and with Number20 4 Cost3 becomes
                ' 275.
                If assg IsNot Nothing AndAlso Not assg.Cost3 = 0 Then
                    assg.Cost8 = scalevalue_ * assg.Cost8
                    If Not assg.Number20 = 0 Then assg.Cost3 = assg.Cost8 / assg.Number20
                    task_.Cost3 = assg.Cost3
                    task_.Cost8 = assg.Cost8
                    ' The task's remaining assignments are rescaled by the same scalevalue_.
                    CostOUT_DetailedItemsSync(task_, scalevalue_)
                End If
            End If
        Catch ex As Exception
            ' The exception is shown and not rethrown, so the flag restore below still runs after
            ' a failure.
            Misc.ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.SMR_CostOUTCalc_ex, vbCrLf))
        End Try
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub
    ''' <summary>
    ''' Same recursion as CostOUTCalculation, but summaries always recurse, and a leaf's new Cost8
    ''' is rebuilt from the assignment's Cost5 plus the task's Number15 rather than from its old
    ''' Cost8.
    ''' </summary>
    Private Sub CostOUTCalculationNewValue(ByVal task_ As Task, ByVal scalevalue_ As Double)
        Dim PreviousAsgBeforeChangeEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try
            If task_.Summary Then
                'Если суммарка пересчет из рекурсии
                For Each subtask As Task In task_.OutlineChildren
                    CostOUTCalculationNewValue(subtask, scalevalue_)
                    If subtask.Flag20 AndAlso subtask.Number20 > 0 Then subtask.Cost3 = subtask.Cost8 / subtask.Number20
                Next
                If task_.Flag20 AndAlso Not task_.Number20 = 0 Then task_.Cost3 = task_.Cost8 / task_.Number20
            Else
                Dim assg As Assignment = Nothing
                For Each asg As Assignment In task_.Assignments
                    If asg.Flag20 Then assg = asg : Exit For
                Next
                ' The leaf is only recalculated when the chosen assignment's Cost2 is non-zero,
                ' unlike the Cost3 test in the other two variants.
                If assg IsNot Nothing AndAlso Not assg.Cost2 = 0 Then
                    ' The old task Cost8 is kept so the detailed assignments can be scaled by new
                    ' over old. If it goes from 1000 to 1200, they are scaled by 1.2.
                    Dim prevtaskcost8 As Double = task_.Cost8
                    ' Example: Cost5 300 plus Number15 200 with scale 2 gives Cost8 1000.
                    assg.Cost8 = scalevalue_ * (assg.Cost5 + assg.Task.Number15)
                    If Not assg.Number20 = 0 Then assg.Cost3 = assg.Cost8 / assg.Number20
                    task_.Cost3 = assg.Cost3
                    task_.Cost8 = assg.Cost8
                    SetdResCostAsgValuesEqualToTask(assg)
                    'Нулевая единичная с фактической кол-вом ненулевая стоимость? Если фактические нули то ошибкиней быть не может. (прямые операции).
                    If Not prevtaskcost8.Equals(0) Then CostOUT_DetailedItemsSync(task_, (task_.Cost8 / prevtaskcost8))
                End If
            End If
        Catch ex As Exception
            Misc.ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.SMR_CostOUTCalc_ex, vbCrLf))
        End Try
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub
    ''' <summary>
    ''' A zero scale returns at once, so no Cost8 is ever set to zero through this path.
    ''' </summary>
    Private Sub CostOUTCalculationNewValue_IfCost5IsZero(ByVal task_ As Task, ByVal scalevalue_ As Double)
        If scalevalue_.Equals(0) Then Exit Sub
        Dim PreviousAsgBeforeChangeEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try
            If task_.Summary Then
                'Если суммарка пересчет из рекурсии
                For Each subtask As Task In task_.OutlineChildren
                    CostOUTCalculationNewValue_IfCost5IsZero(subtask, scalevalue_)
                    If subtask.Flag20 AndAlso subtask.Number20 > 0 Then subtask.Cost3 = subtask.Cost8 / subtask.Number20
                Next
                If task_.Flag20 AndAlso Not task_.Number20 = 0 Then task_.Cost3 = task_.Cost8 / task_.Number20
            Else
                Dim assg As Assignment = Nothing
                For Each asg As Assignment In task_.Assignments
                    If asg.Flag20 Then assg = asg : Exit For
                Next
                ' The new Cost8 here is the task's current Cost8 times scalevalue_, so the ratio
                ' passed to the sync below is in effect scalevalue_ itself: 500 scaled by 2 gives
                ' 1000, and 1000 / 500 = 2.
                If assg IsNot Nothing AndAlso Not assg.Cost3 = 0 Then
                    Dim prevtaskcost8 As Double = task_.Cost8
                    assg.Cost8 = scalevalue_ * task_.Cost8
                    If Not assg.Number20 = 0 Then assg.Cost3 = assg.Cost8 / assg.Number20
                    task_.Cost3 = assg.Cost3
                    task_.Cost8 = assg.Cost8
                    SetdResCostAsgValuesEqualToTask(assg)
                    'Нулевая единичная с фактической кол-вом ненулевая стоимость? Если фактические нули то ошибкиней быть не может. (прямые операции).
                    If Not prevtaskcost8.Equals(0) Then CostOUT_DetailedItemsSync(task_, (task_.Cost8 / prevtaskcost8))
                End If
            End If
        Catch ex As Exception
            Misc.ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.SMR_CostOUTCalc_ex, vbCrLf))
        End Try
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub

    ''' <summary>
    ''' Returns False when the rescaled assignments no longer add up to the task's Cost8 or when
    ''' anything throws, and otherwise True.
    ''' </summary>
    Private Function CostOUT_DetailedItemsSync(ByVal task_ As Task, ByVal scalevalue_ As Double) As Boolean
        Dim ResBool As Boolean = True
        Try
            ' Only leaf tasks with Flag15 set are synced; for all other tasks this returns True
            ' without touching anything.
            If (Not task_.Summary AndAlso task_.Flag15) Then
                Dim TskOUTCost As Double = 0
                For Each asg As Assignment In task_.Assignments 'ПОСЛЕ ИЗМЕНЕНИИ КОЛ-ВА АСС. ОСТАЮТСЯ СТАРЫМИ.
                    ' Flag20 assignments are left out because the callers have already set them.
                    If Not asg.Flag20 Then
                        If Not asg.Number13.Equals(0) Then asg.Number13 = 0
                        ' Each assignment's Cost3 is multiplied in place and then weighted by its
                        ' Number20. Cost3 100 scaled by 1.1 is 110, and with Number20 5 it adds
                        ' 550 to the total.
                        asg.Cost3 *= scalevalue_
                        TskOUTCost += asg.Cost3 * asg.Number20
                        SetdResCostAsgValuesEqualToTask(asg) 'Выставление значение соотв. отчета в значение ASG
                    End If
                Next
                ' The difference is rounded to two decimals before comparing, so a gap under half
                ' a cent is ignored. A real gap clears Flag15, and later calls then skip this
                ' task.
                If Not Math.Round(task_.Cost8 - TskOUTCost, 2).Equals(0.0) Then task_.Flag15 = False : ResBool = False
            End If
        Catch
            ResBool = False
        End Try
        Return ResBool
    End Function
    ''' <summary>
    ''' Mirror of CostOUT_DetailedItemsSync for the Cost2 side, checked against Cost5 under Flag14.
    ''' </summary>
    Private Function CostIN_DetailedItemsSync(ByVal task_ As Task, ByVal scalevalue_ As Double) As Boolean
        Dim ResBool As Boolean = True
        Try
            If (Not task_.Summary AndAlso task_.Flag14) Then
                Dim TskINCost As Double = 0
                For Each asg As Assignment In task_.Assignments
                    ' Assignments that carry Flag20 or their own Flag14 are not rescaled.
                    If Not asg.Flag20 AndAlso Not asg.Flag14 Then
                        If Not asg.Number12.Equals(0) Then asg.Number12 = 0
                        asg.Cost2 *= scalevalue_
                        TskINCost += asg.Cost2 * asg.Number20
                        SetdResCostAsgValuesEqualToTask(asg) 'Выставление значение соотв. отчета в значение ASG
                    End If
                Next
                ' Here the tolerance is an absolute difference of more than 0.01 instead of a
                ' rounded comparison.
                If Math.Abs(task_.Cost5 - TskINCost) > 0.01 Then task_.Flag14 = False : ResBool = False
            End If
        Catch
            ResBool = False
        End Try
        Return ResBool
    End Function
#End Region
    ''' <summary>
    ''' Walks the outline below SummaryTask depth-first and hands each leaf's Number20 times scale
    ''' to FValue_changing. Number20 8 with scale 0.5 becomes 4.
    ''' </summary>
    Public Sub FValueScalePj(ByVal scale As Double, ByVal SummaryTask As Task)
        If SummaryTask Is Nothing Then Exit Sub
        For Each tsk As Task In SummaryTask.OutlineChildren
            If tsk.Summary Then FValueScalePj(scale, tsk) : Continue For
            ' Leaves with a zero Number20 are skipped, since scaling them would not change
            ' anything.
            If tsk Is Nothing OrElse tsk.Number20 = 0 Then Continue For
            FValue_changing(Nothing, tsk.Number20 * scale, tsk)
        Next
    End Sub

#Region "SetSubconForNoneAssignedTasks"
    ''' <summary>
    ''' Lets the user pick one subcontractor resource and assigns it to every task row in the grid
    ''' that has no Flag20 assignment yet.
    ''' </summary>
    Private Sub SetSubconForNoneAssignedTasks()
        Dim PreviousAsgBeforeChangeEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try
            Dim grid As New ChooseSubcontractor With {.pj = pj, .StartPosition = FormStartPosition.CenterParent}
            grid.ShowDialog()
            If grid.ResSelected IsNot Nothing Then
                Dim Guid As Guid = System.Guid.NewGuid
                ' All the edits are grouped in one undo transaction under a new Guid, so they can
                ' be undone as a single step.
                pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.SMR_SetSubcont_undo, Guid)
                Try
                    For Each row As GridRow In SGrid_SMR.Rows
                        AssignSubcontractorToSummary(row, grid.ResSelected)
                    Next
                Finally
                    ' The Finally closes the transaction even when an assignment fails, so Project
                    ' is not left with an open transaction.
                    pj.Application.CloseUndoTransaction()
                End Try
                Button2_Undo.Enabled = True
                ' The grid is refreshed only after the transaction closes, so it shows the new
                ' assignments.
                SubConNotAssignedTaskExist = False
                DALREBEX_Grid_SMR_LoadRefresh.SGridRefresh(SGrid_SMR, pj)
            End If
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_SetSubcont_ex)
        End Try
        If PreviousAsgBeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub
    ''' <summary>
    ''' Rows whose nested rows are grid rows rather than NestedGridRow detail rows are treated as
    ''' groups of task rows. Each child row is resolved to a task by the UniqueID held in its TaskID
    ''' cell.
    ''' </summary>
    Private Sub AssignSubcontractorToSummary(ByVal SelRow As GridRow, ByVal Res As Resource)
        If SelRow.HasRows AndAlso Not SelRow.NestedRows(0).GetType = GetType(NestedGridRow) Then
            For Each row As GridRow In SelRow.NestedRows
                Dim TaskRowed As Task = pj.Tasks.UniqueID(CLng(row.Cells(TaskID.Index).Text))
                If TaskRowed.Summary Then AssignSubcontractorToSummary(row, Res) : Continue For
                Dim IsAnySubconExist As Boolean = False
                Dim exist_asg As Assignment = Nothing
                For Each asg As Assignment In TaskRowed.Assignments
                    ' A task that already has any Flag20 assignment is left alone. The loop stops
                    ' at that assignment, so a matching assignment found before it is ignored.
                    If asg.Flag20 Then IsAnySubconExist = True : Exit For
                    If asg.ResourceUniqueID = Res.UniqueID Then exist_asg = asg
                Next
                If IsAnySubconExist Then Continue For
                ' If the chosen resource is already assigned to the task, that assignment is
                ' marked with Flag20 instead of a second assignment being added.
                If exist_asg IsNot Nothing Then
                    exist_asg.Flag20 = True
                Else
                    AssignSubcontractor(row, Res)
                End If
            Next
        Else
            ' Rows without child task rows are assigned directly.
            AssignSubcontractor(SelRow, Res)
        End If
    End Sub
#End Region

End Class
