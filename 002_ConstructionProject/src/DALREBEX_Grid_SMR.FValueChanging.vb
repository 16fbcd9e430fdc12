' Pushes a new quantity value for a Microsoft Project task, entered in the grid or passed in as a
' task, into its assignments, rates and per-unit costs, and does the same for a single nested
' assignment row. For a flagged summary task, the first flagged child's first flagged assignment
' receives the value, and the resulting ratio val then scales the other categorized children:
' subordinate work, payments and procurement. Both functions return True to cancel the edit. Both
' clear AsgBeforeChangeEventAllow while they write to the project and put back the earlier value
' afterwards, so event handlers do not react to each intermediate change.
Imports System.Globalization
Imports Microsoft.Office.Core
Imports WinFrame.WinGrid.Specialized
Partial Public Class DALREBEX_Grid_SMR
    Inherits Form


    ''' <summary>
    ''' Returns the cancel flag. It is True for a zero value, a value above 60,000,000, a
    ''' zero-duration flagged subtask, a cancelling AssgFV_Changing or any caught exception. Either
    ''' row or tsk identifies the task, and a supplied tsk also selects the duration-based rate path
    ''' further down.
    ''' </summary>
    Public Function FValue_changing(row As WinFrame.WinGrid.GridRow, FvalueNew As Double, Optional tsk As Microsoft.Office.Interop.MSProject.Task = Nothing) As Boolean
        ' Comparison binds tighter than Xor, so this reads (row Is Nothing) Xor (tsk IsNot
        ' Nothing). It returns False without changes when both are supplied or both are Nothing,
        ' and continues only when exactly one is given.
        If (row Is Nothing) Xor (tsk Is Nothing) = False Then Return False

        Dim TR As Double
        Dim cancel As Boolean = False
        Dim Fasg As Microsoft.Office.Interop.MSProject.Assignment = Nothing


        If Not FvalueNew = 0 Then
            If FvalueNew <= 60000000 Then
                ' The earlier flag value is kept so that events are switched back on at the end
                ' only if they were on before, including after an exception caught below.
                Dim AEallow As Boolean = AsgBeforeChangeEventAllow
                If AEallow = True Then AsgBeforeChangeEventAllow = False
                Try
                    'Micro-facepalm of MSProject. When i'm changin a single assignment, EACH P6-related value is recalculating, so i have to temporary disable T2P-related events
#Region "Init"
                    Dim Ftsk As Microsoft.Office.Interop.MSProject.Task
                    If tsk IsNot Nothing Then
                        Ftsk = tsk
                    Else
                        ' Without tsk, the task is found by the UniqueID held as text in the row's
                        ' TaskID cell.
                        Ftsk = pj.Tasks.UniqueID(row.Cells(TaskID.Index).Text)
                    End If
#End Region

                    If Ftsk.Summary Then

                        ' A summary task without Flag20 is left untouched, and cancel stays False.
                        If Ftsk.Flag20 Then
