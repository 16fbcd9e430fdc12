' Writes edits to the cost-out columns, the VA percentage and the prorated flag from the grid's
' task and nested assignment rows back into the MS Project tasks and assignments behind them. Each
' handler finds the task by UniqueID from the row and treats the first assignment with Flag20 set
' as the one carrying the values. It keeps Cost8 equal to Cost3 times Number20 on that assignment
' and on its task. It then calls SetdResCostAsgValuesEqualToTask and, where the total changed by a
' known ratio, CostOUT_DetailedItemsSync. Summary rows spread a change over their outline children
' by a common factor and then recalculate the project. Each handler clears
' AsgBeforeChangeEventAllow while it writes and returns True when it rejects the value or catches
' an exception.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports MSP = Microsoft.Office.Interop.MSProject

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies a new per-unit cost-out (Cost3) to a row's task. On a summary, each child's flagged
    ''' assignment is scaled by the new value divided by the parent's Cost3, or by its Cost2 when
    ''' Cost3 is zero; a leaf takes the value directly. Example: parent Cost3 50, new value 60,
    ''' Factor 1.2; a child assignment at Cost3 10 with Number20 5 becomes 12, with Cost8 60.
    ''' </summary>
    Private Function ItemCostOUT_changing(ByVal row As WinFrame.WinGrid.GridRow, ByVal NewItemCostOUT As Double) As Boolean
        Dim TempAsg As MSP.Assignment = Nothing
        Dim Asg As MSP.Assignment
        Dim Changing = False
        Dim Factor As Double

        ' The flag is cleared before any write and restored after the Try block, so the restore
        ' also runs after a caught exception; if it was False on entry it stays False.
        Dim AsgBeforeChangeEventAllow_old As Boolean = AsgBeforeChangeEventAllow
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = False
        Try
            TempAsg = Nothing
            ' CLng on non-numeric TaskID cell text throws inside the Try and ends in the critical
            ' message with a True result.
            Dim Task As MSP.Task = pj.Tasks.UniqueID(CLng(row.Cells(TaskID.Index).Text))

            If Task.Summary = True Then
                ' A summary without Flag20 is refused without a message.
                If Task.Flag20 = True Then
                    Dim AllowSet As Boolean = True

                    ' One child with progress or Flag19 blocks the whole edit; the loop stops at
                    ' the first such child and a warning is shown instead.
                    For Each TaskChild As MSP.Task In Task.OutlineChildren
                        If TaskChild.PercentComplete > 0 OrElse TaskChild.Flag19 = True Then
                            AllowSet = False
                            Exit For
                        End If
                    Next

                    If AllowSet = True Then
                        If Task.Cost3 <> 0 Then
                            Factor = NewItemCostOUT / Task.Cost3

                            For Each TaskChild As MSP.Task In Task.OutlineChildren
                                TempAsg = Nothing
                                For Each Asg In TaskChild.Assignments
                                    If Asg.Flag20 = True Then
                                        TempAsg = Asg
                                        Exit For
                                    End If
                                Next
                                ' Children with no flagged assignment, or whose flagged assignment
                                ' has zero Cost3, keep their values, since scaling zero would
                                ' leave zero.
                                If Not TempAsg Is Nothing AndAlso CDbl(TempAsg.Cost3) <> 0 Then
                                    TempAsg.Cost3 = Factor * TempAsg.Cost3
                                    TempAsg.Cost8 = TempAsg.Cost3 * TempAsg.Number20
                                    TaskChild.Cost3 = TempAsg.Cost3
                                    TaskChild.Cost8 = TempAsg.Cost8
                                    SetdResCostAsgValuesEqualToTask(TempAsg)
                                    ' The child's detailed items get the same Factor, so they move
                                    ' in proportion with the child.
                                    CostOUT_DetailedItemsSync(TaskChild, Factor)
                                End If
                            Next
                        ElseIf Task.Cost2 <> 0 Then
                            ' When the parent's Cost3 is zero, Cost2 is the base: parent Cost2 40
                            ' and new value 50 give Factor 1.25, so a child with Cost2 8 gets
                            ' Cost3 10. This branch does no detailed-item sync.
                            Factor = NewItemCostOUT / Task.Cost2

                            For Each TaskChild As MSP.Task In Task.OutlineChildren
                                TempAsg = Nothing
                                For Each Asg In TaskChild.Assignments
                                    If Asg.Flag20 = True Then
                                        TempAsg = Asg
                                        Exit For
                                    End If
                                Next
                                If Not TempAsg Is Nothing Then
                                    TempAsg.Cost3 = Factor * TempAsg.Cost2

                                    TempAsg.Cost8 = TempAsg.Cost3 * TempAsg.Number20

                                    TaskChild.Cost3 = TempAsg.Cost3
                                    TaskChild.Cost8 = TempAsg.Cost8
                                    SetdResCostAsgValuesEqualToTask(TempAsg)
                                End If
                            Next
                        End If

                        ' Recalculating first makes the parent's Cost8 reflect the children's new
                        ' totals before the parent's Cost3 is derived from it.
                        pj.Application.CalculateProject()
                        Task.Cost3 = Task.Cost8 / Task.Number20
                    Else
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_ItemCostOUT, vbCrLf), MsgBoxStyle.Exclamation)
                        Changing = True
                    End If
                Else
                    Changing = True
                End If
            Else
                For Each Asg In Task.Assignments
                    If Asg.Flag20 = True Then
                        TempAsg = Asg
                        Exit For
                    End If
                Next
                If Not TempAsg Is Nothing Then
                    ' The edit is refused when the resulting total would reach 900,000,000,000.
                    If NewItemCostOUT * TempAsg.Number20 < 900000000000.0# Then
                        Dim OldCostOUT As Double = TempAsg.Cost8
                        TempAsg.Cost3 = NewItemCostOUT
                        TempAsg.Cost8 = TempAsg.Cost3 * TempAsg.Number20
                        Task.Cost3 = TempAsg.Cost3
                        Task.Cost8 = TempAsg.Cost8
                        SetdResCostAsgValuesEqualToTask(TempAsg)

                        ' Detailed items are scaled by new total over old, e.g. 100 to 150 gives
                        ' 1.5; with an old total of zero there is no ratio and the sync is
                        ' skipped.
                        If Not OldCostOUT.Equals(0.0#) Then
                            CostOUT_DetailedItemsSync(Task, Task.Cost8 / OldCostOUT)
                        End If
                    Else
                        Changing = True
                    End If
                Else
                    ' Without a flagged assignment only the task's Cost3 is written; its Cost8 is
                    ' left as it was.
                    Task.Cost3 = NewItemCostOUT
                End If

                ' A flagged parent's unit price is re-derived from its recalculated total.
                ' Number20 of zero on the parent skips that step.
                If Changing = False AndAlso Task.OutlineParent.Flag20 = True AndAlso Task.OutlineParent.Number20 <> 0 Then
                    pj.Application.CalculateProject()
                    Task.OutlineParent.Cost3 = Task.OutlineParent.Cost8 / Task.OutlineParent.Number20
                End If

            End If
        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_ItemCostOUT_ex, MsgBoxStyle.Critical)
            Changing = True
        End Try
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = True
        Return Changing
    End Function

    ''' <summary>
    ''' Sets Cost3 on one assignment of a nested row, found from the TaskID_Nested and AssgID_Nested
    ''' cells, and derives its Cost8 from Number20 under the same 900,000,000,000 cap. On an
    ''' accepted change it zeroes Number13; a task with Flag15 is then passed to
    ''' ItemCostOUTRecalculate.
    ''' </summary>
    Private Function ItemCostOUT_Res_changing(ByVal row As WinFrame.WinGrid.GridRow, ByVal newItemCostOUT_Res As Double) As Boolean
        Dim Changing = False
        Dim AsgBeforeChangeEventAllow_old As Boolean = AsgBeforeChangeEventAllow
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = False
        Try
            Dim Task As MSP.Task = pj.Tasks.UniqueID(CLng(row.GetCellValue(row.Grid.Columns("TaskID_Nested"))))
            Dim Asg As MSP.Assignment = GetAssignmentByIndex(Task, CLng(row.GetCellValue(row.Grid.Columns("AssgID_Nested"))))

            ' An unchanged value skips the writes, but the Flag15 recalculation below still runs.
            If CDbl(Asg.Cost3) <> newItemCostOUT_Res Then
                If newItemCostOUT_Res * Asg.Number20 < 900000000000.0# Then
                    Asg.Cost3 = newItemCostOUT_Res
                    Asg.Cost8 = newItemCostOUT_Res * Asg.Number20
                    SetdResCostAsgValuesEqualToTask(Asg)
                    Asg.Number13 = 0.0#
                Else
                    Changing = True
                End If
            End If

            If Task.Flag15 = True AndAlso Changing = False Then
                ItemCostOUTRecalculate(Task)
            End If
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_ItemCostOUTRes_ex)
            Changing = True
        End Try
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = True
        Return Changing
    End Function

    ''' <summary>
    ''' Sets a row's total cost-out (Cost8), accepting values from zero up to but not including
    ''' 900,000,000,000. A summary passes the ratio of the new value to its current Cost8 to
    ''' CostOUTCalculation, e.g. 200 to 300 gives 1.5. When Cost8 is zero it passes the ratio to
    ''' Cost5 to CostOUTCalculationNewValue, and with both zero it refuses.
    ''' </summary>
    Private Function CostOUT_changing(ByVal row As WinFrame.WinGrid.GridRow, ByVal NewCostOUT As Double) As Boolean
        Dim Changing = False
        Dim AsgBeforeChangeEventAllow_old As Boolean = AsgBeforeChangeEventAllow
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = False
        Try
            Dim Task As MSP.Task = pj.Tasks.UniqueID(CLng(row.Cells(TaskID.Index).Text))
            Dim TempAsg As MSP.Assignment

            If Task.Summary = True Then
                If NewCostOUT >= 0.0# AndAlso NewCostOUT < 900000000000.0# Then
                    If Not CDbl(Task.Cost8).Equals(0.0#) Then
                        CostOUTCalculation(Task, NewCostOUT / Task.Cost8)
                    Else
                        If Task.Cost5 <> 0 Then
                            CostOUTCalculationNewValue(Task, NewCostOUT / Task.Cost5)
                        Else
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_CostOUT, vbCrLf), MsgBoxStyle.Exclamation)
                            Changing = True
                        End If
                    End If
                    ' The project is recalculated after all three outcomes above, including the
                    ' refused one.
                    pj.Application.CalculateProject()
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.SMR_Cost_positive, MsgBoxStyle.Exclamation)
                    Changing = True
                End If
            Else
                If NewCostOUT >= 0.0# AndAlso NewCostOUT < 900000000000.0# Then
                    TempAsg = Nothing
                    ' The old total is taken before any write so the detailed-item sync gets the
                    ' new-to-old ratio.
                    Dim OldTaskCostOut As Double = Task.Cost8

                    For Each Asg As MSP.Assignment In Task.Assignments
                        If Asg.Flag20 = True Then
                            TempAsg = Asg
                            Exit For
                        End If
                    Next

                    ' The unit value comes from the total, e.g. 300 over Number20 6 gives Cost3
                    ' 50. With no flagged assignment or a zero Number20, nothing is written, yet
                    ' the method still returns False.
                    If Not TempAsg Is Nothing AndAlso TempAsg.Number20 <> 0.0# Then
                        TempAsg.Cost3 = NewCostOUT / TempAsg.Number20
                        TempAsg.Cost8 = NewCostOUT
                        Task.Cost3 = TempAsg.Cost3
                        Task.Cost8 = TempAsg.Cost8
                        SetdResCostAsgValuesEqualToTask(TempAsg)
                        If Not OldTaskCostOut.Equals(0.0#) Then CostOUT_DetailedItemsSync(Task, Task.Cost8 / OldTaskCostOut)
                    End If

                    pj.Application.CalculateProject()
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.SMR_Cost_positive, MsgBoxStyle.Exclamation)
                    Changing = True
                End If
            End If
        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_CostOUT_ex, MsgBoxStyle.Critical)
            Changing = True
        End Try
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = True
        Return Changing
    End Function

    ''' <summary>
    ''' Applies a VA percentage, where the target total is (Cost5 + Number15) divided by (1 -
    ''' VA/100). Summaries must have Flag20 and no child in progress or with Flag19. Leaves must
    ''' have no progress, no Flag19 and a flagged assignment; their unit value is then rebuilt from
    ''' Cost2.
    ''' </summary>
    Private Function VA_changing(ByVal row As WinFrame.WinGrid.GridRow, ByVal NewVA As Double) As Boolean
        Dim Asg As MSP.Assignment
        Dim TempAsg As MSP.Assignment = Nothing
        Dim Changing = False
        Dim Factor As Double

        Dim AsgBeforeChangeEventAllow_old As Boolean = AsgBeforeChangeEventAllow
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = False
        Try
            Dim Task As MSP.Task = pj.Tasks.UniqueID(CLng(row.Cells(TaskID.Index).Text))

            If Task.Summary = True Then
                If Task.Flag20 = True Then
                    ' The open range (-100, 100) keeps the divisor 1 - VA/100 between 0 and 2; at
                    ' 100 it would be zero.
                    If NewVA < 100.0# AndAlso NewVA > -100.0# Then
                        Dim AllowSet As Boolean = True

                        For Each TaskChild As MSP.Task In Task.OutlineChildren
                            If TaskChild.PercentComplete > 0 OrElse TaskChild.Flag19 = True Then
                                AllowSet = False
                                Exit For
                            End If
                        Next

                        If AllowSet = True Then
                            If Task.Cost8 <> 0 Then
                                ' Factor is target over current total: Cost5 90, Number15 0, Cost8
                                ' 100 and VA 25 give 90/75 = 1.2, so children's totals grow by 1.2
                                ' and the parent reaches 120. This branch does no detailed-item
                                ' sync.
                                Factor = (Task.Cost5 + Task.Number15) / (Task.Cost8 - NewVA * Task.Cost8 / 100.0#)

                                For Each TaskChild As MSP.Task In Task.OutlineChildren
                                    TempAsg = Nothing
                                    For Each Asg In TaskChild.Assignments
                                        If Asg.Flag20 = True Then
                                            TempAsg = Asg
                                            Exit For
                                        End If
                                    Next
                                    If Not TempAsg Is Nothing Then
                                        TempAsg.Cost8 = TempAsg.Cost8 * Factor
                                        TempAsg.Cost3 = TempAsg.Cost8 / TempAsg.Number20
                                        TaskChild.Cost3 = TempAsg.Cost3
                                        TaskChild.Cost8 = TempAsg.Cost8
                                        SetdResCostAsgValuesEqualToTask(TempAsg)
                                    End If
                                Next
                            Else
                                ' With a zero parent total there is nothing to scale, so each
                                ' child computes its own target from its flagged assignment's
                                ' Number15 and Cost5, e.g. 60 at VA 25 gives 80. It then syncs
                                ' detailed items against its previous total when that is non-zero.
                                For Each TaskChild As MSP.Task In Task.OutlineChildren
                                    TempAsg = Nothing
                                    For Each Asg In TaskChild.Assignments
                                        If Asg.Flag20 = True Then
                                            TempAsg = Asg
                                            Exit For
                                        End If
                                    Next
                                    If Not TempAsg Is Nothing Then
                                        Dim OldChildCostOut As Double = TempAsg.Cost8
                                        TempAsg.Cost8 = (TempAsg.Number15 + TempAsg.Cost5) / (1.0# - NewVA / 100.0#)
                                        TempAsg.Cost3 = TempAsg.Cost8 / TempAsg.Number20
                                        TaskChild.Cost3 = TempAsg.Cost3
                                        TaskChild.Cost8 = TempAsg.Cost8
                                        SetdResCostAsgValuesEqualToTask(TempAsg)
                                        If Not OldChildCostOut.Equals(0.0#) Then CostOUT_DetailedItemsSync(TaskChild, TempAsg.Cost8 / OldChildCostOut)
                                    End If
                                Next
                            End If
                            pj.Application.CalculateProject()
                            Task.Cost3 = Task.Cost8 / Task.Number20
                        Else
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_VA_1, vbCrLf), MsgBoxStyle.Exclamation)
                            Changing = True
                        End If
                    Else
                        MsgBox(My.Resources.DALREBEXLoc_messages.SMR_VA_100, MsgBoxStyle.Exclamation)
                        Changing = True
                    End If
                Else
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_VA_2, vbCrLf), MsgBoxStyle.Exclamation)
                    Changing = True
                End If
            Else
                If Task.Flag19 = True OrElse Task.PercentComplete > 0.0# Then
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_VA_3, vbCrLf), MsgBoxStyle.Exclamation)
                    Changing = True
                Else
                    For Each Asg In Task.Assignments
                        If Asg.Flag20 = True Then
                            TempAsg = Asg
                            Exit For
                        End If
                    Next

                    If Not TempAsg Is Nothing Then
                        ' Only the upper bound is checked here; a negative VA gives a unit value
                        ' below Cost2.
                        If NewVA < 100.0# Then
                            Dim OldCostOut As Double = TempAsg.Cost8
                            ' Example: Cost2 30 at VA 25 gives 30/0.75 = 40; a task Number15 of 60
                            ' with Number20 4 adds 60/(4 × 0.75) = 20, so Cost3 is 60 and Cost8
                            ' 240.
                            TempAsg.Cost3 = TempAsg.Cost2 / (1.0# - NewVA / 100.0#)

                            If TempAsg.Task.Number15 <> 0.0# Then TempAsg.Cost3 += TempAsg.Task.Number15 / (TempAsg.Number20 * (1.0# - NewVA / 100.0#))
                            TempAsg.Cost8 = TempAsg.Cost3 * TempAsg.Number20
                            Task.Cost3 = TempAsg.Cost3
                            Task.Cost8 = TempAsg.Cost8


                            ' A flagged parent is recalculated and its Cost3 re-derived from its
                            ' new total before the resource values are synced.
                            If TempAsg.Task.OutlineParent.Flag20 = True Then
                                pj.Application.CalculateProject()
                                TempAsg.Task.OutlineParent.Cost3 = TempAsg.Task.OutlineParent.Cost8 / TempAsg.Task.OutlineParent.Number20
                            End If

                            SetdResCostAsgValuesEqualToTask(TempAsg)

                            ' With a previous total of zero no ratio exists, so instead of syncing
                            ' detailed items the task's Flag15 is cleared.
                            If Not OldCostOut.Equals(0.0#) Then
                                CostOUT_DetailedItemsSync(Task, TempAsg.Cost8 / OldCostOut)
                            ElseIf Task.Flag15 = True Then
                                Task.Flag15 = False
                            End If
                        Else
                            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_VA_100, MsgBoxStyle.Exclamation)
                            Changing = True
                        End If
                    Else
                        ' No flagged assignment: refused without a message.
                        Changing = True
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_VA_ex, MsgBoxStyle.Critical)
            Changing = True
        End Try
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = True
        Return Changing
    End Function

    ''' <summary>
    ''' Stores the prorated checkbox in Flag16 of the nested row's assignment. A missing assignment
    ''' or any exception returns True; the bare Catch shows no message.
    ''' </summary>
    Private Function Prorated_changing(ByVal row As WinFrame.WinGrid.GridRow, ByVal NewFlag16 As Boolean) As Boolean
        Dim Changing = False
        Dim AsgBeforeChangeEventAllow_old As Boolean = AsgBeforeChangeEventAllow
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = False
        Try
            Dim TempAsg As MSP.Assignment = GetAssignmentByIndex(pj.Tasks.UniqueID(CLng(row.GetCellValue(row.Grid.Columns("TaskID_Nested")))), CLng(row.GetCellValue(row.Grid.Columns("AssgID_Nested"))))
            If Not TempAsg Is Nothing Then
                TempAsg.Flag16 = NewFlag16
            Else
                Changing = True
            End If
        Catch
            Changing = True
        End Try
        If AsgBeforeChangeEventAllow_old = True Then AsgBeforeChangeEventAllow = True
        Return Changing
    End Function

End Class
