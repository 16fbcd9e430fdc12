' Recalculates cost and work baselines for an inclusive range of tasks in ALLcpTasks, inside a
' Microsoft Project model reached through the Interop library. For each task it runs helper fixes
' first, then walks every assignment. The assignment's work timescale is cut into day, week and
' month spans, which are handed to AssgCalc_Async or WeeksTS_Calc_Async. Baselines 4, 5, 7, 8, 9
' and 10 are then written from the figures held in the shared Ass_Prev, with flag fields on the
' task and the assignment choosing which ones. Costs of assignments with Flag20 set are summed
' onto the task, after which baseline 6 is cleared and rebuilt and enterprise fields are set.
' BS_NotUsed, indexed by baseline number, gates the baseline writes made here.
Imports System.Threading
Imports Microsoft.Office.Interop.MSProject

Partial Public NotInheritable Class DALREBEX_Main
    Private Partial Class TaskCalc
        ''' <summary>
        ''' t_first and t_last are zero-based, inclusive indexes into ALLcpTasks. The method does
        ''' not throw to its caller: a bad range or any failure is caught at the end and reported
        ''' only through ShowProgress, so callers cannot tell success from failure by exceptions.
        ''' </summary>
        Private Async Function DetailedTaskCalc(t_first As Integer, t_last As Integer) As System.Threading.Tasks.Task

            Try
                ' With 10 tasks in the list, ranges 0..9 and 4..4 pass, while 3..10, -1..2 and
                ' 5..4 throw here; the throw lands in the outer Catch, which only shows "ERROR".
                If ALLcpTasks Is Nothing OrElse t_first < 0 OrElse t_last > (ALLcpTasks.Count - 1) OrElse t_last < t_first Then
                    Throw New Exception("Task ranges are not correct or AllcpTask list is empty")
                End If

                ' One Ass_Prev instance is reused for every assignment of every task. Its fields
                ' are read after each ConstructionAssignmentUpdate call as that assignment's work
                ' and cost figures, so values must never be read before that call for the current
                ' assignment.
                Dim Ass_Prev As New AsgWC
                ' ProBar is created once per run and passed to every period calculation below.
                Dim ProBar As New BS

                ShowProgress(PPInterop.application.ActiveProject, $"Старт Пересчета задач {t_first} , {t_last}")

                For ttt = t_first To t_last
                    ' Tasks are read by position, so the list must not be reordered or shrunk
                    ' while the range is processed.
                    Dim ta As Task = ALLcpTasks(ttt)
                    ' Awaited before any task field is read, so the rest of the loop sees the
                    ' corrected outline codes.
                    Await FixTaskOutlineCodesBugs(ta)

                    ' A fully complete task gets Flag19 set; the flag is only ever set here, never
                    ' cleared.
                    If ta.PercentComplete = 100 AndAlso Not ta.Flag19 Then ta.Flag19 = True

                    ' Per-task accumulators, summed from assignments that have Flag20 set and
                    ' written to the task's Cost and Baseline fields after the assignment loop.
                    Dim Ass_Cost4 As Double = 0.0
                    Dim Ass_Cost5 As Double = 0.0
                    Dim Ass_Cost9 As Double = 0.0
                    Dim Ass_Cost10 As Double = 0.0
                    Dim Ass_Work7 As Double = 0.0
                    Dim Ass_Cost7 As Double = 0.0
                    Dim Ass_Cost8 As Double = 0.0

                    ' Task start and finish bound every timescale request below, both for the task
                    ' and for its assignments.
                    Dim ta_start As Date = CDate(ta.Start)
                    Dim ta_Finish As Date = CDate(ta.Finish)

                    ' Task-level timescaled data in daily periods (PDays, one unit per period).
                    ' These are class-level fields, so they stay visible to the helpers called
                    ' later in the loop.
                    Task_TimescaleWork = ta.TimeScaleData(ta_start, ta_Finish, PjTaskTimescaledData.pjTaskTimescaledWork,
                                                          PDays, 1)
                    Task_TimescaleActualWork = ta.TimeScaleData(ta_start, ta_Finish, PjTaskTimescaledData.pjTaskTimescaledActualWork,
                                                          PDays, 1)

                    ' Each baseline's task timescale is fetched only when BS_NotUsed does not mark
                    ' that baseline number unused; skipped fields keep whatever they last held.
                    If Not BS_NotUsed(5) Then
                        Task_TimeScale_BS5_PLAN_IN = ta.TimeScaleData(ta_start, ta_Finish,
                                                                   PjTaskTimescaledData _
                                                                       .pjTaskTimescaledBaseline5Cost, PDays, 1)
                    End If
                    If Not BS_NotUsed(4) Then
                        Task_TimeScale_BS4_FACT_IN = ta.TimeScaleData(ta_start, ta_Finish,
                                                                   PjTaskTimescaledData _
                                                                       .pjTaskTimescaledBaseline4Cost, PDays, 1)
                    End If
                    If Not BS_NotUsed(4) Then
                        Task_TimeScale_BS4_FACT_IN_Work = ta.TimeScaleData(ta_start, ta_Finish,
                                                                   PjTaskTimescaledData _
                                                                       .pjTaskTimescaledBaseline4Work, PDays, 1)
                    End If
                    If Not BS_NotUsed(8) Then
                        Task_TimeScale_BS8_PLAN = ta.TimeScaleData(ta_start, ta_Finish,
                                                                   PjTaskTimescaledData _
                                                                       .pjTaskTimescaledBaseline8Cost, PDays, 1)
                    End If
                    If Not BS_NotUsed(9) Then
                        Task_TimeScale_BS9_PAIDIN = ta.TimeScaleData(ta_start, ta_Finish,
                                                                   PjTaskTimescaledData _
                                                                       .pjTaskTimescaledBaseline9Cost, PDays, 1)
                    End If
                    If Not BS_NotUsed(10) Then
                        Task_TimeScale_BS10_PAIDOUT = ta.TimeScaleData(ta_start, ta_Finish,
                                                                   PjTaskTimescaledData _
                                                                       .pjTaskTimescaledBaseline10Cost, PDays, 1)
                    End If
                    If Not BS_NotUsed(7) Then
                        Task_TimeScale_BS7_FACT = ta.TimeScaleData(ta_start, ta_Finish,
                                                               PjTaskTimescaledData _
                                                                   .pjTaskTimescaledBaseline7Cost, PDays, 1)
                    End If
                    If Not BS_NotUsed(7) Then
                        Task_TimeScale_BS7_FACT_Work = ta.TimeScaleData(ta_start, ta_Finish,
                                                               PjTaskTimescaledData _
                                                                   .pjTaskTimescaledBaseline7Work, PDays, 1)
                    End If

                    ' VB array bounds are upper indexes, so each array below has tsCount + 1
                    ' slots, one more than the number of daily task periods.
                    Dim tsCount As Integer = Task_TimescaleWork.Count
                    Dim Ta_CostPAssg(tsCount) As Double
                    Dim Ta_CostFact(tsCount) As Double
                    Dim Ta_WorkPAssg(tsCount) As Double
                    Dim Ta_WorkFact(tsCount) As Double
                    Dim Ta_CostFact7(tsCount) As Double
                    Dim Ta_WorkFact7(tsCount) As Double

                    ' Ends up holding the resource name of the last assignment with Flag20 set. It
                    ' stays empty when there is none, which later skips the baseline 6 rebuild and
                    ' the OutlineCode8 update.
                    Dim Dep_OutlineCodeAss As String = String.Empty 'Строка для хранения значений общестройки назначения

                    Dim Ass As Assignments = ta.Assignments

                    ' Rate-table changes are handled before any assignment figures are taken, so
                    ' the work recalculated for new resources is what the loop below uses.
                    Await RateTableChangesCheckAndUpdate(ta) ' и перерасчет трудозатрат на новые ресурсы

                    Await AssgPerformanceSync(ta) 'Перед пересчетом стоимостных показателей назначений, проверка их параметров 

                    ' Replaced per assignment by the result of GetAsgTS_work; the initial empty
                    ' list is only a default.
                    Dim TimeScale_Assignment_Ta_modified As List(Of KeyValuePair(Of Date, Double)) = _
                            New List(Of KeyValuePair(Of Date, Double))

                    For Each myAssignment As Object In Ass
                        ' The assignment object is held with Monitor for the whole of its
                        ' processing, including the awaited calls, and released in Finally even
                        ' when a step throws.
                        Monitor.Enter(myAssignment)
                        Try
                            ' Baseline 6 on the assignment is cleared before anything is
                            ' recalculated; the task-level baseline 6 is rebuilt only after all
                            ' assignments are done.
                            ClearBS6_Assg(myAssignment)

                            ' The keys of this date/value list are the period start dates; the
                            ' loop below uses consecutive keys as period bounds.
                            TimeScale_Assignment_Ta_modified = GetAsgTS_work(myAssignment, ta_start, ta_Finish)

                            Dim isDeltaAssg As Boolean = CBool(myAssignment.Flag20)
                            If isDeltaAssg Then
                                Dep_OutlineCodeAss = CStr(myAssignment.ResourceName)
                            End If
                            ' Called with the Ass_Prev fields. From here on, the code treats those
                            ' fields as this assignment's work, actual work and cost 4, 5, 7, 8, 9
                            ' and 10 values.
                            ConstructionAssignmentUpdate(myAssignment, SubCntField, Is_pjEnterprise, Ass_Prev.Assg_Work_Value, Ass_Prev.Assg_ActualWork_Value, Ass_Prev.Assg_Cost4_Value, Ass_Prev.Assg_Cost5_Value, Ass_Prev.Assg_Cost7_Value, Ass_Prev.Assg_Cost8_Value, Ass_Prev.Assg_Cost9_Value, Ass_Prev.Assg_Cost10_Value)

                            ' Cost-type resources skip the period calculation and take the Else
                            ' branch below, where all their gated baseline costs are zeroed both
                            ' in time and in total.
                            If Not myAssignment.ResourceType = PjResourceTypes.pjResourceTypeCost Then 'Не анализируем непроизводственные затраты

                                Dim CostRate5 As Double = Ass_Prev.Assg_Cost5_Value / myAssignment.Work
                                Dim CostRate8 As Double = Ass_Prev.Assg_Cost8_Value / myAssignment.Work
                                Dim CostRate10 As Double = Ass_Prev.Assg_Cost10_Value / myAssignment.Work
                                Dim CostRate9 As Double = Ass_Prev.Assg_Cost9_Value / myAssignment.Work

                                ' Four flags choose the baseline rule below: assignment Flag20,
                                ' task Flag14, task Flag15 and assignment Flag14.
                                Dim isDeltaCMRAssg As Boolean = CBool(myAssignment.Flag20)
                                Dim isDeltaCMRTask As Boolean = CBool(ta.Flag14)
                                Dim isDeltaCMROwn As Boolean = CBool(ta.Flag15)
                                Dim DeltaCMRAssg As Boolean = CBool(myAssignment.Flag14)

                                ' Guards the actual-work divisions so an assignment with no actual
                                ' work does not divide by zero.
                                If myAssignment.ActualWork <> 0 Then
                                    Dim CostRate4F As Double = Ass_Prev.Assg_Cost4_Value / myAssignment.ActualWork
                                    Dim CostRate7F As Double = Ass_Prev.Assg_Cost7_Value / myAssignment.ActualWork
                                End If

                                ' Each period runs from its key to the next key. The last period
                                ' runs to the day after the task finish, so the finish day itself
                                ' is included.
                                For i7 As Integer = 0 To TimeScale_Assignment_Ta_modified.Count - 1
                                    Dim Tdate1 As Date = TimeScale_Assignment_Ta_modified(i7).Key
                                    Dim Tdate2 As Date
                                    Dim _Days As Short
                                    ' Example: keys Jan 1 and Jan 3 give a 2-day first period. If
                                    ' Jan 3 is the last key and the task finishes Jan 10, the last
                                    ' period is Jan 3 to Jan 11, which is 8 days.
                                    If i7 < TimeScale_Assignment_Ta_modified.Count - 1 Then
                                        Tdate2 = TimeScale_Assignment_Ta_modified(i7 + 1).Key
                                        _Days = (Tdate2 - Tdate1).Days
                                    Else
                                        Tdate2 = ta_Finish.Date.AddDays(1)
                                        _Days = (Tdate2 - Tdate1).Days
                                    End If

                                    ' The length of the month the period starts in decides between
                                    ' a week split and a month split.
                                    Dim _Days_Month As Short = DateTime.DaysInMonth(Tdate1.Year, Tdate1.Month)

                                    ' Spans under 7 days are calculated by days and spans shorter
                                    ' than their starting month by weeks. Note that the two
                                    ' helpers take ProBar and BS_NotUsed in opposite argument
                                    ' order.
                                    If _Days < 7 Then
                                        Await AssgCalc_Async(myAssignment, Tdate1, Tdate2, PjTimescaleUnit.pjTimescaleDays, isDeltaCMRAssg, isDeltaCMRTask, isDeltaCMROwn, DeltaCMRAssg, BS_NotUsed, ProBar)
                                    ElseIf _Days < _Days_Month Then
                                        Await WeeksTS_Calc_Async(myAssignment, Tdate1, Tdate2, isDeltaCMRAssg, isDeltaCMRTask, isDeltaCMROwn, DeltaCMRAssg, ProBar, BS_NotUsed) 'weeks
                                    Else

                                        ' Longer spans are split into three parts. Example: Jan 10
                                        ' to Apr 5 gives a weeks part from Jan 10 to Jan 31, a
                                        ' months part from Jan 31 to Mar 31, and a weeks part from
                                        ' Apr 1 to Apr 5.
                                        Dim TdateMonthEnd As Date = New Date(Tdate1.Year, Tdate1.Month, 1).AddMonths(1).AddDays(-1)
                                        ' The leading weeks part runs only when the period starts
                                        ' after day 1. For a start on Jan 1, (Jan 31 - Jan 1) is
                                        ' 30 days, which is not below 30, so the months part
                                        ' covers the span from the start.
                                        If (TdateMonthEnd - Tdate1).Days < (_Days_Month - 1) Then
                                            Await WeeksTS_Calc_Async(myAssignment, Tdate1, TdateMonthEnd, isDeltaCMRAssg, isDeltaCMRTask, isDeltaCMROwn, DeltaCMRAssg, ProBar, BS_NotUsed) 'weeks
                                        End If

                                        ' Tdate3 is the last day of the month before the one
                                        ' containing Tdate2, so the months part ends on a full
                                        ' month boundary.
                                        Dim Tdate3 As Date = New Date(Tdate2.Year, Tdate2.Month, 1).AddDays(-1)
                                        If (Tdate3 - TdateMonthEnd).Days >= 0 Then 'может быть меньше нуля если (_Days_Month - 1) составляет ровно неделю
                                            Await AssgCalc_Async(myAssignment, TdateMonthEnd, Tdate3, PjTimescaleUnit.pjTimescaleMonths, isDeltaCMRAssg, isDeltaCMRTask, isDeltaCMROwn, DeltaCMRAssg, BS_NotUsed, ProBar)
                                        End If

                                        ' The trailing weeks part starts on the first day of
                                        ' Tdate2's month. It runs only if Tdate2 lies past that
                                        ' day; for Tdate2 on Apr 1 the difference is 0 and the
                                        ' part is skipped.
                                        Dim Tdate4 As Date = Tdate3.AddDays(1)
                                        If (Tdate2 - Tdate4).Days > 0 Then
                                            Await WeeksTS_Calc_Async(myAssignment, Tdate4, Tdate2, isDeltaCMRAssg, isDeltaCMRTask, isDeltaCMROwn, DeltaCMRAssg, ProBar, BS_NotUsed)
                                        End If

                                    End If

                                Next 'DATES_ASSG_TS 

                                ' Baseline rules, in order: assignment Flag20, or task Flag14 and
                                ' Flag15 together, writes the computed costs. Otherwise task
                                ' Flag14 or assignment Flag14 keeps costs 4 and 5 and zeroes 7 to
                                ' 10; otherwise task Flag15 keeps 7 and 8 and zeroes 4, 5, 9 and
                                ' 10; otherwise all six baseline costs are zeroed.
                                If isDeltaCMRAssg OrElse (isDeltaCMRTask AndAlso isDeltaCMROwn) Then

                                    ' Only Flag20 assignments feed the task totals. Example: two
                                    ' such assignments with Cost5 of 100 and 250 make the task's
                                    ' Cost5 350; a task with none gets all six Cost fields set to
                                    ' 0.
                                    If isDeltaCMRAssg Then
                                        Ass_Cost4 += Ass_Prev.Assg_Cost4_Value
                                        Ass_Cost5 += Ass_Prev.Assg_Cost5_Value
                                        Ass_Cost7 += Ass_Prev.Assg_Cost7_Value
                                        Ass_Cost8 += Ass_Prev.Assg_Cost8_Value
                                        Ass_Cost9 += Ass_Prev.Assg_Cost9_Value
                                        Ass_Cost10 += Ass_Prev.Assg_Cost10_Value

                                        ' Every write here is skipped when the field already holds
                                        ' the value, so unchanged fields are not written back
                                        ' through COM.
                                        If Not BS_NotUsed(9) AndAlso Not myAssignment.Baseline9Cost.Equals(Ass_Prev.Assg_Cost9_Value) Then myAssignment.Baseline9Cost = Ass_Prev.Assg_Cost9_Value
                                        If Not BS_NotUsed(10) AndAlso Not myAssignment.Baseline10Cost.Equals(Ass_Prev.Assg_Cost10_Value) Then _
                                            myAssignment.Baseline10Cost = Ass_Prev.Assg_Cost10_Value

                                        ' The copy of Number15 and Number9 from task to assignment
                                        ' applies only to material assignments on tasks whose
                                        ' Text29 passes CheckInStr against this comma-separated
                                        ' list.
                                        If CheckInStr("CON,СМР,БМР", ta.Text29) Then

                                            If myAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then

                                                ' The task value must be numeric before it is
                                                ' copied, and it is copied only when it differs.
                                                If IsNumeric(ta.Number15) Then
                                                    If Not myAssignment.Number15.Equals(ta.Number15) Then
                                                        myAssignment.Number15 = ta.Number15
                                                    End If
                                                End If
                                                If IsNumeric(ta.Number9) Then
                                                    If Not myAssignment.Number9.Equals(ta.Number9) Then
                                                        myAssignment.Number9 = ta.Number9
                                                    End If
                                                End If
                                            End If
                                        End If

                                    Else
                                        ' In this case, baselines 9 and 10 are zeroed unless
                                        ' marked unused in BS_NotUsed, like every other baseline
                                        ' write here.
                                        Dim _boolean1 As Boolean = myAssignment.Baseline9Cost.Equals(0.00)
                                        If Not BS_NotUsed(9) AndAlso Not _boolean1 Then
                                            myAssignment.Baseline9Cost = 0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 
                                        End If
                                        Dim _boolean2 As Boolean = myAssignment.Baseline10Cost.Equals(0.00)
                                        If Not BS_NotUsed(10) AndAlso Not _boolean2 Then
                                            myAssignment.Baseline10Cost = 0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 
                                        End If
                                    End If

                                    ' Baselines 4, 5, 7 and 8 take the computed values here for
                                    ' both cases of the outer condition; only baselines 9 and 10
                                    ' depend on Flag20.
                                    If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Cost.Equals(Ass_Prev.Assg_Cost4_Value) Then
                                        myAssignment.Baseline4Cost = Ass_Prev.Assg_Cost4_Value
                                    End If

                                    If Not BS_NotUsed(5) AndAlso Not myAssignment.Baseline5Cost.Equals(Ass_Prev.Assg_Cost5_Value) Then
                                        myAssignment.Baseline5Cost = Ass_Prev.Assg_Cost5_Value ' - Это важно!
                                    End If

                                    If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Cost.Equals(Ass_Prev.Assg_Cost7_Value) Then
                                        myAssignment.Baseline7Cost = Ass_Prev.Assg_Cost7_Value
                                    End If

                                    If Not BS_NotUsed(8) AndAlso Not myAssignment.Baseline8Cost.Equals(Ass_Prev.Assg_Cost8_Value) Then myAssignment.Baseline8Cost = Ass_Prev.Assg_Cost8_Value

                                    ' Baseline 4 and 7 work take the actual work, multiplied by
                                    ' WorkScaler for material resources and left as is for others.
                                    ' The comparison is made against the unscaled value.
                                    If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Work.Equals(Ass_Prev.Assg_ActualWork_Value) Then
                                        If myAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                            myAssignment.Baseline4Work = WorkScaler * Ass_Prev.Assg_ActualWork_Value
                                        Else
                                            myAssignment.Baseline4Work = Ass_Prev.Assg_ActualWork_Value
                                        End If
                                    End If

                                    If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Work.Equals(Ass_Prev.Assg_ActualWork_Value) Then
                                        If myAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                            myAssignment.Baseline7Work = WorkScaler * Ass_Prev.Assg_ActualWork_Value
                                        Else
                                            myAssignment.Baseline7Work = Ass_Prev.Assg_ActualWork_Value
                                        End If
                                    End If

                                ElseIf isDeltaCMRTask OrElse DeltaCMRAssg Then
                                    ' Task Flag14 or assignment Flag14, without the outer case:
                                    ' this keeps the baseline 4 and 5 costs and zeroes baselines
                                    ' 7, 8, 9 and 10.
                                    If Not BS_NotUsed(9) AndAlso Not myAssignment.Baseline9Cost.Equals(0.00) Then myAssignment.Baseline9Cost = 0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 
                                    If Not BS_NotUsed(10) AndAlso Not myAssignment.Baseline10Cost.Equals(0.00) Then myAssignment.Baseline10Cost = 0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО.
                                    If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Cost.Equals(Ass_Prev.Assg_Cost4_Value) Then myAssignment.Baseline4Cost = Ass_Prev.Assg_Cost4_Value
                                    If Not BS_NotUsed(5) AndAlso Not myAssignment.Baseline5Cost.Equals(Ass_Prev.Assg_Cost5_Value) Then myAssignment.Baseline5Cost = Ass_Prev.Assg_Cost5_Value
                                    If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Cost.Equals(0.00) Then myAssignment.Baseline7Cost = 0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 
                                    If Not BS_NotUsed(8) AndAlso Not myAssignment.Baseline8Cost.Equals(0.00) Then myAssignment.Baseline8Cost = 0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 

                                    ' The same work rule as in the first branch: actual work,
                                    ' scaled by WorkScaler for materials.
                                    If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Work.Equals(Ass_Prev.Assg_ActualWork_Value) Then
                                        If myAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                            myAssignment.Baseline4Work = WorkScaler * Ass_Prev.Assg_ActualWork_Value
                                        Else
                                            myAssignment.Baseline4Work = Ass_Prev.Assg_ActualWork_Value
                                        End If
                                    End If

                                    If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Work.Equals(Ass_Prev.Assg_ActualWork_Value) Then
                                        If myAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                            myAssignment.Baseline7Work = WorkScaler * Ass_Prev.Assg_ActualWork_Value
                                        Else
                                            myAssignment.Baseline7Work = Ass_Prev.Assg_ActualWork_Value
                                        End If
                                    End If

                                ElseIf isDeltaCMROwn Then
                                    ' Task Flag15 alone: this keeps the baseline 7 and 8 costs and
                                    ' zeroes baselines 4, 5, 9 and 10.
                                    If Not BS_NotUsed(9) AndAlso Not myAssignment.Baseline9Cost.Equals(0.00) Then myAssignment.Baseline9Cost = 0
                                    If Not BS_NotUsed(10) AndAlso Not myAssignment.Baseline10Cost.Equals(0.00) Then myAssignment.Baseline10Cost = 0
                                    If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Cost.Equals(0.00) Then myAssignment.Baseline4Cost = 0
                                    If Not BS_NotUsed(5) AndAlso Not myAssignment.Baseline5Cost.Equals(0.00) Then myAssignment.Baseline5Cost = 0
                                    If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Cost.Equals(Ass_Prev.Assg_Cost7_Value) Then myAssignment.Baseline7Cost = Ass_Prev.Assg_Cost7_Value
                                    If Not BS_NotUsed(8) AndAlso Not myAssignment.Baseline8Cost.Equals(Ass_Prev.Assg_Cost8_Value) Then myAssignment.Baseline8Cost = Ass_Prev.Assg_Cost8_Value

                                    ' The same work rule as in the first branch: actual work,
                                    ' scaled by WorkScaler for materials.
                                    If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Work.Equals(Ass_Prev.Assg_ActualWork_Value) Then
                                        If myAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                            myAssignment.Baseline4Work = WorkScaler * Ass_Prev.Assg_ActualWork_Value
                                        Else
                                            myAssignment.Baseline4Work = Ass_Prev.Assg_ActualWork_Value
                                        End If
                                    End If

                                    If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Work.Equals(Ass_Prev.Assg_ActualWork_Value) Then
                                        If myAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                            myAssignment.Baseline7Work = WorkScaler * Ass_Prev.Assg_ActualWork_Value
                                        Else
                                            myAssignment.Baseline7Work = Ass_Prev.Assg_ActualWork_Value
                                        End If
                                    End If

                                Else
                                    ' No flag set: every gated baseline cost is zeroed, while the
                                    ' baseline 4 and 7 work values are left unchanged.
                                    If Not BS_NotUsed(9) AndAlso Not myAssignment.Baseline9Cost.Equals(0.00) Then myAssignment.Baseline9Cost = 0
                                    If Not BS_NotUsed(10) AndAlso Not myAssignment.Baseline10Cost.Equals(0.00) Then myAssignment.Baseline10Cost = 0
                                    If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Cost.Equals(0.00) Then myAssignment.Baseline4Cost = 0
                                    If Not BS_NotUsed(5) AndAlso Not myAssignment.Baseline5Cost.Equals(0.00) Then myAssignment.Baseline5Cost = 0
                                    If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Cost.Equals(0.00) Then myAssignment.Baseline7Cost = 0
                                    If Not BS_NotUsed(8) AndAlso Not myAssignment.Baseline8Cost.Equals(0.00) Then myAssignment.Baseline8Cost = 0
                                End If

                            Else

                                ' For cost resources, daily timescaled baseline costs are read
                                ' over the task span. The reads are not gated; the writes in the
                                ' loop below are.
                                Assg_TimeScale_BS4_FACT_IN = myAssignment.TimeScaleData(ta_start, ta_Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, PDays)
                                Assg_TimeScale_BS5_PLAN_IN = myAssignment.TimeScaleData(ta_start, ta_Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, PDays)
                                Assg_TimeScale_BS8_PLAN = myAssignment.TimeScaleData(ta_start, ta_Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, PDays)
                                Assg_TimeScale_BS9_PAIDIN = myAssignment.TimeScaleData(ta_start, ta_Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Cost, PDays)
                                Assg_TimeScale_BS10_PAIDOUT = myAssignment.TimeScaleData(ta_start, ta_Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Cost, PDays)
                                Assg_TimeScale_BS7_FACT = myAssignment.TimeScaleData(ta_start, ta_Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, PDays)

                                ' TimeScaleValues items are 1-based. All six collections share the
                                ' same span and unit, so the count of the baseline 5 collection
                                ' bounds them all.
                                For tsns As Integer = 1 To Assg_TimeScale_BS5_PLAN_IN.Count

                                    ' IsNumeric skips blank periods, and only non-zero periods are
                                    ' cleared, so each period ends at 0 for every baseline in use.
                                    If Not BS_NotUsed(4) AndAlso IsNumeric(Assg_TimeScale_BS4_FACT_IN.Item(tsns).Value) AndAlso Not Assg_TimeScale_BS4_FACT_IN.Item(tsns).Value.Equals(0.0) Then Assg_TimeScale_BS4_FACT_IN.Item(tsns).Value = 0.0
                                    If Not BS_NotUsed(5) AndAlso IsNumeric(Assg_TimeScale_BS5_PLAN_IN.Item(tsns).Value) AndAlso Not Assg_TimeScale_BS5_PLAN_IN.Item(tsns).Value.Equals(0.0) Then Assg_TimeScale_BS5_PLAN_IN.Item(tsns).Value = 0.0

                                    If Not BS_NotUsed(8) AndAlso IsNumeric(Assg_TimeScale_BS8_PLAN.Item(tsns).Value) AndAlso Not Assg_TimeScale_BS8_PLAN.Item(tsns).Value.Equals(0.0) Then Assg_TimeScale_BS8_PLAN.Item(tsns).Value = 0.0
                                    If Not BS_NotUsed(9) AndAlso IsNumeric(Assg_TimeScale_BS9_PAIDIN.Item(tsns).Value) AndAlso Not Assg_TimeScale_BS9_PAIDIN.Item(tsns).Value.Equals(0.0) Then Assg_TimeScale_BS9_PAIDIN.Item(tsns).Value = 0.0
                                    If Not BS_NotUsed(10) AndAlso IsNumeric(Assg_TimeScale_BS10_PAIDOUT.Item(tsns).Value) AndAlso Not Assg_TimeScale_BS10_PAIDOUT.Item(tsns).Value.Equals(0.0) Then Assg_TimeScale_BS10_PAIDOUT.Item(tsns).Value = 0.0

                                    If Not BS_NotUsed(7) AndAlso IsNumeric(Assg_TimeScale_BS7_FACT.Item(tsns).Value) AndAlso Not Assg_TimeScale_BS7_FACT.Item(tsns).Value.Equals(0.0) Then Assg_TimeScale_BS7_FACT.Item(tsns).Value = 0.0
                                Next

                                ' After the periods, the baseline cost totals are zeroed as well,
                                ' under the same BS_NotUsed gates.
                                If Not BS_NotUsed(9) AndAlso Not myAssignment.Baseline9Cost.Equals(0.00) Then myAssignment.Baseline9Cost = 0.0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 
                                If Not BS_NotUsed(10) AndAlso Not myAssignment.Baseline10Cost.Equals(0.00) Then myAssignment.Baseline10Cost = 0.0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 
                                If Not BS_NotUsed(4) AndAlso Not myAssignment.Baseline4Cost.Equals(0.00) Then myAssignment.Baseline4Cost = 0.0
                                If Not BS_NotUsed(5) AndAlso Not myAssignment.Baseline5Cost.Equals(0.00) Then myAssignment.Baseline5Cost = 0.0
                                If Not BS_NotUsed(7) AndAlso Not myAssignment.Baseline7Cost.Equals(0.00) Then myAssignment.Baseline7Cost = 0.0 'Перерасчет стоимости, т.к. эл-ты проекта - смета в составе строек в Executive summary формы 1 проектировщиков. Сметы в ПТО. 
                                If Not BS_NotUsed(8) AndAlso Not myAssignment.Baseline8Cost.Equals(0.00) Then myAssignment.Baseline8Cost = 0.0

                            End If
                        Finally
                            Monitor.Exit(myAssignment)
                        End Try

                    Next 'ass 

                    ' The task Cost fields are always overwritten with the Flag20 sums, with no
                    ' BS_NotUsed check; only the Baseline copies below are gated.
                    If Not ta.Cost10.Equals(Ass_Cost10) Then ta.Cost10 = Ass_Cost10
                    If Not ta.Cost9.Equals(Ass_Cost9) Then ta.Cost9 = Ass_Cost9
                    If Not ta.Cost8.Equals(Ass_Cost8) Then ta.Cost8 = Ass_Cost8
                    If Not ta.Cost7.Equals(Ass_Cost7) Then ta.Cost7 = Ass_Cost7
                    If Not ta.Cost5.Equals(Ass_Cost5) Then ta.Cost5 = Ass_Cost5
                    If Not ta.Cost4.Equals(Ass_Cost4) Then ta.Cost4 = Ass_Cost4

                    If Not BS_NotUsed(10) AndAlso Not ta.Baseline10Cost.Equals(Ass_Cost10) Then ta.Baseline10Cost = Ass_Cost10
                    If Not BS_NotUsed(9) AndAlso Not ta.Baseline9Cost.Equals(Ass_Cost9) Then ta.Baseline9Cost = Ass_Cost9
                    If Not BS_NotUsed(8) AndAlso Not ta.Baseline8Cost.Equals(Ass_Cost8) Then ta.Baseline8Cost = Ass_Cost8
                    If Not BS_NotUsed(7) AndAlso Not ta.Baseline7Cost.Equals(Ass_Cost7) Then ta.Baseline7Cost = Ass_Cost7
                    If Not BS_NotUsed(5) AndAlso Not ta.Baseline5Cost.Equals(Ass_Cost5) Then ta.Baseline5Cost = Ass_Cost5
                    If Not BS_NotUsed(4) AndAlso Not ta.Baseline4Cost.Equals(Ass_Cost4) Then ta.Baseline4Cost = Ass_Cost4

                    ' Task baseline 4 and 7 work come from the task's own actual work, not from
                    ' the assignment sums, and are not scaled for materials.
                    If Not BS_NotUsed(4) AndAlso Not ta.Baseline4Work.Equals(ta.ActualWork) Then ta.Baseline4Work = ta.ActualWork 'Перерасчет трудозатрат по приоритету 4
                    If Not BS_NotUsed(7) AndAlso Not ta.Baseline7Work.Equals(ta.ActualWork) Then ta.Baseline7Work = ta.ActualWork

                    ' Task-level baseline 6 is cleared only after all assignment baselines are
                    ' written, and before it is rebuilt below.
                    Await ClearBS6_Task(ta)

                    ' Failures while rebuilding baseline 6 or setting OutlineCode8 are swallowed,
                    ' so the remaining tasks in the range are still processed.
                    Try
                        If Not String.IsNullOrEmpty(Dep_OutlineCodeAss) Then
                            If Not BS_NotUsed(6) Then
                                CreateActedTaskTimesphased_BS6data(ta)
                            End If
                            ' The task's OutlineCode8 is set to the resource name of the last
                            ' Flag20 assignment, and only when it differs.
                            If Not ta.OutlineCode8.Equals(Dep_OutlineCodeAss) Then ta.OutlineCode8 = Dep_OutlineCodeAss
                        End If
                    Catch ex As Exception

                    End Try

                    ' For enterprise projects the task's enterprise fields are set last, after all
                    ' costs and baselines are written.
                    If Is_pjEnterprise Then DALREBEX_PjServer.SetTaskEntFields(ta)

                Next
                ' Reached only if every task in the range was processed without an uncaught
                ' exception.
                ShowProgress(PPInterop.application.ActiveProject, $"Финиш Пересчета задач {t_first} , {t_last}")
            Catch ex As Exception
                ' Any exception, including the range check above, stops the remaining tasks and is
                ' reported only as this message.
                ShowProgress(PPInterop.application.ActiveProject, "ERROR")
            End Try

        End Function

    End Class


End Class