#Region "SMR subtask assignments processing"
                            Dim val As Double
                            For Each stsk As Microsoft.Office.Interop.MSProject.Task In Ftsk.OutlineChildren
                                If stsk.Flag20 Then
                                    For Each subasg As Microsoft.Office.Interop.MSProject.Assignment In stsk.Assignments
                                        If subasg.Flag20 Then
                                            If Not (stsk.Duration = 0) Then
                                                ' A zero Work would make val divide by zero, so it
                                                ' is set to 1 first. That written value also feeds
                                                ' the rate below.
                                                If subasg.Work.Equals(0.0) Then subasg.Work = 1
                                                ' val is the ratio of new to current quantity (Work
                                                ' is quantity × WorkScaler) and scales the sibling
                                                ' subtasks below. For example, 150 / 100 gives 1.5.
                                                val = FvalueNew * WorkScaler / subasg.Work

                                                ' Durations are in minutes, so this tests for more
                                                ' than one working day. The rate is volume per day:
                                                ' with 8 h/day, Work 960 (volume 16) and Duration
                                                ' 1440, TR = 480 * 960 / (60 * 1440) = 5.3333.
                                                If stsk.Duration / (pj.HoursPerDay * 60) > 1 Then
                                                    TR = Math.Round(pj.HoursPerDay * 60 * subasg.Work / (WorkScaler * stsk.Duration), 4)
                                                Else
                                                    ' For one working day or less, the rate equals the
                                                    ' whole new quantity.
                                                    TR = FvalueNew
                                                End If
                                                cancel = AssgFV_Changing(subasg, FvalueNew, TR)

                                                'Updating parent task FV in grid
                                                Ftsk.Number20 = subasg.Task.Number20
                                            Else
                                                ' A flagged subtask with zero duration cancels the
                                                ' whole edit and skips the sibling pass.
                                                cancel = True
                                            End If
                                            Exit For
                                        End If
                                    Next
                                    ' Only the first flagged child is examined, even when it has
                                    ' no flagged assignment, and within it only the first flagged
                                    ' assignment.
                                    Exit For
                                End If
                            Next


                            If cancel = False Then
                                ' The payment and procurement helpers are built once for the
                                ' summary task and disposed when the sibling pass ends. Children
                                ' are routed by the category codes in Text29, and children with no
                                ' matching code are skipped.
                                Using Pg = New DALREBEX_Grid_Payments(Ftsk), Pc = New DALREBEX_Grid_Procure(Ftsk)
                                    'Other subtasks processing
                                    For Each stsk As Microsoft.Office.Interop.MSProject.Task In Ftsk.OutlineChildren
                                        If stsk.Flag20 = False Then 'Excluding SMR
                                            If CheckInStr("CON,СМР,БМР", stsk.Text29) Then
#Region "SMR subordinate tasks"
                                                For Each subasg As Microsoft.Office.Interop.MSProject.Assignment In stsk.Assignments
                                                    If subasg.Flag20 Then
                                                        If subasg.Work.Equals(0.0) Then subasg.Work = 1

                                                        ' A zero duration gives TR 1 instead of dividing by
                                                        ' it. Either way the rate is stored in the child's
                                                        ' Number17.
                                                        If Not (stsk.Duration = 0) Then
                                                            If stsk.Duration / (pj.HoursPerDay * 60) > 1 Then
                                                                TR = Math.Round(pj.HoursPerDay * 60 * subasg.Work / (WorkScaler * stsk.Duration), 4)
                                                            Else
                                                                TR = FvalueNew
                                                            End If
                                                        Else : TR = 1 : End If
                                                        stsk.Number17 = TR

                                                        ' The subordinate quantity scales with the main one.
                                                        ' With quantity 40 (Work 40 × WorkScaler) and val 1.5
                                                        ' it becomes 60. cancel is overwritten on each call.
                                                        cancel = AssgFV_Changing(subasg, subasg.Work / WorkScaler * val, TR)
                                                        Exit For
                                                    End If
                                                Next
#End Region
                                            ElseIf CheckInStr("PAY,Платеж,Платіж", stsk.Text29) Then
#Region "Payment processing"
                                                ' Payment amounts scale by val, are rounded to three
                                                ' decimals and are passed as text. Cost9 is used
                                                ' when it is non-zero, otherwise Cost10, and nothing
                                                ' changes when both are zero. For example, Cost9
                                                ' 2000 with val 1.5 sends "3000".
                                                If stsk.Cost9.Equals(0.0) Then
                                                    If Not stsk.Cost10.Equals(0.0) Then Pg.ChangePaid(stsk, "cost10", Math.Round(stsk.Cost10 * val, 3).ToString)
                                                Else
                                                    Pg.ChangePaid(stsk, "cost9", Math.Round(stsk.Cost9 * val, 3).ToString)
                                                End If
#End Region
                                            ElseIf CheckInStr("PRC,Закупки,Закупівлі", stsk.Text29) Then
#Region "Procure processing"
                                                ' The procurement quantity scales the same way:
                                                ' Number20 40 with val 1.5 becomes 60.
                                                Pc.FVProcChanged(stsk, stsk.Number20 * val)
#End Region
                                            End If
                                        End If
                                    Next
                                End Using
                            End If
