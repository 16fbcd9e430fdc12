' Recomputes, period by period, the timescaled baseline cost values of one Project assignment from
' its timescaled work and actual work, and writes them back through the Project interop objects.
' AssgCalc_Async first fetches the assignment's work and actual work series, plus one series for
' each baseline slot whose BS_NotUsed entry is False, and then walks the periods in order. A
' period's planned costs are its work times a rate held on rfBS, and its actual costs are its
' actual work times another rfBS rate. The four flags decide which baseline slots get those
' figures and which are set to zero. Running work totals kept on rfBS let the final period absorb
' any gap left against the assignment's own totals. When AssgF20 is set, each period's results are
' also copied into the task's matching timescaled baselines.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Partial Public NotInheritable Class DALREBEX_Main


#Region "Validations"

#End Region

#Region "Tasks"

    Partial Private Class TaskCalc
        ''' <summary>
        ''' All work runs before the method's only Await, so every COM read and write happens
        ''' synchronously on the calling thread, and any exception is stored on the returned task.
        ''' BS_NotUsed is indexed at 4, 5, 7, 8, 9 and 10, so its upper bound must be at least 10; a
        ''' True entry skips both fetching and writing that slot. rfBS is both input and output: its
        ''' rates are only read here, while its running sums and per-period values are updated and
        ''' keep the last period's figures.
        ''' </summary>
        Private Async Function AssgCalc_Async(Assg_ As MSProject.Assignment, start As DateTime, finish As DateTime, PDays As PjTimescaleUnit, AssgF20 As Boolean, TskF14 As Boolean, TskF15 As Boolean, AssgF14 As Boolean, BS_NotUsed() As Boolean, rfBS As BS) As System.Threading.Tasks.Task

            ' These are the assignment-level series. Each stays Nothing when its slot is flagged
            ' as unused, so every later access is guarded by the same BS_NotUsed check.
            Dim Arr_Work As MSProject.TimeScaleValues = Nothing
            Dim ActualArr_Work As MSProject.TimeScaleValues = Nothing
            Dim Arr_baseline5Cost4Assg As MSProject.TimeScaleValues = Nothing
            Dim Arr_baseline4Cost4Assg As MSProject.TimeScaleValues = Nothing

            ' Baseline7 cost and work are fetched under slot 7, and Baseline4 work under slot 4.
            ' The loop never gives the work series a computed value; it only clears them to zero.
            Dim Arr_Baseline7Cost As MSProject.TimeScaleValues = Nothing
            Dim Arr_Baseline7Work As MSProject.TimeScaleValues = Nothing
            Dim Arr_baseline4Work2 As MSProject.TimeScaleValues = Nothing

            ' All three of these cost series are products of period work, not actual work, with
            ' the matching rfBS rates.
            Dim Arr_Baseline8Cost4Assg As MSProject.TimeScaleValues = Nothing
            Dim Arr_Baseline9Cost4Assg As MSProject.TimeScaleValues = Nothing
            Dim Arr_baseline10Cost4Assg As MSProject.TimeScaleValues = Nothing

            ' Any exception, such as a COM error on one period, ends the loop. Periods already
            ' written keep their new values, and the exception is passed on to the caller.
            Try
                ' Every series uses the same start, finish and unit, so all of them have one
                ' period count and index i points at the same period in each. Changing the range
                ' or unit for one fetch alone would misalign the loop.
                Arr_Work = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, timescaleunit:=PDays)
                ' Actual work per period drives the Baseline4 and Baseline7 cost figures, kept
                ' apart from planned work.
                ActualArr_Work = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, timescaleunit:=PDays)
                '---Fact
                If Not BS_NotUsed(4) Then
                    Arr_baseline4Cost4Assg = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, timescaleunit:=PDays)
                End If

                ' This is fetched under the same slot-4 check as Baseline4 cost. The loop clears
                ' it only in periods that have no numeric actual work.
                If Not BS_NotUsed(4) Then
                    Arr_baseline4Work2 = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Work, timescaleunit:=PDays)
                End If

                '---Plan
                If Not BS_NotUsed(5) Then
                    ' In the loop, Baseline5 receives the product of period work and
                    ' BS5_PLAN_IN_Rate.
                    Arr_baseline5Cost4Assg = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, timescaleunit:=PDays)
                End If

                '---Plan All
                If Not BS_NotUsed(8) Then
                    Arr_Baseline8Cost4Assg = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, timescaleunit:=PDays)
                End If

                '---Fact All
                If Not BS_NotUsed(9) Then
                    Arr_Baseline9Cost4Assg = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Cost, timescaleunit:=PDays)
                End If

                '---Paid All
                If Not BS_NotUsed(10) Then
                    Arr_baseline10Cost4Assg = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Cost, timescaleunit:=PDays)
                End If

                '---full cost
                If Not BS_NotUsed(7) Then
                    Arr_Baseline7Cost = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, timescaleunit:=PDays)
                End If
                ' Baseline7 work is cleared only together with Baseline4 work, so it is touched
                ' only when slots 4 and 7 are both in use.
                If Not BS_NotUsed(7) Then
                    Arr_Baseline7Work = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Work, timescaleunit:=PDays)
                End If

                '**task
                Dim Arr_baseline5Cost As MSProject.TimeScaleValues = Nothing
                ' These task-level series are filled only when AssgF20 is True and otherwise stay
                ' Nothing. The write-back after the branch chain is guarded by the same flag.
                Dim Arr_baseline4Cost As MSProject.TimeScaleValues = Nothing
                Dim Arr_baseline4Work As MSProject.TimeScaleValues = Nothing

                Dim Arr_Baseline8Cost As MSProject.TimeScaleValues = Nothing
                Dim Arr_Baseline9Cost As MSProject.TimeScaleValues = Nothing
                Dim Arr_baseline10Cost As MSProject.TimeScaleValues = Nothing

                Dim Arr_Baseline7Cost2 As MSProject.TimeScaleValues = Nothing
                Dim Arr_Baseline7Work2 As MSProject.TimeScaleValues = Nothing

                ' This is the period count of the work series, and it is also the length of every
                ' other series fetched with the same arguments.
                Dim timescaledCount As Integer = Arr_Work.Count

                If AssgF20 Then
                    ' Assg_.Task is the task that owns this assignment. Its series are later given
                    ' this assignment's figures period by period.
                    Dim Task_ As MSProject.Task = Assg_.Task
                    If Not BS_NotUsed(5) Then
                        ' Task cost series are fetched under the same slot checks as their
                        ' assignment counterparts, so each later task write is guarded by the same
                        ' index.
                        Arr_baseline5Cost = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, timescaleunit:=PDays)
                    End If

                    '---Fact
                    If Not BS_NotUsed(4) Then
                        Arr_baseline4Cost = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, timescaleunit:=PDays)
                    End If

                    '---Fact
                    If Not BS_NotUsed(4) Then
                        Arr_baseline4Work = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline4Work, timescaleunit:=PDays)
                    End If

                    '---Plan All
                    If Not BS_NotUsed(8) Then
                        Arr_Baseline8Cost = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, timescaleunit:=PDays)
                    End If

                    '---Fact All
                    If Not BS_NotUsed(9) Then
                        Arr_Baseline9Cost = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline9Cost, timescaleunit:=PDays)
                    End If

                    '---Paid All
                    If Not BS_NotUsed(10) Then
                        Arr_baseline10Cost = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline10Cost, timescaleunit:=PDays)
                    End If

                    ' Unlike the other task series, this Baseline7 pair is fetched whatever slot 7
                    ' says, so the task's Baseline7 work exists when the end of the loop clears it
                    ' under the slot-4 check alone.
                    Arr_Baseline7Cost2 = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, timescaleunit:=PDays)
                    Arr_Baseline7Work2 = Task_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline7Work, timescaleunit:=PDays)

                    Dim R_Work_PLAN_IN_Rate((timescaledCount)) As Double
                    Dim R_Work_PLAN_Rate((timescaledCount)) As Double
                    Dim R_ActualWork_FACT_IN_Rate((timescaledCount)) As Double
                    Dim R_Work_PAID_Rate((timescaledCount)) As Double
                    Dim R_ActualWork_FACT_Rate((timescaledCount)) As Double
                    Dim R_Work_PAID2_Rate((timescaledCount)) As Double
                End If

                ' The index starts at 1 because TimeScaleValues is a one-based collection. Periods
                ' must be processed in order, because the running sums on rfBS and the
                ' final-period corrections depend on it.
                For i As Integer = 1 To Arr_Work.Count

                    Dim hard_Work = Arr_Work(i).Value
                    ' The period value is kept as Object. A non-numeric value skips the whole
                    ' iteration, so no sum, assignment slot or task value is touched for that
                    ' period.
                    If IsNumeric(hard_Work) Then ' Если значение поля ТФ не 0 и не "пустое" И гибко, то....

                        ' A period with zero work goes to the Else branch below. That branch
                        ' zeroes all six per-period values and the in-use cost slots, and adds
                        ' nothing to either running sum.
                        If Not hard_Work = 0 Then
                            'Work
                            rfBS._SumWork += hard_Work
                            ' _SumWork already includes this period. On the period whose end date
                            ' is the day after the assignment's finish, any gap to Assg_.Work is
                            ' added to this period's work only. Example: Work 1000 spread as three
                            ' periods of 333.33 sums to 999.99, so the last period is costed at
                            ' 333.34, while _SumWork stays 999.99. The running sum only matches
                            ' the assignment total when it starts at zero for this range, because
                            ' the method never resets it.
                            If CDate(Arr_Work(i).EndDate).Date = CDate(Assg_.Finish).AddDays(1).Date Then
                                If Not Assg_.Work.Equals(rfBS._SumWork) Then
                                    hard_Work += Assg_.Work - rfBS._SumWork
                                End If
                            End If

                            ' AndAlso binds tighter than OrElse, so this condition means AssgF20
                            ' Or (TskF14 And TskF15). This is the only branch that computes all
                            ' four work-based values; each later branch fills only part of them
                            ' and zeroes the other slots.
                            If AssgF20 OrElse TskF14 AndAlso TskF15 Then '...то актуальные назначения
                                'Baseline5Cost
                                rfBS.BS5_PLAN_IN_Value = rfBS.BS5_PLAN_IN_Rate * hard_Work
                                'Baseline8Cost
                                rfBS.BS8_PLAN_Value = rfBS.BS8_PLAN_IN_Rate * hard_Work
                                'Baseline10Cost
                                rfBS.BS10_PAID_Value = rfBS.BS10_PAID_Rate * hard_Work
                                'Baseline9Cost
                                rfBS.BS9_ACT_Value = rfBS.BS9_ACT_Rate * hard_Work


                                'Baseline5Cost
                                If Not BS_NotUsed(5) Then
                                    ' Each write comes after an Equals check, so a period that
                                    ' already holds the computed value gets no COM set. Example: a
                                    ' rate of 2.5 and period work of 480 give 1200 for Baseline5.
                                    If Not Arr_baseline5Cost4Assg(i).Value.Equals(rfBS.BS5_PLAN_IN_Value) Then
                                        Arr_baseline5Cost4Assg(i).Value = rfBS.BS5_PLAN_IN_Value
                                    End If
                                End If
                                'Baseline8Cost
                                If Not BS_NotUsed(8) Then
                                    If Not Arr_Baseline8Cost4Assg(i).Value.Equals(rfBS.BS8_PLAN_Value) Then
                                        Arr_Baseline8Cost4Assg(i).Value = rfBS.BS8_PLAN_Value
                                    End If
                                End If

                                'Baseline9Cost
                                If AssgF20 Then
                                    ' Baseline9 and Baseline10 get their products only when
                                    ' AssgF20 is set. When TskF14 and TskF15 alone reach this
                                    ' branch, the values are still computed on rfBS, but the
                                    ' assignment slots are set to zero.
                                    If Not BS_NotUsed(9) Then
                                        If Not Arr_Baseline9Cost4Assg(i).Value.Equals(rfBS.BS9_ACT_Value) Then
                                            Arr_Baseline9Cost4Assg(i).Value = rfBS.BS9_ACT_Value
                                        End If
                                    End If
                                    'Baseline10Cost
                                    If Not BS_NotUsed(10) Then
                                        If Not Arr_baseline10Cost4Assg(i).Value.Equals(rfBS.BS10_PAID_Value) Then
                                            Arr_baseline10Cost4Assg(i).Value = rfBS.BS10_PAID_Value
                                        End If
                                    End If
                                Else
                                    If Not BS_NotUsed(9) Then
                                        If Not Arr_Baseline9Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_Baseline9Cost4Assg(i).Value = CInt(0)
                                        End If
                                    End If
                                    'Baseline10Cost
                                    If Not BS_NotUsed(10) Then
                                        If Not Arr_baseline10Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_baseline10Cost4Assg(i).Value = CInt(0)
                                        End If
                                    End If
                                End If



                                'Period's Actual and it Cost. -----------------------------------------------

                                'Get values for Assg ActualWork
                                Dim hard_Actual_Work_ = ActualArr_Work(i).Value
                                ' Actual work is added to the sum only in periods that also have
                                ' nonzero numeric work, because this block sits inside that check.
                                If IsNumeric(hard_Actual_Work_) Then
                                    rfBS._SumActualWork += hard_Actual_Work_
                                    ' The work correction goes by the finish date, but this one
                                    ' goes by position: only the last period in the range takes
                                    ' the gap between Assg_.ActualWork and _SumActualWork. If that
                                    ' period has zero or non-numeric work, this line is never
                                    ' reached and no correction is made. Example: actual work of
                                    ' 300 recorded as 100, 100 and 99.5 gets 0.5 added to the last
                                    ' period.
                                    If i = Arr_Work.Count Then
                                        If Not Assg_.ActualWork.Equals(rfBS._SumActualWork) Then
                                            ' The gap goes into this period's actual work only;
                                            ' _SumActualWork has already taken the uncorrected
                                            ' value.
                                            hard_Actual_Work_ += Assg_.ActualWork - rfBS._SumActualWork
                                        End If
                                    End If

                                    'Baseline4Cost
                                    rfBS.BS4_FACT_IN_Value = rfBS.BS4_FACT_IN_Rate * hard_Actual_Work_
                                    'Baseline7Cost

                                    rfBS.BS7_FACT_Value = rfBS.BS7_FACT_Rate * hard_Actual_Work_

                                    ' Baseline4 and Baseline7 cost both take actual-work products
                                    ' in this branch, each written only when its slot is in use.
                                    If Not BS_NotUsed(4) Then
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(rfBS.BS4_FACT_IN_Value) Then
                                            Arr_baseline4Cost4Assg(i).Value = rfBS.BS4_FACT_IN_Value
                                        End If
                                    End If
                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(rfBS.BS7_FACT_Value) Then
                                            Arr_Baseline7Cost(i).Value = rfBS.BS7_FACT_Value
                                        End If
                                    End If

                                Else
                                    ' With no numeric actual work in this period, both
                                    ' actual-based values are reset. When AssgF20 is set, the task
                                    ' write-back then copies zero rather than the previous
                                    ' period's figure.
                                    rfBS.BS4_FACT_IN_Value = 0
                                    rfBS.BS7_FACT_Value = 0
                                    If Not BS_NotUsed(4) Then
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_baseline4Cost4Assg(i).Value = CDbl(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(4) Then
                                        ' Both work baselines are cleared together, each only when
                                        ' in use, and only when the period's Baseline4 work holds a number.
                                        If IsNumeric(Arr_baseline4Work2(i).Value) Then
                                            Arr_baseline4Work2(i).Value = CDbl(0)
                                            If Not BS_NotUsed(7) Then Arr_Baseline7Work(i).Value = CDbl(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(CDbl(0)) Then
                                            Arr_Baseline7Cost(i).Value = CDbl(0)
                                        End If
                                    End If
                                End If

                            ElseIf TskF14 OrElse AssgF14 Then '...о запланированных

                                'Baseline5Cost
                                rfBS.BS5_PLAN_IN_Value = rfBS.BS5_PLAN_IN_Rate * hard_Work

                                'Baseline5Cost
                                If Not BS_NotUsed(5) Then
                                    ' This planned-only branch is reached when AssgF20 is False,
                                    ' TskF14 and TskF15 are not both True, and TskF14 or AssgF14
                                    ' is set. Only Baseline5 gets a work-based cost; Baseline8, 9
                                    ' and 10 are zeroed.
                                    If Not Arr_baseline5Cost4Assg(i).Value.Equals(rfBS.BS5_PLAN_IN_Value) Then
                                        Arr_baseline5Cost4Assg(i).Value = rfBS.BS5_PLAN_IN_Value
                                    End If
                                End If
                                'Baseline8Cost
                                If Not BS_NotUsed(8) Then
                                    If Not Arr_Baseline8Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_Baseline8Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If
                                'Baseline9Cost
                                If Not BS_NotUsed(9) Then
                                    If Not Arr_Baseline9Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_Baseline9Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If
                                'Baseline10Cost
                                If Not BS_NotUsed(10) Then
                                    If Not Arr_baseline10Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_baseline10Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If

                                'Period's Actual and it Cost. -----------------------------------------------
                                'Get values for Assg ActualWork
                                Dim hard_Actual_Work_ = ActualArr_Work(i).Value
                                If IsNumeric(hard_Actual_Work_) Then
                                    rfBS._SumActualWork += hard_Actual_Work_
                                    If i = Arr_Work.Count Then
                                        If Not Assg_.ActualWork.Equals(rfBS._SumActualWork) Then
                                            ' This is the same last-period correction as in the
                                            ' first branch.
                                            hard_Actual_Work_ += Assg_.ActualWork - rfBS._SumActualWork
                                        End If
                                    End If

                                    'Baseline4Cost
                                    rfBS.BS4_FACT_IN_Value = rfBS.BS4_FACT_IN_Rate * hard_Actual_Work_
                                    'Baseline7Cost
                                    If Not BS_NotUsed(4) Then
                                        ' In this branch actual work feeds Baseline4 cost only,
                                        ' and Baseline7 cost is set to zero.
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(rfBS.BS4_FACT_IN_Value) Then
                                            Arr_baseline4Cost4Assg(i).Value = rfBS.BS4_FACT_IN_Value
                                        End If
                                    End If
                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(CDbl(0)) Then
                                            Arr_Baseline7Cost(i).Value = CDbl(0)
                                        End If
                                    End If
                                Else
                                    ' This is the same reset as in the first branch when the
                                    ' period has no numeric actual work.
                                    rfBS.BS4_FACT_IN_Value = 0
                                    rfBS.BS7_FACT_Value = 0
                                    If Not BS_NotUsed(4) Then
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_baseline4Cost4Assg(i).Value = CDbl(0)
                                        End If
                                    End If
                                    ' As in the first branch, Baseline4 and Baseline7 work are
                                    ' zeroed only in periods with no numeric actual work.
                                    If Not BS_NotUsed(4) Then
                                        If IsNumeric(Arr_baseline4Work2(i).Value) Then
                                            Arr_baseline4Work2(i).Value = CDbl(0)
                                            If Not BS_NotUsed(7) Then Arr_Baseline7Work(i).Value = CDbl(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(CDbl(0)) Then
                                            Arr_Baseline7Cost(i).Value = CDbl(0)
                                        End If
                                    End If
                                End If


                            ElseIf TskF15 Then '...о актуальных

                                'Baseline8Cost
                                rfBS.BS8_PLAN_Value = rfBS.BS8_PLAN_IN_Rate * hard_Work

                                'Baseline5Cost
                                If Not BS_NotUsed(5) Then
                                    ' This branch is reached only when TskF15 is True and TskF14,
                                    ' AssgF14 and AssgF20 are all False. Baseline8 takes the work
                                    ' product, and Baseline5, 9 and 10 are zeroed.
                                    If Not Arr_baseline5Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_baseline5Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If

                                'Baseline8Cost
                                If Not BS_NotUsed(8) Then
                                    If Not Arr_Baseline8Cost4Assg(i).Value.Equals(rfBS.BS8_PLAN_Value) Then
                                        Arr_Baseline8Cost4Assg(i).Value = rfBS.BS8_PLAN_Value
                                    End If
                                End If


                                'Baseline9Cost
                                If Not BS_NotUsed(9) Then
                                    If Not Arr_Baseline9Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_Baseline9Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If
                                'Baseline10Cost
                                If Not BS_NotUsed(10) Then
                                    If Not Arr_baseline10Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_baseline10Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If

                                'Period's Actual and it Cost. -----------------------------------------------
                                'Get values for Assg ActualWork
                                Dim hard_Actual_Work_ = ActualArr_Work(i).Value
                                If IsNumeric(hard_Actual_Work_) Then
                                    rfBS._SumActualWork += hard_Actual_Work_
                                    If i = Arr_Work.Count Then
                                        If Not Assg_.ActualWork.Equals(rfBS._SumActualWork) Then
                                            ' The corrected actual work feeds Baseline7 cost in
                                            ' this branch.
                                            hard_Actual_Work_ += Assg_.ActualWork - rfBS._SumActualWork
                                        End If
                                    End If

                                    'Baseline7Cost
                                    rfBS.BS7_FACT_Value = rfBS.BS7_FACT_Rate * hard_Actual_Work_

                                    'Baseline4Cost
                                    If Not BS_NotUsed(4) Then
                                        ' Here Baseline4 cost is zeroed, the reverse of the
                                        ' planned-only branch, where Baseline4 takes the actual
                                        ' product and Baseline7 is zeroed.
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_baseline4Cost4Assg(i).Value = CInt(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(rfBS.BS7_FACT_Value) Then
                                            Arr_Baseline7Cost(i).Value = rfBS.BS7_FACT_Value
                                        End If
                                    End If
                                Else
                                    rfBS.BS4_FACT_IN_Value = 0
                                    rfBS.BS7_FACT_Value = 0
                                    If Not BS_NotUsed(4) Then
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_baseline4Cost4Assg(i).Value = CDbl(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(4) Then
                                        If IsNumeric(Arr_baseline4Work2(i).Value) Then
                                            Arr_baseline4Work2(i).Value = CDbl(0)
                                            If Not BS_NotUsed(7) Then Arr_Baseline7Work(i).Value = CDbl(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(CDbl(0)) Then
                                            Arr_Baseline7Cost(i).Value = CDbl(0)
                                        End If
                                    End If
                                End If
                            Else
                                'Baseline5Cost
                                If Not BS_NotUsed(5) Then
                                    ' This branch is reached when all four flags are False. All
                                    ' work-based cost slots are cleared, but actual work is still
                                    ' added to _SumActualWork below, so the running total stays
                                    ' complete.
                                    If Not Arr_baseline5Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_baseline5Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If

                                'Baseline8Cost
                                If Not BS_NotUsed(8) Then
                                    If Not Arr_Baseline8Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_Baseline8Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If

                                'Baseline9Cost
                                If Not BS_NotUsed(9) Then
                                    If Not Arr_Baseline9Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_Baseline9Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If
                                'Baseline10Cost
                                If Not BS_NotUsed(10) Then
                                    If Not Arr_baseline10Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                        Arr_baseline10Cost4Assg(i).Value = CInt(0)
                                    End If
                                End If


                                'Period's Actual and it Cost. -----------------------------------------------
                                'Get values for Assg ActualWork
                                Dim hard_Actual_Work_ = ActualArr_Work(i).Value
                                If IsNumeric(hard_Actual_Work_) Then
                                    rfBS._SumActualWork += hard_Actual_Work_
                                    If i = Arr_Work.Count Then
                                        If Not Assg_.ActualWork.Equals(rfBS._SumActualWork) Then
                                            hard_Actual_Work_ += Assg_.ActualWork - rfBS._SumActualWork
                                        End If
                                    End If

                                    '---------------------------------------
                                    'Baseline4Cost
                                    If Not BS_NotUsed(4) Then
                                        ' Both actual-based slots are set to zero in this branch,
                                        ' whether or not the period has actual work.
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_baseline4Cost4Assg(i).Value = CInt(0)
                                        End If
                                    End If
                                    'Baseline7Cost

                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(CDbl(0)) Then
                                            Arr_Baseline7Cost(i).Value = CInt(0)
                                        End If
                                    End If
                                Else
                                    rfBS.BS4_FACT_IN_Value = 0
                                    rfBS.BS7_FACT_Value = 0
                                    If Not BS_NotUsed(4) Then
                                        If Not Arr_baseline4Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                            Arr_baseline4Cost4Assg(i).Value = CDbl(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(4) Then
                                        If IsNumeric(Arr_baseline4Work2(i).Value) Then
                                            Arr_baseline4Work2(i).Value = CDbl(0)
                                            If Not BS_NotUsed(7) Then Arr_Baseline7Work(i).Value = CDbl(0)
                                        End If
                                    End If
                                    If Not BS_NotUsed(7) Then
                                        If Not Arr_Baseline7Cost(i).Value.Equals(CDbl(0)) Then
                                            Arr_Baseline7Cost(i).Value = CDbl(0)
                                        End If
                                    End If
                                End If

                            End If
                        Else
                            ' For a zero-work period, all six per-period values on rfBS are reset
                            ' so that a task write-back copies zeros. Neither running sum changes,
                            ' and the Baseline4 and Baseline7 work series are not touched here.
                            rfBS.BS4_FACT_IN_Value = 0
                            rfBS.BS5_PLAN_IN_Value = 0
                            rfBS.BS7_FACT_Value = 0
                            rfBS.BS8_PLAN_Value = 0
                            rfBS.BS9_ACT_Value = 0
                            rfBS.BS10_PAID_Value = 0


                            ' Assignment cost slots are cleared in slot order 4, 5, 7, 8, 9 and
                            ' 10, each only when in use and not already equal to Double zero.
                            If Not BS_NotUsed(4) Then
                                If Not Arr_baseline4Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                    Arr_baseline4Cost4Assg(i).Value = CDbl(0)
                                End If
                            End If
                            If Not BS_NotUsed(5) Then

                                If Not Arr_baseline5Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                    Arr_baseline5Cost4Assg(i).Value = CDbl(0)
                                End If
                            End If
                            If Not BS_NotUsed(7) Then
                                If Not Arr_Baseline7Cost(i).Value.Equals(CDbl(0)) Then
                                    Arr_Baseline7Cost(i).Value = CDbl(0)
                                End If
                            End If
                            If Not BS_NotUsed(8) Then
                                If Not Arr_Baseline8Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                    Arr_Baseline8Cost4Assg(i).Value = CDbl(0)
                                End If
                            End If
                            If Not BS_NotUsed(9) Then
                                If Not Arr_Baseline9Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                    Arr_Baseline9Cost4Assg(i).Value = CDbl(0)
                                End If
                            End If
                            If Not BS_NotUsed(10) Then
                                If Not Arr_baseline10Cost4Assg(i).Value.Equals(CDbl(0)) Then
                                    Arr_baseline10Cost4Assg(i).Value = CDbl(0)
                                End If
                            End If

                        End If

                        'Добавим пересчет за правильный период ВСЕГО и ВСЕХ ff
                        If AssgF20 Then
                            'Baseline5Cost
                            If Not BS_NotUsed(5) Then
                                ' The task-level copy runs for every period with numeric work,
                                ' zero included, after the branch chain has set the rfBS values.
                                ' It assigns each task period this assignment's value directly,
                                ' without the Equals check used for assignment slots.
                                Arr_baseline5Cost(i).Value = rfBS.BS5_PLAN_IN_Value
                            End If

                            'Baseline4Cost
                            If Not BS_NotUsed(4) Then
                                ' The task's Baseline4 gets the actual-work product, or zero when
                                ' the period had no numeric actual work, matching the assignment
                                ' slot.
                                Arr_baseline4Cost(i).Value = rfBS.BS4_FACT_IN_Value
                            End If

                            'Baseline8Cost
                            If Not BS_NotUsed(8) Then
                                Arr_Baseline8Cost(i).Value = rfBS.BS8_PLAN_Value
                            End If


                            'Baseline9Cost
                            If Not BS_NotUsed(9) Then
                                ' With AssgF20 set, the first branch is always chosen, so the
                                ' task's Baseline9 and Baseline10 match what was written to the
                                ' assignment for this period.
                                Arr_Baseline9Cost(i).Value = rfBS.BS9_ACT_Value
                            End If

                            'Baseline10Cost
                            If Not BS_NotUsed(10) Then
                                Arr_baseline10Cost(i).Value = rfBS.BS10_PAID_Value
                            End If

                            'Baseline7Cost
                            If Not BS_NotUsed(7) Then
                                Arr_Baseline7Cost2(i).Value = rfBS.BS7_FACT_Value
                            End If

                            ' The work value is already known to be numeric here, so in effect
                            ' this test fires on zero-work periods and clears the task's Baseline4
                            ' and Baseline7 work there.
                            If Not BS_NotUsed(4) Then
                                If Not IsNumeric(Arr_Work(i).Value) OrElse Arr_Work(i).Value.Equals(CDbl(0)) Then
                                    Arr_baseline4Work(i).Value = CInt(0)
                                    Arr_Baseline7Work2(i).Value = CDbl(0)
                                End If
                            End If
                        End If
                    End If


                Next

            Catch ex As Exception
                ' A Throw with no operand keeps the exception's original stack trace.
                Throw
            End Try

            ' This is the only Await, and it comes after all the work. It makes the returned task
            ' complete asynchronously but does not move the COM calls above off the calling
            ' thread.
            Await System.Threading.Tasks.Task.Yield()
        End Function
    End Class


#End Region

End Class
