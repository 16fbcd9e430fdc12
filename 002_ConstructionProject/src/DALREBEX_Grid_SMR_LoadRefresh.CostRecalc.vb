' Recalculates cost fields on Microsoft Project tasks and assignments for the SMR grid, and also
' supplies row colouring helpers and task-tree queries. ItemCostInRecalculate and
' ItemCostOUTRecalculate total the costs of a task's secondary assignments, using each one's
' chosen cost rate table, and push the total back onto the task and its Flag20 main assignment.
' PAYCorrection_ForComplexSMR spreads a correction over the pending payment siblings of a task.
' TaskProcurementCost_Recalc rebuilds Number15 from the procurement links stored in Text24. Both
' of these mute DALREBEX_Handlers.AsgBeforeChangeEventAllow while they write assignment fields,
' and then restore it.
Imports System.Globalization
Imports Microsoft.Office.Interop.MSProject
Imports WinFrame.WinGrid

Partial Public Class DALREBEX_Grid_SMR_LoadRefresh

    ''' <summary>
    ''' Greys out a row but leaves alone any cell whose background is LavenderBlush, LightYellow or
    ''' Pink, and any text already in DarkRed, so those per-cell markings survive the greying.
    ''' </summary>
    Private Shared Sub SetRowGrayed(Row As GridRow)
        For Each cell As GridCell In Row.Cells
            If cell.BackColor <> System.Drawing.Color.LavenderBlush AndAlso
                cell.BackColor <> System.Drawing.Color.LightYellow AndAlso
                cell.BackColor <> System.Drawing.Color.Pink Then
                cell.BackColor = System.Drawing.Color.WhiteSmoke
            End If

            If cell.ForeColor <> System.Drawing.Color.DarkRed Then cell.ForeColor = System.Drawing.Color.DimGray
        Next
    End Sub
    ''' <summary>
    ''' Works like SetRowGrayed but applies the caller's colours, with the same exceptions for the
    ''' three highlight backgrounds and DarkRed text, so switching a row between greyed and normal
    ''' never erases those markings.
    ''' </summary>
    Private Shared Sub SetRowNormalColors(Row As GridRow, forecolor As System.Drawing.Color, backcolor As System.Drawing.Color)
        For Each cell As GridCell In Row.Cells
            If cell.BackColor <> System.Drawing.Color.LavenderBlush AndAlso
                cell.BackColor <> System.Drawing.Color.LightYellow AndAlso
                cell.BackColor <> System.Drawing.Color.Pink Then
                cell.BackColor = backcolor
            End If

            If cell.ForeColor <> System.Drawing.Color.DarkRed Then cell.ForeColor = forecolor
        Next
    End Sub

    ''' <summary>
    ''' Recalculates the "in" cost side: Cost2 acts as the rate, Number20 as the multiplier and
    ''' Cost5 as the total, for both the task and its assignments. Any exception ends the work
    ''' silently, which can leave it partly applied.
    ''' </summary>
    Public Shared Sub ItemCostInRecalculate(tsk As Task)
        Try
            ' Runs only for tasks with Flag14 set, with a main assignment plus at least one other,
            ' and with a non-zero Number20, since the task rate is later worked out as total /
            ' Number20.
            If CBool(tsk.Flag14) AndAlso tsk.Assignments.Count > 1 AndAlso Not tsk.Number20.Equals(0) Then

                Dim mainAssg As Assignment = Nothing
                Dim nums As Double = 0
                For Each asg As Assignment In tsk.Assignments
                    ' The Flag20 assignment is the main one. It is left out of the sum and
                    ' receives the task's new rate and total at the end.
                    If CBool(asg.Flag20) Then
                        mainAssg = asg
                    Else
                        If CBool(Not asg.Flag14) Then
                            ' Starting estimate for the assignment, for example Number20 10 ×
                            ' Cost2 50 = 500. It may be replaced below by the cost Project
                            ' computes from a rate table.
                            Dim asgcost As Double = asg.Number20 * CDbl(asg.Cost2)
                            ' Number12 holds a 1-based rate table number, while CostRateTable is
                            ' 0-based, hence the +1 and −1 below. A value of zero, or 6 and above,
                            ' keeps the plain Number20 × Cost2 estimate.
                            If Not asg.Number12.Equals(0) AndAlso asg.Number12 < 6 Then
                                If Not asg.Number20.Equals(0) Then
                                    Dim rtable As Short = asg.CostRateTable + 1
                                    If Not rtable = asg.Number12 Then
                                        ' Switches to the requested rate table only long enough to
                                        ' read the Cost that Project computes from it. The
                                        ' original table is restored two steps later, so the
                                        ' assignment's own setting is unchanged afterwards.
                                        asg.CostRateTable = asg.Number12 - 1
                                        ' When Project's Cost differs from the estimate, Cost is
                                        ' taken as the truth and the rate is worked back from it.
                                        ' For example, Cost 600 with Number20 10 gives Cost2 60.
                                        If Not asg.Cost.Equals(asgcost) Then
                                            asgcost = asg.Cost
                                            asg.Cost2 = asgcost / asg.Number20
                                        End If
                                        nums += asgcost
                                        asg.CostRateTable = rtable - 1
                                    Else
                                        If Not asg.Cost.Equals(asgcost) Then
                                            asgcost = asg.Cost
                                            asg.Cost2 = asgcost / asg.Number20
                                        End If
                                        nums += asgcost
                                    End If
                                Else
                                    nums += asgcost
                                    If asg.Task.Cost2 = asg.Cost2 Then asg.Cost2 = asg.Task.Cost2
                                End If
                            Else
                                nums += asgcost
                                If asg.Task.Cost2 = asg.Cost2 Then asg.Cost2 = asg.Task.Cost2
                            End If
                            ' Every counted assignment stores its own total in Cost5, so the next
                            ' run compares against the stored values.
                            asg.Cost5 = asgcost
                        End If
                    End If
                Next
                ' Tolerance check against floating-point noise. The task is rewritten only when
                ' the new sum really differs. For example, a sum of 1000 with a task Number20 of 4
                ' gives a task Cost2 of 250.
                If Math.Abs(nums - tsk.Cost5) > 0.00001 Then
                    tsk.Cost5 = nums
                    tsk.Cost2 = nums / tsk.Number20
                    ' The main assignment mirrors the task rate and total, so the task's cost
                    ' shows up on its main resource.
                    mainAssg.Cost2 = tsk.Cost2
                    mainAssg.Cost5 = tsk.Cost5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The "out" counterpart of ItemCostInRecalculate. It uses Flag15, Number13 for the rate table,
    ''' Cost3 as the rate and Cost8 as the total. Unlike the "in" side, it counts every assignment
    ''' that is not the main one, with no Flag14 filter on assignments.
    ''' </summary>
    Public Shared Sub ItemCostOUTRecalculate(tsk As Task)
        Try
            If CBool(tsk.Flag15) AndAlso tsk.Assignments.Count > 1 AndAlso Not tsk.Number20.Equals(0) Then

                Dim mainAssg As Assignment = Nothing
                Dim nums As Double = 0
                For Each asg As Assignment In tsk.Assignments
                    If CBool(asg.Flag20) Then
                        mainAssg = asg
                    Else
                        ' Same estimate as the "in" side, built from Cost3. The rate-table
                        ' switching and restoring below follow the same steps as
                        ' ItemCostInRecalculate.
                        Dim asgcost As Double = asg.Number20 * asg.Cost3
                        If Not asg.Number13.Equals(0) AndAlso asg.Number13 < 6 Then
                            If Not asg.Number20.Equals(0) Then
                                Dim rtable As Short = asg.CostRateTable + 1
                                If Not rtable = asg.Number13 Then
                                    asg.CostRateTable = asg.Number13 - 1
                                    If Not asg.Cost.Equals(asgcost) Then
                                        asgcost = asg.Cost
                                        asg.Cost3 = asgcost / asg.Number20
                                    End If
                                    nums += asgcost
                                    asg.CostRateTable = rtable - 1
                                Else
                                    If Not asg.Cost.Equals(asgcost) Then
                                        asgcost = asg.Cost
                                        asg.Cost3 = asgcost / asg.Number20
                                    End If
                                    nums += asgcost
                                End If
                            Else
                                nums += asgcost
                                If asg.Task.Cost3 = CDbl(asg.Cost3) Then asg.Cost3 = asg.Task.Cost3
                            End If
                        Else
                            nums += asgcost
                            If asg.Task.Cost3 = CDbl(asg.Cost3) Then asg.Cost3 = asg.Task.Cost3
                        End If
                        asg.Cost8 = asgcost
                    End If
                Next
                If Math.Abs(nums - tsk.Cost8) > 0.00001 Then
                    tsk.Cost8 = nums
                    tsk.Cost3 = nums / tsk.Number20
                    mainAssg.Cost3 = tsk.Cost3
                    mainAssg.Cost8 = tsk.Cost8
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    Public Shared Sub PAYCorrection_ForComplexSMR(intask As Task, CorrectValue As Double)

        ' The correction applies only when the task's outline parent itself carries Flag20.
        If intask Is Nothing OrElse intask.OutlineParent Is Nothing OrElse CBool(Not intask.OutlineParent.Flag20) Then Exit Sub ' до задач самого верхнего уровня это неприменимо
        ' The current value of the handler flag is saved so it can be restored afterwards. The
        ' assignment change handler stays off while Cost10 values are rewritten below.
        Dim AsgChEvent As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If AsgChEvent Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try

            Dim MainRes As Resource = Nothing
            ' The resource on the task's Flag20 assignment identifies which payment assignments
            ' belong to this task. If there is none, nothing is changed.
            For Each tskasg As Assignment In intask.Assignments
                If CBool(tskasg.Flag20) Then
                    MainRes = tskasg.Resource
                    Exit For
                End If
            Next
            If MainRes IsNot Nothing Then
                Dim ResPayCost As Double = 0
                Dim payCount As Integer = 0
                ''общая сумма аванса
                For Each pay As Task In intask.OutlineParent.OutlineChildren
                    ' A payment sibling counts only if CheckInStr accepts its Text29 against the
                    ' PAY list and its work is 0% complete. Started payments are never adjusted.
                    If pay IsNot Nothing AndAlso
                       DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж",
                                            pay.Text29) AndAlso
                          pay.PercentWorkComplete = 0 Then
                        For Each asg As Assignment In pay.Assignments
                            ' Only the first Flag20 assignment on the same resource per payment
                            ' task is counted. payCount therefore equals the number of payments
                            ' the second loop will adjust.
                            If CBool(asg.Flag20) _
                               AndAlso MainRes.UniqueID = asg.Resource.UniqueID Then
                                ResPayCost += CDbl(asg.Cost10)
                                payCount += 1
                                Exit For
                            End If
                        Next
                    End If
                Next
                ' A zero total would divide by zero in the proportional split, so the correction
                ' is skipped.
                If Not ResPayCost.Equals(0) Then
                    Dim cInd As Integer = 0
                    Dim AddedSum As Double = 0
                    For Each pay As Task In intask.OutlineParent.OutlineChildren
                        If pay IsNot Nothing AndAlso
                           DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж",
                                                pay.Text29) AndAlso
                          pay.PercentWorkComplete = 0 Then

                            For Each asg As Assignment In pay.Assignments
                                If CBool(asg.Flag20) _
                               AndAlso MainRes.UniqueID = asg.Resource.UniqueID Then
                                    cInd += 1
                                    Dim addvalue As Double = 0
                                    ' Each payment except the last gets a share proportional to
                                    ' its Cost10, rounded to whole units. The last one absorbs the
                                    ' remainder, so the added amounts sum exactly to CorrectValue.
                                    ' For example, 100 spread over three equal payments gives 33,
                                    ' 33 and 34.
                                    If cInd <> payCount Then
                                        addvalue = Math.Round(CorrectValue * CDbl(asg.Cost10) / ResPayCost, 0)
                                        AddedSum += addvalue
                                        asg.Cost10 += addvalue
                                    Else
                                        asg.Cost10 += Math.Round(CorrectValue - AddedSum, 2)
                                    End If

                                    DALREBEX_Main.SetdResCostAsgValuesEqualToTask(asg)
                                    ' The payment task's Cost10 is kept equal to its main
                                    ' assignment's adjusted value.
                                    pay.Cost10 = CDbl(asg.Cost10)
                                    Exit For
                                End If
                            Next

                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.PAYCorrectionEx)
        End Try

        ' Runs after the Try as well, because the Catch only shows a message and does not rethrow,
        ' so the handler flag is restored even after an error.
        If AsgChEvent Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub

    ''' <summary>
    ''' Text24 holds entries separated by "|", each of the form "UniqueID, coefficient". Each entry
    ''' names a procurement task whose rate, scaled by the coefficient, is charged to the matching
    ''' SMR assignment and summed into Number15.
    ''' </summary>
    Public Shared Sub TaskProcurementCost_Recalc(SMRTask As Task)

        Dim PRCInStr As String
        Dim SubStrs() As String
        Dim M As Long
        Dim coeff As Double
        Dim procdcost As Double = 0
        ' Two formats let the coefficient be written with either a comma or a dot as the decimal
        ' mark. The comma form is tried first.
        Dim dFrmt_us As New NumberFormatInfo With {
            .NumberDecimalSeparator = "."
        }
        Dim dFrmt_ru As New NumberFormatInfo With {
               .NumberDecimalSeparator = ","
           }
        Dim AsgChEvent As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow

        If AsgChEvent Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try
            Dim activeProject As Project = SMRTask.Parent
            PRCInStr = SMRTask.Text24
            If PRCInStr <> "" Then
                Dim Assmnts() As String = Split(PRCInStr, "|")
                For i = 0 To Assmnts.Length - 1
                    ' Splitting on comma plus space keeps a decimal comma intact. For example,
                    ' "42, 0,5" gives "42" and "0,5", which yields task 42 with coefficient 0.5.
                    SubStrs = Split(Assmnts(i), ", ")
                    ' Entries whose ID or coefficient does not parse are skipped without affecting
                    ' the rest.
                    If Long.TryParse(SubStrs(0), M) AndAlso
                        (Double.TryParse(SubStrs(1), NumberStyles.Number, dFrmt_ru, coeff) OrElse
                         Double.TryParse(SubStrs(1), NumberStyles.Number, dFrmt_us, coeff)) Then

                        ' A UniqueID that does not resolve, or a task that is not a procurement
                        ' task, adds nothing to the total.
                        Dim currentTask As Task = activeProject.Tasks.UniqueID(CInt(M))
                        Dim curTsk_Proc As Double = 0
                        If currentTask IsNot Nothing AndAlso
                            DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі",
                                                currentTask.Text29) Then

                            ' For example, a procurement rate Cost2 of 200 with coefficient 0.5
                            ' adds 100 to Number15.
                            curTsk_Proc = currentTask.Cost2 * coeff

                            For Each pAsg As Assignment In SMRTask.Assignments
                                If Not String.IsNullOrEmpty(pAsg.ResourceName) AndAlso
                                    pAsg.ResourceName = currentTask.Text25 Then
                                    ' The matching assignment is the one whose resource name
                                    ' equals the procurement task's Text25. Cost5 is always
                                    ' rewritten, Cost2 only when the rate differs.
                                    If pAsg.Cost2.Equals(currentTask.Cost2) Then
                                        pAsg.Cost5 = curTsk_Proc
                                        Exit For
                                    Else
                                        pAsg.Cost2 = currentTask.Cost2
                                        pAsg.Cost5 = curTsk_Proc
                                        Exit For
                                    End If
                                End If
                            Next
                            ' The amount is added even when no assignment's ResourceName matches
                            ' the procurement task's Text25.
                            procdcost += curTsk_Proc
                        End If
                    End If
                Next

                ' An exception anywhere in the loop skips this line, so Number15 keeps its
                ' previous value.
                SMRTask.Number15 = procdcost
            Else
                ' Clears the total when the task has no procurement links.
                SMRTask.Number15 = 0
            End If

        Catch ex As Exception
        End Try

        If AsgChEvent Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub

    ''' <summary>
    ''' Linear scan matching Assignment.Index. Returns Nothing if no assignment has that index or if
    ''' reading the assignments fails.
    ''' </summary>
    Public Shared Function GetAssignmentByIndex(tsk_ As Task, index As Long) As Assignment
        Try
            For Each asg As Assignment In tsk_.Assignments
                If asg.Index = index Then Return asg
            Next
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' True if the task, or any leaf below it, is an SMR work task. The search stops at the first
    ''' match.
    ''' </summary>
    Public Shared Function IsInside_SMR(task_ As Microsoft.Office.Interop.MSProject.Task) As Boolean
        Dim result As Boolean = False
        Try
            If CBool(task_.Summary) Then
                ' A summary with a non-empty Subproject is an inserted project; it is not
                ' descended into and counts as false.
                If String.IsNullOrEmpty(task_.Subproject) Then
                    For Each tsk As Task In task_.OutlineChildren
                        If tsk IsNot Nothing Then
                            If IsInside_SMR(tsk) Then
                                result = True
                                Return result
                            End If
                        End If
                    Next
                End If
            Else
                ' A leaf qualifies only if it has a parent project, is not external and has a
                ' Text29 that CheckInStr accepts against the CON list.
                If task_.Parent IsNot Nothing AndAlso CBool(Not task_.ExternalTask) AndAlso DALREBEX_Main.CheckInStr("CON,СМР,БМР", task_.Text29) Then result = True
            End If
        Catch ex As Exception
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Same traversal as IsInside_SMR, but it looks for a local leaf task whose Text29 is still
    ''' empty.
    ''' </summary>
    Public Shared Function IsInside_EMPTY(task_ As Microsoft.Office.Interop.MSProject.Task) As Boolean
        Dim result As Boolean = False
        Try
            If CBool(task_.Summary) Then
                If String.IsNullOrEmpty(task_.Subproject) Then
                    For Each tsk As Task In task_.OutlineChildren
                        If tsk IsNot Nothing Then
                            If IsInside_EMPTY(tsk) Then
                                result = True
                                Return result
                            End If
                        End If
                    Next
                End If
            Else
                If task_.Parent IsNot Nothing AndAlso CBool(Not task_.ExternalTask) AndAlso String.IsNullOrEmpty(task_.Text29) Then result = True
            End If
        Catch ex As Exception
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Walks the same tree as IsInside_EMPTY and turns every unclassified local leaf into an SMR
    ''' task.
    ''' </summary>
    Public Shared Sub ConvertEmptyToSMR(task_ As Task)
        Try
            If CBool(task_.Summary) Then
                If String.IsNullOrEmpty(task_.Subproject) Then
                    For Each tsk As Task In task_.OutlineChildren
                        If tsk IsNot Nothing Then ConvertEmptyToSMR(tsk)
                    Next
                End If
            Else
                If task_.Parent IsNot Nothing AndAlso
                    CBool(Not task_.ExternalTask) AndAlso
                    String.IsNullOrEmpty(task_.Text29) Then

                    ' The parent is marked as well, but only if it is still unclassified, so an
                    ' existing type on the parent is kept.
                    task_.Text29 = DALREBEX_Constants.Text29_SMR
                    If task_.OutlineParent IsNot Nothing AndAlso String.IsNullOrEmpty(task_.OutlineParent.Text29) Then
                        task_.OutlineParent.Text29 = DALREBEX_Constants.Text29_SMR
                    End If
                    ' A multiplier of zero would make ItemCostInRecalculate and
                    ' ItemCostOUTRecalculate skip the task, so it is set to 1.
                    If task_.Number20.Equals(0) Then task_.Number20 = 1
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