#End Region

                            ' A Double used as a condition is True when non-zero, which guards the
                            ' divisions. This also runs when the edit was cancelled. Example:
                            ' Cost5 3000 over Number20 150 gives Cost2 20.
                            If Ftsk.Number20 Then
                                Ftsk.Cost2 = Ftsk.Cost5 / Ftsk.Number20
                                Ftsk.Cost3 = Ftsk.Cost8 / Ftsk.Number20
                            End If
                        End If
                    Else
                        ' On a plain task the first flagged assignment is the one changed. A zero
                        ' Work is raised to 1 so the rate formula does not produce zero.
                        For Each assg As Microsoft.Office.Interop.MSProject.Assignment In Ftsk.Assignments
                            If assg.Flag20 Then
                                Fasg = assg
                                If Fasg.Work.Equals(0.0) Then Fasg.Work = 1
                                Exit For
                            End If
                        Next

                        If Not Fasg Is Nothing Then
                            'Duration/Performance calculations
#Region "Task: Duration"
                            If Not tsk Is Nothing Then
                                If Not (tsk.Duration = 0) Then
                                    ' The summary path tests for more than one day, but this one
                                    ' tests for anything other than exactly one day, so shorter
                                    ' tasks also get the computed rate. With 8 h/day, a duration
                                    ' of 480 minutes selects FvalueNew.
                                    If Not (tsk.Duration / (pj.HoursPerDay * 60) = 1) Then
                                        TR = Math.Round(pj.HoursPerDay * 60 * Fasg.Work / (WorkScaler * tsk.Duration), 4)
                                    Else
                                        TR = FvalueNew
                                    End If
                                    tsk.Number17 = TR
                                Else
                                    ' With zero duration, TR becomes 1 and Number17 is not
                                    ' written.
                                    TR = 1
                                End If
#End Region
                            Else
#Region "Task: Performance "
                                ' With only a row, the rate comes from the first space-separated
                                ' token of the Performance cell, parsed with the current culture.
                                ' An unparsable or zero value falls back to 1, and a one-day task
                                ' again uses the new quantity.
                                If Not (Double.TryParse(Split(row.Cells(Performance.Index).Text, " ").First, TR) AndAlso TR <> 0) Then
                                    TR = 1
                                Else
                                    If Ftsk.Duration / (pj.HoursPerDay * 60) = 1 Then TR = FvalueNew
                                End If
