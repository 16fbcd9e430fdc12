' Applies edits from the estimate grid's duration, performance-rate and unit-price cells to MS
' Project tasks and assignments, and returns True when the caller should cancel the cell edit.
' Each handler turns AsgBeforeChangeEventAllow off while it works and turns it back on only if it
' was on at entry, so the program's own assignment writes are not handled as user changes.
' Durations are kept in minutes, so day values are converted with 60 * HoursPerDay. Where a task
' carries a Flag20 assignment, the change is routed through AssgDur_Changing instead of writing
' the task directly.
Imports Microsoft.Vbe.Interop
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports WinFrame.WinGrid
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Office.Interop.MSProject

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

#Region "Changing Handlers"
    Public Function Duration_changing(row As GridRow, DurationNew As Double, Optional tsk As Microsoft.Office.Interop.MSProject.Task = Nothing) As Boolean
        ' Exactly one of row and tsk must be given; with both or neither the method changes
        ' nothing and returns False, which does not cancel the edit.
        If ((row Is Nothing) = (tsk Is Nothing)) Then Return False

        Dim DurationCellChangeCancelled As Boolean = False

        Dim asg As MSProject.Assignment
        Dim ExceptionAssg As MSProject.Assignment = Nothing

        ' The flag is restored only when this call switched it off, so the recursive calls below,
        ' which see it already off, leave it off until the outermost call ends.
        Dim RestartCatchAsgEvents As Boolean = AsgBeforeChangeEventAllow
        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = False

        Try
            'нужные дочерные задачи и ресурсы назначенные на задачу
            Dim curTsk As Microsoft.Office.Interop.MSProject.Task
            If Not tsk Is Nothing Then
                curTsk = tsk
            ElseIf row.Grid.IsNested Then
                ' Nested grids hold the task's unique ID in the TaskID_Nested column, and the top
                ' grid holds it in the TaskID cell text.
                curTsk = pj.Tasks.UniqueID(CType(row.GetCellValue(row.Grid.Columns("TaskID_Nested")), Long))
            Else

                curTsk = pj.Tasks.UniqueID(CType(row.Cells(TaskID.Index).Text, Long))
            End If


            If Not curTsk.Duration = 0 Then
                ' Ratio of new to current length: with 8 hours per day, DurationNew 10 and a
                ' current Duration of 2400 minutes, 480 * 10 / 2400 = 2, so every child's duration
                ' is doubled.
                Dim DurationChangeKoeff As Double = 60 * pj.HoursPerDay * DurationNew / curTsk.Duration

                If curTsk.Summary Then
                    If curTsk.Flag20 Then
                        ' Only the first Flag20 child is handled here and the loop then ends; the
                        ' second loop covers the other children, so the Flag20 child is always
                        ' changed first.
                        For Each item In curTsk.OutlineChildren

                            If item.Flag20 Then

                                For Each asg In item.Assignments
                                    If asg.Flag20 Then
                                        ' The cancel flag is overwritten by each call, so only the
                                        ' last child's result reaches the caller.
                                        DurationCellChangeCancelled = AssgDur_Changing(asg, Math.Round(DurationChangeKoeff * item.Duration, 4))
                                        Exit For
                                    End If
                                Next

                                Exit For
                            End If
                        Next
                        For Each item In curTsk.OutlineChildren
                            If Not item.Flag20 Then

                                For Each asg In item.Assignments
                                    If asg.Flag20 Then
                                        DurationCellChangeCancelled = AssgDur_Changing(asg, Math.Round(DurationChangeKoeff * item.Duration, 4))
                                        Exit For
                                    End If
                                Next

                            End If
                        Next

                        ' Number17 becomes Number20 per working day. With 8 hours, Number20 100
                        ' and Duration 2400: 480 * 100 / 2400 = 20. A zero duration has a rate of 0.
                        curTsk.Number17 = If(curTsk.Duration = 0, 0, Math.Round(60 * pj.HoursPerDay * curTsk.Number20 / curTsk.Duration, 4))

                    Else
                        ' Active children get the same absolute DurationNew rather than a scaled
                        ' one, and each recursive call resolves its own task from stsk.
                        For Each stsk As Microsoft.Office.Interop.MSProject.Task In curTsk.OutlineChildren
                            If Not stsk Is Nothing AndAlso stsk.Active Then DurationCellChangeCancelled = Duration_changing(Nothing, DurationNew, stsk)
                        Next
                    End If

                Else
                    ' Only the first Flag20 assignment is used; when one exists, Exit Try skips
                    ' the direct Duration write below.
                    For Each asg In curTsk.Assignments
                        If Not asg.Flag20 Then Continue For
                        ExceptionAssg = asg
                        Exit For
                    Next
                    If Not ExceptionAssg Is Nothing Then
                        ' DurationChangeKoeff * Duration gives the new length in minutes, for
                        ' example 2 * 2400 = 4800.
                        DurationCellChangeCancelled = AssgDur_Changing(ExceptionAssg, Math.Round(DurationChangeKoeff * curTsk.Duration, 4))
                        Exit Try
                    End If

                    curTsk.Duration = 60 * pj.HoursPerDay * DurationNew
                    ' Number17 becomes Number20 per day of the new duration; a zero duration gives
                    ' a rate of 0 instead of a division by zero.
                    curTsk.Number17 = If(DurationNew = 0, 0, Math.Round(curTsk.Number20 / DurationNew, 4))
                End If
            Else
                'если длительность задачи изменяется с 0 на любое положительное число, то задача переходит в фиксированный объем работ (СЗ)
                Dim tskFixedType As Microsoft.Office.Interop.MSProject.PjTaskFixedType = curTsk.Type
                ' With a zero current duration no ratio can be formed, so Duration is written
                ' directly; for other task types the type is switched to fixed work just for that
                ' write and then set back to its previous value.
                Select Case tskFixedType
                    Case PjTaskFixedType.pjFixedWork
                        curTsk.Duration = DurationNew * 60 * pj.HoursPerDay
                    Case Else
                        curTsk.Type = PjTaskFixedType.pjFixedWork
                        curTsk.Duration = DurationNew * 60 * pj.HoursPerDay
                        curTsk.Type = tskFixedType
                End Select
            End If
        Catch ex As Exception
            ' Any failure shows the localized message and cancels the edit.
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_DurChange, MsgBoxStyle.Critical)
            DurationCellChangeCancelled = True
        End Try

        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = True

        Return DurationCellChangeCancelled
    End Function
    ''' <summary>
    ''' Changes the daily output rate (Number17) by rescaling duration in inverse proportion, using
    ''' the same Flag20 routing and event-flag handling as Duration_changing.
    ''' </summary>
    Private Function Performance_changing(row As GridRow, PerformanceNew As Double) As Boolean
        Dim PerformanceCellChangeCanSel As Boolean = False
        Dim PerformanceChangeKoeff As Double

        Dim asg As MSProject.Assignment
        Dim ExceptionAssg As MSProject.Assignment = Nothing

        Dim RestartCatchAsgEvents As Boolean = AsgBeforeChangeEventAllow
        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = False

        Try
            Dim tsk As Microsoft.Office.Interop.MSProject.Task = Nothing

            If row.Grid.IsNested Then
                tsk = pj.Tasks.UniqueID(CType(row.GetCellValue(row.Grid.Columns("TaskID_Nested")), Long))
            Else
                tsk = pj.Tasks.UniqueID(CType(row.Cells(TaskID.Index).Text, Long))

            End If

            If Not tsk Is Nothing Then

                ' A zero duration, rate or new value leaves everything unchanged and returns
                ' False, avoiding a division by zero below.
                If (tsk.Duration = 0) OrElse (tsk.Number17 = 0) OrElse (PerformanceNew = 0) Then Exit Try

                ' Old rate over new rate scales duration inversely: a rate raised from 20 to 40
                ' gives 0.5, halving the duration.
                PerformanceChangeKoeff = tsk.Number17 / PerformanceNew

                ' The new duration is kept at no less than 60 minutes: Duration 480, Number17 10
                ' and PerformanceNew 100 give 0.1 and 48 minutes, so the ratio becomes 0.125 and
                ' PerformanceNew becomes 80.
                If PerformanceChangeKoeff * tsk.Duration < 60 Then
                    PerformanceChangeKoeff = 60 / tsk.Duration
                    PerformanceNew = tsk.Number17 / PerformanceChangeKoeff
                End If

                If tsk.Summary Then
                    If tsk.Flag20 Then
                        For Each item In tsk.OutlineChildren
                            If item.Flag20 Then

                                For Each asg In item.Assignments
                                    If asg.Flag20 Then
                                        PerformanceCellChangeCanSel = AssgDur_Changing(asg, Math.Round(PerformanceChangeKoeff * item.Duration, 4))
                                        Exit For
                                    End If
                                Next

                                Exit For
                            End If
                        Next
                        For Each item In tsk.OutlineChildren
                            If Not item.Flag20 Then

                                For Each asg In item.Assignments
                                    If asg.Flag20 Then
                                        PerformanceCellChangeCanSel = AssgDur_Changing(asg, Math.Round(PerformanceChangeKoeff * item.Duration, 4))
                                        Exit For
                                    End If
                                Next

                                ' Non-Flag20 children also get their assignment rates synchronized
                                ' after their duration changes.
                                AssgPerformanceSync(item)
                            End If
                        Next

                        ' The summary rate is recomputed from its Number20 and its new Duration.
                        tsk.Number17 = Math.Round(60 * pj.HoursPerDay * tsk.Number20 / tsk.Duration, 4)
                    Else
                        ' A summary task without Flag20 rejects rate edits.
                        PerformanceCellChangeCanSel = True
                    End If
                Else
                    For Each asg In tsk.Assignments
                        If Not asg.Flag20 Then Continue For
                        ExceptionAssg = asg
                        Exit For
                    Next
                    If Not ExceptionAssg Is Nothing Then
                        PerformanceCellChangeCanSel = AssgDur_Changing(ExceptionAssg, Math.Round(PerformanceChangeKoeff * tsk.Duration, 4))
                        Exit Try
                    End If

                    ' Duration follows from quantity and rate: with 8 hours per day, Number20 100
                    ' and rate 20, 480 * 100 / 20 = 2400 minutes.
                    tsk.Duration = Math.Round(60 * pj.HoursPerDay * tsk.Number20 / PerformanceNew, 4)
                    tsk.Number17 = PerformanceNew
                End If
            Else
                ' No task found for the row cancels the edit.
                PerformanceCellChangeCanSel = True
            End If

        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_PerfChange, MsgBoxStyle.Critical)
            PerformanceCellChangeCanSel = True
        End Try

        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = True

        Return PerformanceCellChangeCanSel
    End Function
    ''' <summary>
    ''' Sets the unit price (Cost2) of a non-summary task from the top grid, updates the total
    ''' (Cost5) on its Flag20 assignment, and propagates the change to detailed items, payments and
    ''' the parent's price.
    ''' </summary>
    Private Function ItemCostIN_changing(row As GridRow, NewItemCostIN As Double) As Boolean
        Dim ItemCostINChangeCanSel As Boolean = False


        Dim asg As MSProject.Assignment
        Dim ExceptionAssg As MSProject.Assignment = Nothing

        Dim RestartCatchAsgEvents As Boolean = AsgBeforeChangeEventAllow
        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = False

        Try
            Dim tsk As Microsoft.Office.Interop.MSProject.Task

            tsk = pj.Tasks.UniqueID(CType(row.Cells(TaskID.Index).Text, Long))


            ' Price edits on summary tasks are always cancelled; Flag20 summaries also show a
            ' warning.
            If tsk.Summary Then
                If tsk.Flag20 Then
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_ItemCostIN, vbNewLine), MsgBoxStyle.Exclamation)
                End If

                ItemCostINChangeCanSel = True
                Exit Try
            Else
                For Each asg In tsk.Assignments
                    If Not asg.Flag20 Then Continue For
                    ExceptionAssg = asg
                    Exit For
                Next
            End If
            If Not ExceptionAssg Is Nothing Then
                ' The resulting total must stay below 9E11 or the edit is cancelled. The parent
                ' correction runs before any value is written, so its delta uses the assignment's
                ' old Cost5.
                If NewItemCostIN * ExceptionAssg.Number20 < 900000000000.0 Then

                    'корректировка ПСУ
                    If Not tsk.OutlineParent Is Nothing AndAlso tsk.OutlineParent.Flag20 Then PAYCorrection_ForComplexSMR(tsk, NewItemCostIN * ExceptionAssg.Number20 - ExceptionAssg.Cost5)

                    ' The old task total is kept to scale the detailed items afterwards.
                    Dim OldTask5Cost As Double = tsk.Cost5

                    ExceptionAssg.Cost2 = NewItemCostIN
                    ' Total is unit price times quantity, for example 150 * 20 = 3000.
                    ExceptionAssg.Cost5 = ExceptionAssg.Cost2 * ExceptionAssg.Number20

                    tsk.Cost2 = ExceptionAssg.Cost2
                    tsk.Cost5 = ExceptionAssg.Cost5

                    DALREBEX_Main.SetdResCostAsgValuesEqualToTask(ExceptionAssg)

                    ' Detailed items are scaled by new total over old, for example 3000 / 2000 =
                    ' 1.5; a zero old total skips this step.
                    If Not OldTask5Cost.Equals(0) Then CostIN_DetailedItemsSync(tsk, tsk.Cost5 / OldTask5Cost)

                    CostIN_PaymentsOUT_Sync(pj)

                Else
                    ItemCostINChangeCanSel = True
                    Exit Try
                End If
            Else
                ' Without a Flag20 assignment only the task's price is stored; no total or
                ' synchronization is done.
                tsk.Cost2 = NewItemCostIN
            End If

            If Not ItemCostINChangeCanSel Then
                ' For a Flag20 parent with nonzero quantity, the project is recalculated before
                ' the parent's Cost5 is read, and its unit price is set to total over quantity.
                If tsk.OutlineParent.Flag20 Then
                    If Not tsk.OutlineParent.Number20 = 0 Then
                        pj.Application.CalculateProject()
                        tsk.OutlineParent.Cost2 = tsk.OutlineParent.Cost5 / tsk.OutlineParent.Number20
                    End If
                End If
            End If

        Catch ex As Exception
            ' Failures are shown with the exception details and cancel the edit.
            ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_ItemCostIN_ex)
            ItemCostINChangeCanSel = True
        End Try

        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = True

        Return ItemCostINChangeCanSel
    End Function
    ''' <summary>
    ''' Sets the unit price of a single assignment row in a nested grid and recalculates the owning
    ''' task's price when the task has Flag14.
    ''' </summary>
    Private Function ItemCostIN_Res_changing(row As GridRow, NewItemCostIN_Res As Double) As Boolean
        Dim ItemCostINresChangeCanSel As Boolean = False

        Dim RestartCatchAsgEvents As Boolean = AsgBeforeChangeEventAllow
        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = False

        Try
            Dim tsk As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CType(row.GetCellValue(row.Grid.Columns("TaskID_Nested")), Long))
            Dim ExceptionAssg As Microsoft.Office.Interop.MSProject.Assignment

            ' The assignment is looked up on the task by the AssgID_Nested value of the row.
            ExceptionAssg = GetAssignmentByIndex(tsk, row.GetCellValue(row.Grid.Columns("AssgID_Nested")))

            ' An unchanged price skips the writes, but the Flag14 recalculation below still runs.
            If Not ExceptionAssg.Cost2 = NewItemCostIN_Res Then
                ' The same 9E11 limit on the total applies; exceeding it cancels the edit.
                If NewItemCostIN_Res * ExceptionAssg.Number20 < 900000000000.0 Then
                    ExceptionAssg.Cost2 = NewItemCostIN_Res
                    ExceptionAssg.Cost5 = NewItemCostIN_Res * ExceptionAssg.Number20

                    DALREBEX_Main.SetdResCostAsgValuesEqualToTask(ExceptionAssg)

                    'удаление задания здесь
                    ExceptionAssg.Number12 = 0

                Else
                    ItemCostINresChangeCanSel = True
                End If
            End If

            ' Task-level recalculation and payment sync run only for Flag14 tasks and only when
            ' the edit was not cancelled.
            If tsk.Flag14 AndAlso Not ItemCostINresChangeCanSel Then

                ItemCostInRecalculate(tsk)
                CostIN_PaymentsOUT_Sync(pj)
            End If

        Catch ex As Exception
            ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_ItemCostINRes_ex)
            ItemCostINresChangeCanSel = True
        End Try

        If RestartCatchAsgEvents Then AsgBeforeChangeEventAllow = True

        Return ItemCostINresChangeCanSel
    End Function
#End Region


#Region "Customization"

#End Region

End Class