#End Region
                            End If

                            'Main FV changing function call
                            cancel = AssgFV_Changing(Fasg, FvalueNew, TR)
                            If cancel = False AndAlso Fasg.Task.OutlineParent IsNot Nothing Then
                                Dim ptsk As Microsoft.Office.Interop.MSProject.Task = Fasg.Task.OutlineParent
                                ' A flagged construction parent takes the new quantity and
                                ' recomputes its per-unit costs from it. FvalueNew is non-zero
                                ' here, so the divisions are defined.
                                If ptsk.Flag20 AndAlso CheckInStr("CON,СМР,БМР", ptsk.Text29) Then
                                    ptsk.Number20 = FvalueNew
                                    ptsk.Cost2 = ptsk.Cost5 / FvalueNew
                                    ptsk.Cost3 = ptsk.Cost8 / FvalueNew
                                End If

                                ' Payment sync runs for the whole project whenever a parent
                                ' exists, whatever the parent's category.
                                Call DALREBEX_Grid_Payments_LoadRefresh.CostIN_PaymentsOUT_Sync(pj)

                            End If

                        Else
                            'FvalueNew-Task deadlock
                            If Not Ftsk.Number20 = 0 Then Ftsk.Duration = Ftsk.Duration * FvalueNew / Ftsk.Number20
                            ' The rate is quantity per working day: with 8 h/day, 480 × 150 / 3600
                            ' = 20.
                            If Not (Ftsk.Duration.Equals(0)) Then Ftsk.Number17 = Math.Round(pj.HoursPerDay * 60 * FvalueNew / Ftsk.Duration, 4)
                            Ftsk.Number20 = FvalueNew
                        End If
                    End If
                Catch ex As Exception
                    ' Exceptions are shown to the user and turned into a cancel, so callers get
                    ' True instead of an error.
                    Call ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_FValueChange_ex & vbCrLf)
                    cancel = True
                End Try
                ' Because the Catch swallows exceptions, this restore runs after both success and
                ' failure.
                If AEallow Then AsgBeforeChangeEventAllow = True
            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.SMR_FValueChange, MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.SMR_DataError_title)
                cancel = True
            End If
        Else : cancel = True : End If
        Return cancel
    End Function
    ''' <summary>
    ''' Applies a new quantity to one assignment, identified by the nested row's TaskID_Nested and
    ''' AssgID_Nested cells, and returns True to cancel. The calculation mode and the event flag are
    ''' saved first and restored at the end whatever the outcome.
    ''' </summary>
    Private Function FValue_Nested_changing(row As WinFrame.WinGrid.GridRow, FvalueNew As Double) As Boolean
        Dim cancel As Boolean = False
        Dim assg As Microsoft.Office.Interop.MSProject.Assignment = Nothing
        Dim nstart, Nfinish As Date

        Dim ac As Microsoft.Office.Interop.MSProject.PjCalculation = pj.Application.Calculation
        Dim aEallow As Boolean = AsgBeforeChangeEventAllow
        If aEallow = True Then AsgBeforeChangeEventAllow = False


        Try
            Dim ntsk As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(row.GetCellValue(row.Grid.Columns("TaskID_Nested")))
            ' Start and finish are captured before any change so that the assignment can be pinned
            ' back to this span after its work changes.
            Nfinish = ntsk.Finish : nstart = ntsk.Start
            ' Automatic calculation makes Project recompute work and dates after each write, which
            ' the checks below read back. The caller's mode is restored at the end.
            pj.Application.Calculation = Microsoft.Office.Interop.MSProject.PjCalculation.pjAutomatic
            assg = GetAssignmentByIndex(ntsk, row.GetCellValue(row.Grid.Columns("AssgID_Nested")))

            If Not assg Is Nothing Then
                Dim tdf As Long
                Dim newdur As Double
                ' The task type is set to fixed work during the edit and is returned to this saved
                ' value afterwards, also when the new quantity is rejected.
                Dim nct As Integer = assg.Task.Type
                ' In the Project interop enumeration, resource type 0 is a work resource. All
                ' other types take the second branch, which uses the resource's material label and
                ' checks actual work at 4 decimals.
                If assg.Resource.Type = 0 Then
                    ' The new quantity may not fall below what is already done. For example, an
                    ' actual quantity of 40 accepts 40 or more and rejects 35.
                    If (Math.Round(assg.ActualWork - FvalueNew * WorkScaler, 3)) <= 0 Then
                        assg.Task.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork
                        ' A fully complete assignment takes the value as actual work; any other
                        ' assignment gets it as planned work.
                        If assg.PercentWorkComplete = 100 Then assg.ActualWork = Math.Round(FvalueNew * WorkScaler, 4) Else assg.Work = Math.Round(FvalueNew * WorkScaler, 4)
                        If pj.ScheduleFromStart Then assg.Finish = Nfinish Else assg.Start = nstart

                        ' When Project settles on work that differs from the request by 0.01 or
                        ' more on an unfinished assignment, the work is rounded and the user is
                        ' told the quantity actually set.
                        If Not Math.Round(assg.Work - (FvalueNew * WorkScaler), 2).Equals(0.0) AndAlso assg.PercentWorkComplete < 100 Then
                            assg.Work = Math.Round(assg.Work, 3)
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_FValueNestChng_Work, FvalueNew, vbCrLf, assg.ResourceName, Format(assg.Work / WorkScaler, "#,###,##0.00##")), MsgBoxStyle.Information, My.Resources.DALREBEXLoc_messages.SMR_FValueNestChng_title)
                        End If

                        assg.Number20 = Math.Round(assg.Work / WorkScaler, 4)
                        ' If the unit label cannot be written, CheckAndAddMeasure is called for it
                        ' and the write is retried once. A second failure goes to the outer Catch.
                        Try
                            assg.Text30 = WorkUnits
                        Catch
                            CheckAndAddMeasure(WorkUnits, pj)
                            assg.Text30 = WorkUnits
                        End Try
                        tdf = pj.Application.DateDifference(assg.Start, assg.Finish, assg.Resource.Calendar)
                        ' newdur is a per-day rate, not a duration. tdf is the span in minutes on
                        ' the resource calendar, so quantity 20 over 4800 minutes at 8 h/day gives
                        ' 480 × 20 / 4800 = 2. A zero span gives 0.
                        If Not tdf = 0 Then newdur = Math.Round((60 * pj.HoursPerDay * assg.Work) / (WorkScaler * tdf), 4) Else newdur = 0.0
                        assg.Number17 = newdur

                        Dim Perf As Double = 0.0
                        ' Perf is the assignment quantity per unit of task quantity. For example,
                        ' 20 over a task Number20 of 4 gives 5, stored as text with both unit
                        ' labels.
                        If Not assg.Task.Number20 = 0.0 Then Perf = Math.Round(assg.Work / (DALREBEX_Main.WorkScaler * assg.Task.Number20), 4)
                        assg.Text23 = String.Format("{0} {1}/{2}", Perf.ToString, DALREBEX_Main.WorkUnits, assg.Task.Text30)

                        Call DALREBEX_Main.ResProcureValueCorrect(assg, True)
                    Else
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_FValueNestChng_Work_ex, assg.ResourceName, Math.Round(assg.ActualWork / WorkScaler, 2), assg.Text30, FvalueNew, vbCrLf), MsgBoxStyle.Exclamation, assg.TaskName)
                        cancel = True
                    End If
                Else
                    If (Math.Round(assg.ActualWork - FvalueNew * WorkScaler, 4)) <= 0 Then
                        assg.Task.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork
                        If assg.PercentWorkComplete = 100 Then assg.ActualWork = Math.Round(FvalueNew * WorkScaler, 4) Else assg.Work = Math.Round(FvalueNew * WorkScaler, 4)
                        If pj.ScheduleFromStart Then assg.Finish = Nfinish Else assg.Start = nstart

                        ' Unlike the work branch, the mismatch message appears whatever the
                        ' completion, and work is rounded to 2 decimals.
                        If Not Math.Round(assg.Work - FvalueNew * WorkScaler, 2).Equals(0.0) Then
                            assg.Work = Math.Round(assg.Work, 2)
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_FValueNestChng_Mat, FvalueNew, vbCrLf, assg.ResourceName, assg.Resource.MaterialLabel, Format(assg.Work / WorkScaler, "#,###,##0.00##")), MsgBoxStyle.Information, My.Resources.DALREBEXLoc_messages.SMR_FValueNestChng_title)
                        End If

                        assg.Number20 = Math.Round(assg.Work / WorkScaler, 4)

                        assg.Text30 = assg.Resource.MaterialLabel
                        tdf = pj.Application.DateDifference(assg.Start, assg.Finish, assg.Resource.Calendar)
                        If Not tdf = 0 Then newdur = Math.Round((pj.HoursPerDay * 60 * assg.Work) / (WorkScaler * tdf), 4) Else newdur = 0.0
                        assg.Number17 = newdur

                        Dim Perf As Double = 0.0
                        If Not assg.Task.Number20 = 0.0 Then Perf = Math.Round(assg.Work / (WorkScaler * assg.Task.Number20), 4)
                        assg.Text23 = String.Format("{0} {1}/{2}", Perf.ToString, assg.Text30, assg.Task.Text30)

                        Call DALREBEX_Main.ResProcureValueCorrect(assg, True)
                    Else
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_FValueNestChng_Mat_ex, assg.ResourceName, Math.Round(assg.ActualWork / WorkScaler, 2), assg.Text30, FvalueNew, vbCrLf), MsgBoxStyle.Exclamation, assg.TaskName)
                        cancel = True
                    End If
                End If
                assg.Task.Type = nct

#Region "Timephased actualization"
                ' Performance sync runs even after a rejection, but cost recalculation runs only
                ' after an accepted change.
                Call AssgPerformanceSync(ntsk)
                If cancel = False Then
                    ItemCostInRecalculate(ntsk)
                    ' Between the cost-in and cost-out passes, the per-unit Cost3 is refreshed
                    ' only for started tasks or tasks with Flag19. It uses the quantity just
                    ' stored in Number20.
                    If assg.Task.PercentComplete > 0 OrElse assg.Task.Flag19 Then assg.Cost3 = Math.Round(assg.Cost8 / assg.Number20, 6)
                    ItemCostOUTRecalculate(ntsk)
                End If
#End Region
            Else
                ' When no assignment matches the row, the edit is cancelled.
                cancel = True
            End If

        Catch ex As Exception
            ' Any exception shows a message and cancels, and the restores below still run.
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_FValueNestChng_ex, MsgBoxStyle.Critical)
            cancel = True
        End Try

        If aEallow Then AsgBeforeChangeEventAllow = True
        pj.Application.Calculation = ac
        Return cancel
    End Function


End Class
