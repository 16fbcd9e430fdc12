' Recomputes one Microsoft Project assignment's per-period baseline costs from its timescaled work
' and actual work. Each period's work is multiplied by a per-baseline rate, and the result is
' written back into the assignment's Baseline 4, 5, 7, 8, 9 and 10 cost series, with copies to the
' task when AssgF20 is set. Boolean flags choose which baselines are priced and which are zeroed.
' Running totals of work and actual work are passed ByRef so that the closing period can absorb
' any difference from the assignment totals. For non-day periods that have calendar exceptions,
' BScalcIfCalendarExeptionsExist does the write instead of a direct assignment.
Imports System.Reflection
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports System.Runtime.InteropServices.Marshal
Imports System.ServiceModel
Imports ConstructionProject.Classes
Imports ConstructionProject.SCPMEX.TPWebService
Imports System.Data.SqlClient
Imports ConstructionProject.Administration
Imports ConstructionProject.Common
Imports Ionic.Zip
Imports ConstructionProject.WorkbookExtensions


Partial Public NotInheritable Class DALREBEX_Main

#Region "Assignment fields calc"
    ''' <summary>
    ''' Walks every period between start and finish at the PDays granularity. The *_Rate arguments
    ''' are inputs, and the *_Value arguments come back holding the figures computed for the last
    ''' period handled. BS_NotUsed is indexed by baseline number (4, 5, 7, 8, 9, 10), so it needs at
    ''' least eleven elements, and these reads happen before the Try. A True entry skips both
    ''' loading and writing that baseline.
    ''' </summary>
    Private Shared Sub AssgCalc(Assg_ As MSProject.Assignment,
                                start As Date, finish As Date, PDays As Microsoft.Office.Interop.MSProject.PjTimescaleUnit,
                                ByRef _SumWork As Double, ByRef _SumActualWork As Double,
                                AssgF20 As Boolean, TskF14 As Boolean, TskF15 As Boolean, AssgF14 As Boolean,
                                ByRef BS5_PLAN_IN_Value As Double, ByRef BS5_PLAN_IN_Rate As Double,
                                ByRef BS8_PLAN_Value As Double, ByRef BS8_PLAN_IN_Rate As Double,
                                ByRef BS10_PAID_Value As Double, ByRef BS10_PAID_Rate As Double,
                                ByRef BS9_ACT_Value As Double, ByRef BS9_ACT_Rate As Double,
                                ByRef BS4_FACT_IN_Value As Double, ByRef BS4_FACT_IN_Rate As Double,
                                ByRef BS7_FACT_Value As Double, ByRef BS7_FACT_Rate As Double, BS_NotUsed() As Boolean)
        ' These are the assignment-level baseline series. Each stays Nothing when its baseline is
        ' switched off in BS_NotUsed, so every later access to it is guarded by that same flag.
        Dim BS5_PLAN_IN_TSD As TimeScaleValues = Nothing
        Dim BS4_FACT_IN_TSD As TimeScaleValues = Nothing
        Dim BS4_WORK_TSD As TimeScaleValues = Nothing
        Dim BS7_FACT_TSD As TimeScaleValues = Nothing
        Dim BS7_WORK_TSD As TimeScaleValues = Nothing
        Dim BS8_PLAN_TSD As TimeScaleValues = Nothing
        Dim BS9_ACT_TSD As TimeScaleValues = Nothing
        Dim BS10_PAID_TSD As TimeScaleValues = Nothing

        ' Work and actual work are fetched over the same range and unit as the baseline series, so
        ' index i addresses the same period in all of them.
        Dim AssgWork As TimeScaleValues = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, PDays)
        Dim ActWork As TimeScaleValues = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, PDays)

        ' Baselines 4 and 7 load a work series as well as a cost series, because a period without
        ' numeric actual work clears their work values along with their costs.
        If Not BS_NotUsed(4) Then BS4_FACT_IN_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, PDays)
        If Not BS_NotUsed(4) Then BS4_WORK_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Work, PDays)
        If Not BS_NotUsed(5) Then BS5_PLAN_IN_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, PDays)
        If Not BS_NotUsed(8) Then BS8_PLAN_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, PDays)
        If Not BS_NotUsed(9) Then BS9_ACT_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Cost, PDays)
        If Not BS_NotUsed(10) Then BS10_PAID_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Cost, PDays)
        If Not BS_NotUsed(7) Then BS7_FACT_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, PDays)
        If Not BS_NotUsed(7) Then BS7_WORK_TSD = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Work, PDays)

        ' These are the task-level counterparts, loaded only under AssgF20. After each period is
        ' processed they receive the assignment's figures for it.
        Dim BS5_PLAN_TLD As TimeScaleValues = Nothing
        Dim BS4_FACT_TLD As TimeScaleValues = Nothing
        Dim BS4_WORK_TLD As TimeScaleValues = Nothing
        Dim BS8_PLAN_TLD As TimeScaleValues = Nothing
        Dim BS7_FACT_TLD As TimeScaleValues = Nothing
        Dim BS7_WORK_TLD As TimeScaleValues = Nothing
        Dim BS9_ACT_TLD As TimeScaleValues = Nothing
        Dim BS10_PAID_TLD As TimeScaleValues = Nothing

        Dim task As Microsoft.Office.Interop.MSProject.Task
        ' LOOP_COUNT only sizes the arrays declared below; the loop itself runs on AssgWork.Count.
        Dim LOOP_COUNT = AssgWork.Count

        ' Task series are read only under AssgF20. Unlike the other baselines, the Baseline 7 task
        ' cost and work series are read without consulting BS_NotUsed(7).
        If AssgF20 = True Then
            task = Assg_.Task

            If Not BS_NotUsed(5) Then BS5_PLAN_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, PDays)
            If Not BS_NotUsed(4) Then BS4_FACT_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, PDays)
            If Not BS_NotUsed(4) Then BS4_WORK_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline4Work, PDays)
            If Not BS_NotUsed(8) Then BS8_PLAN_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, PDays)
            If Not BS_NotUsed(9) Then BS9_ACT_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline9Cost, PDays)
            If Not BS_NotUsed(10) Then BS10_PAID_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline10Cost, PDays)
            BS7_FACT_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, PDays)
            BS7_WORK_TLD = task.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline7Work, PDays)

            Dim ActWorkPerDay(LOOP_COUNT) As Double
            Dim SumActWorkPerDay(LOOP_COUNT) As Double
            Dim AssgWorkPerDay(LOOP_COUNT) As Double
            Dim SumAssgWorkPerDay(LOOP_COUNT) As Double
            Dim CostWorkPerDay(LOOP_COUNT) As Double
            Dim SumCostWorkPerDay(LOOP_COUNT) As Double
        End If

        ' TimeScaleValues is indexed from 1, so i runs from 1 to Count. The Try sits inside the
        ' loop, so a failure in one period is logged and the next period is still processed.
        For i As Integer = 1 To AssgWork.Count
            Try
                ' Wrk stays an Object because a period can hold a non-numeric value. Such periods
                ' are skipped entirely, and every baseline figure for them is left untouched.
                Dim Wrk As Object = AssgWork(i).Value
                If IsNumeric(Wrk) Then
                    ' For any unit other than days, the calendar exceptions inside the period are
                    ' looked up. If any come back, the write is handed to
                    ' BScalcIfCalendarExeptionsExist instead of being set directly.
                    Dim NotCurrentTimeScaleDays As Boolean = (PDays <> PjTimescaleUnit.pjTimescaleDays)

                    ' A zero-work period skips all flag logic and drops to the Else branch further
                    ' down, which zeroes every enabled baseline cost for the period.
                    If Not Wrk = 0 Then
                        ' _SumWork is a ByRef running total and grows before the residue check.
                        ' The check only balances to Assg_.Work if the caller starts it at zero
                        ' for this assignment.
                        _SumWork += Wrk
                        Dim AssgWorkStartDate As Date = CDate(AssgWork(i).StartDate).Date
                        Dim AssgWorkEndDate As Date = CDate(AssgWork(i).EndDate).Date

                        ' This is the residue correction. When the period ends on the day after
                        ' the assignment finishes, any gap between Assg_.Work and the running sum
                        ' is added to this period's work. For example, Work 2400 against a sum of
                        ' 2399.5 raises Wrk by 0.5, so the priced periods add up to rate times the
                        ' total. _SumWork itself is not adjusted.
                        If (AssgWorkEndDate = CDate(Assg_.Finish).AddDays(1).Date) AndAlso Not (Assg_.Work.Equals(_SumWork)) Then
                            Wrk += Assg_.Work - _SumWork
                        End If

                        Dim CEX As SortedDictionary(Of Date, Boolean) = Nothing
                        If NotCurrentTimeScaleDays Then
                            ' A Nothing result means no exceptions apply in this period.
                            ' NotCurrentTimeScaleDays is then reset, and the period is written
                            ' directly like a day period.
                            CEX = ActiveCalendarExceptions(AssgWorkStartDate, AssgWorkEndDate)
                            If CEX Is Nothing Then NotCurrentTimeScaleDays = False
                        End If

                        ' The flags are checked in order. AssgF20, or TskF14 together with TskF15,
                        ' prices plan baselines 5 and 8, and also 9 and 10 under AssgF20.
                        ' Otherwise TskF14 or AssgF14 prices only 5 and 4. Otherwise TskF15 prices
                        ' only 8 and 7. Otherwise every cost is cleared. Once an earlier condition
                        ' holds, the later flags are ignored.
                        If AssgF20 OrElse (TskF14 AndAlso TskF15 <> False) Then
                            ' Each value is the rate times this period's work, possibly
                            ' residue-adjusted; for example, rate 2.5 and Wrk 480 give 1200. BS9
                            ' and BS10 are computed here even when only the TskF14/TskF15 pair
                            ' holds, but in that case their series are written as zero.
                            BS5_PLAN_IN_Value = BS5_PLAN_IN_Rate * Wrk
                            BS8_PLAN_Value = BS8_PLAN_IN_Rate * Wrk
                            BS10_PAID_Value = BS10_PAID_Rate * Wrk
                            BS9_ACT_Value = BS9_ACT_Rate * Wrk

                            ' Equals compares the stored period value with the new figure and
                            ' skips the write when they already match, which avoids a COM write
                            ' that changes nothing.
                            If Not BS_NotUsed(5) AndAlso Not (BS5_PLAN_IN_TSD(i).Value.Equals(BS5_PLAN_IN_Value)) Then
                                If NotCurrentTimeScaleDays Then
                                    ' On the exception-aware path, the task-level period is passed
                                    ' along only under AssgF20, because the task series are loaded
                                    ' only then.
                                    BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, Wrk, BS5_PLAN_IN_Rate, BS5_PLAN_IN_Value, BS5_PLAN_IN_TSD(i), If(AssgF20 = True, BS5_PLAN_TLD(i), Nothing))
                                Else
                                    ' On the direct path, the computed figure replaces the
                                    ' period's value outright.
                                    BS5_PLAN_IN_TSD(i).Value = BS5_PLAN_IN_Value
                                End If
                            End If

                            If Not BS_NotUsed(8) AndAlso Not (BS8_PLAN_TSD(i).Value.Equals(BS8_PLAN_Value)) Then
                                If NotCurrentTimeScaleDays Then
                                    BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, Wrk, BS8_PLAN_IN_Rate, BS8_PLAN_Value, BS8_PLAN_TSD(i), If(AssgF20 = True, BS8_PLAN_TLD(i), Nothing))
                                Else
                                    BS8_PLAN_TSD(i).Value = BS8_PLAN_Value
                                End If
                            End If

                            ' Baselines 9 and 10 get priced values only under AssgF20. In the
                            ' TskF14-with-TskF15 case their periods are forced to zero.
                            If AssgF20 = True Then
                                If Not BS_NotUsed(9) AndAlso Not (BS9_ACT_TSD(i).Value.Equals(BS9_ACT_Value)) Then
                                    If NotCurrentTimeScaleDays Then
                                        BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline9Cost, Wrk, BS9_ACT_Rate, BS9_ACT_Value, BS9_ACT_TSD(i), BS9_ACT_TLD(i))
                                    Else
                                        BS9_ACT_TSD(i).Value = BS9_ACT_Value
                                    End If
                                End If

                                If Not BS_NotUsed(10) AndAlso Not (BS10_PAID_TSD(i).Value.Equals(BS10_PAID_Value)) Then
                                    If NotCurrentTimeScaleDays Then
                                        BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline10Cost, Wrk, BS10_PAID_Rate, BS10_PAID_Value, BS10_PAID_TSD(i), IIf(AssgF20 = True, BS10_PAID_TLD(i), Nothing))
                                    Else
                                        BS10_PAID_TSD(i).Value = BS10_PAID_Value
                                    End If
                                End If
                            Else
                                ' Zero writes use the same Equals test, so a period that is
                                ' already zero is not rewritten.
                                If Not BS_NotUsed(9) AndAlso Not (BS9_ACT_TSD(i).Value.Equals(0.0)) Then
                                    BS9_ACT_TSD(i).Value = 0
                                End If
                                If Not BS_NotUsed(10) AndAlso Not (BS10_PAID_TSD(i).Value.Equals(0.0)) Then
                                    BS10_PAID_TSD(i).Value = 0
                                End If
                            End If

                            ' Actual work is handled separately from planned work: plan baselines
                            ' are priced from Wrk, and fact baselines 4 and 7 from ActualWork.
                            Dim ActualWork As Object = ActWork(i).Value

                            If IsNumeric(ActualWork) Then

                                ' _SumActualWork accumulates like _SumWork. Its residue
                                ' correction, however, is applied only on the final period of the
                                ' range, and only when the assignment has an actual finish date.
                                _SumActualWork += ActualWork
                                If i = AssgWork.Count AndAlso TypeOf (Assg_.ActualFinish) Is Date Then
                                    Dim ActWorkEndDate As Date = CDate(ActWork(i).EndDate).Date

                                    ' This balances the same way as planned work. If the last
                                    ' period ends the day after ActualFinish and the totals
                                    ' differ, the gap is added before pricing; for example,
                                    ' ActualWork 960 against a sum of 959.75 adds 0.25.
                                    If (ActWorkEndDate = CDate(Assg_.ActualFinish).AddDays(1).Date) AndAlso Not (Assg_.ActualWork.Equals(_SumActualWork)) Then
                                        ActualWork += Assg_.ActualWork - _SumActualWork
                                    End If
                                End If

                                ' The fact costs are the baseline 4 and baseline 7 rates, each
                                ' multiplied by this period's actual work.
                                BS4_FACT_IN_Value = BS4_FACT_IN_Rate * ActualWork
                                BS7_FACT_Value = BS7_FACT_Rate * ActualWork

                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(BS4_FACT_IN_Value)) Then
                                    If NotCurrentTimeScaleDays Then
                                        ' The exception-aware call receives Wrk, the period's
                                        ' planned work, together with the fact rate and the value
                                        ' computed from actual work.
                                        BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, Wrk, BS4_FACT_IN_Rate, BS4_FACT_IN_Value, BS4_FACT_IN_TSD(i), If(AssgF20 = True, BS4_FACT_TLD(i), Nothing))
                                    Else
                                        BS4_FACT_IN_TSD(i).Value = BS4_FACT_IN_Value
                                    End If
                                End If

                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(BS7_FACT_Value)) Then
                                    If NotCurrentTimeScaleDays Then
                                        BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, Wrk, BS7_FACT_Rate, BS7_FACT_Value, BS7_FACT_TSD(i), If(AssgF20 = True, BS7_FACT_TLD(i), Nothing))
                                    Else
                                        BS7_FACT_TSD(i).Value = BS7_FACT_Value
                                    End If
                                End If
                            Else
                                ' Without numeric actual work, both fact figures are zeroed.
                                ' Baseline 4 work, plus Baseline 7 work when enabled, is cleared
                                ' too, but only when the Baseline 4 work period currently holds a
                                ' number.
                                BS4_FACT_IN_Value = 0
                                BS7_FACT_Value = 0

                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(0.0)) Then
                                    BS4_FACT_IN_TSD(i).Value = 0.0
                                End If

                                If Not BS_NotUsed(4) AndAlso IsNumeric(BS4_WORK_TSD(i).Value) Then
                                    BS4_WORK_TSD(i).Value = 0.0
                                    If Not BS_NotUsed(7) Then BS7_WORK_TSD(i).Value = 0.0
                                End If
                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(0.0)) Then
                                    BS7_FACT_TSD(i).Value = 0.0
                                End If
                            End If
                        ElseIf TskF14 OrElse AssgF14 Then
                            ' In this branch only baseline 5 is priced from planned work, and
                            ' baselines 8, 9 and 10 are cleared.
                            BS5_PLAN_IN_Value = BS5_PLAN_IN_Rate * Wrk
                            If Not BS_NotUsed(5) AndAlso Not (BS5_PLAN_IN_TSD(i).Value.Equals(BS5_PLAN_IN_Value)) Then
                                If NotCurrentTimeScaleDays Then
                                    BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, Wrk, BS5_PLAN_IN_Rate, BS5_PLAN_IN_Value, BS5_PLAN_IN_TSD(i), Nothing)
                                Else
                                    BS5_PLAN_IN_TSD(i).Value = BS5_PLAN_IN_Value
                                End If
                            End If

                            If Not BS_NotUsed(8) AndAlso Not (BS8_PLAN_TSD(i).Value.Equals(0.0)) Then BS8_PLAN_TSD(i).Value = 0
                            If Not BS_NotUsed(9) AndAlso Not (BS9_ACT_TSD(i).Value.Equals(0.0)) Then BS9_ACT_TSD(i).Value = 0
                            If Not BS_NotUsed(10) AndAlso Not (BS10_PAID_TSD(i).Value.Equals(0.0)) Then BS10_PAID_TSD(i).Value = 0

                            Dim ActualWork As Object = ActWork(i).Value
                            If IsNumeric(ActualWork) Then
                                _SumActualWork += ActualWork
                                If i = AssgWork.Count AndAlso TypeOf (Assg_.ActualFinish) Is Date Then
                                    Dim ActWorkEndDate As Date = CDate(ActWork(i).EndDate).Date

                                    If (ActWorkEndDate = CDate(Assg_.ActualFinish).AddDays(1).Date) AndAlso Not (Assg_.ActualWork.Equals(_SumActualWork)) Then
                                        ActualWork += Assg_.ActualWork - _SumActualWork
                                    End If
                                End If
                                ' Only the baseline 4 fact cost is priced here. The baseline 7
                                ' cost period is cleared, while BS7_FACT_Value keeps whatever it
                                ' held before this period.
                                BS4_FACT_IN_Value = BS4_FACT_IN_Rate * ActualWork

                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(BS4_FACT_IN_Value)) Then
                                    If NotCurrentTimeScaleDays Then
                                        BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, Wrk, BS4_FACT_IN_Rate, BS4_FACT_IN_Value, BS4_FACT_IN_TSD(i), Nothing)
                                    Else
                                        BS4_FACT_IN_TSD(i).Value = BS4_FACT_IN_Value
                                    End If
                                End If

                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(0.0)) Then BS7_FACT_TSD(i).Value = 0.0
                            Else
                                BS4_FACT_IN_Value = 0
                                BS7_FACT_Value = 0

                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(0.0)) Then
                                    BS4_FACT_IN_TSD(i).Value = 0.0
                                End If

                                If Not BS_NotUsed(4) AndAlso IsNumeric(BS4_WORK_TSD(i).Value) Then
                                    BS4_WORK_TSD(i).Value = 0.0
                                    If Not BS_NotUsed(7) Then BS7_WORK_TSD(i).Value = 0.0
                                End If
                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(0.0)) Then
                                    BS7_FACT_TSD(i).Value = 0.0
                                End If
                            End If
                        ElseIf TskF15 Then
                            ' TskF15 alone mirrors the previous branch: baseline 8 is priced from
                            ' planned work and baseline 7 from actual work, while 5, 9, 10 and the
                            ' baseline 4 cost are cleared.
                            BS8_PLAN_Value = BS8_PLAN_IN_Rate * Wrk

                            If Not BS_NotUsed(5) AndAlso Not (BS5_PLAN_IN_TSD(i).Value.Equals(0.0)) Then BS5_PLAN_IN_TSD(i).Value = 0
                            If Not BS_NotUsed(8) AndAlso Not (BS8_PLAN_TSD(i).Value.Equals(BS8_PLAN_Value)) Then
                                If NotCurrentTimeScaleDays Then
                                    BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, Wrk, BS8_PLAN_IN_Rate, BS8_PLAN_Value, BS8_PLAN_TSD(i), Nothing)
                                Else
                                    BS8_PLAN_TSD(i).Value = BS8_PLAN_Value
                                End If
                            End If

                            If Not BS_NotUsed(9) AndAlso Not (BS9_ACT_TSD(i).Value.Equals(0.0)) Then BS9_ACT_TSD(i).Value = 0
                            If Not BS_NotUsed(10) AndAlso Not (BS10_PAID_TSD(i).Value.Equals(0.0)) Then BS10_PAID_TSD(i).Value = 0

                            Dim ActualWork As Object = ActWork(i).Value
                            If IsNumeric(ActualWork) Then

                                _SumActualWork += ActualWork
                                If i = AssgWork.Count AndAlso TypeOf (Assg_.ActualFinish) Is Date Then
                                    Dim ActWorkEndDate As Date = CDate(ActWork(i).EndDate).Date

                                    If (ActWorkEndDate = CDate(Assg_.ActualFinish).AddDays(1).Date) AndAlso Not (Assg_.ActualWork.Equals(_SumActualWork)) Then
                                        ActualWork += Assg_.ActualWork - _SumActualWork
                                    End If
                                End If
                                BS7_FACT_Value = BS7_FACT_Rate * ActualWork

                                ' Baseline 4 fact cost is cleared in this branch even when actual
                                ' work exists.
                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(0.0)) Then BS4_FACT_IN_TSD(i).Value = 0

                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(BS7_FACT_Value)) Then
                                    If NotCurrentTimeScaleDays Then
                                        BScalcIfCalendarExeptionsExist(CEX, Assg_, AssgWorkStartDate, AssgWorkEndDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, Wrk, BS7_FACT_Rate, BS7_FACT_Value, BS7_FACT_TSD(i), Nothing)
                                    Else
                                        BS7_FACT_TSD(i).Value = BS7_FACT_Value
                                    End If
                                End If
                            Else
                                BS4_FACT_IN_Value = 0
                                BS7_FACT_Value = 0

                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(0.0)) Then
                                    BS4_FACT_IN_TSD(i).Value = 0.0
                                End If

                                If Not BS_NotUsed(4) AndAlso IsNumeric(BS4_WORK_TSD(i).Value) Then
                                    BS4_WORK_TSD(i).Value = 0.0
                                    If Not BS_NotUsed(7) Then BS7_WORK_TSD(i).Value = 0.0
                                End If
                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(0.0)) Then
                                    BS7_FACT_TSD(i).Value = 0.0
                                End If
                            End If
                        Else
                            ' With no relevant flag set, all plan costs for this period are
                            ' cleared.
                            If Not BS_NotUsed(5) AndAlso Not (BS5_PLAN_IN_TSD(i).Value.Equals(0.0)) Then BS5_PLAN_IN_TSD(i).Value = 0
                            If Not BS_NotUsed(8) AndAlso Not (BS8_PLAN_TSD(i).Value.Equals(0.0)) Then BS8_PLAN_TSD(i).Value = 0
                            If Not BS_NotUsed(9) AndAlso Not (BS9_ACT_TSD(i).Value.Equals(0.0)) Then BS9_ACT_TSD(i).Value = 0
                            If Not BS_NotUsed(10) AndAlso Not (BS10_PAID_TSD(i).Value.Equals(0.0)) Then BS10_PAID_TSD(i).Value = 0

                            ' Actual work is still added to _SumActualWork and residue-adjusted
                            ' here, but it is not priced. Only the baseline 4 and 7 cost periods
                            ' are cleared, and BS4_FACT_IN_Value and BS7_FACT_Value keep their
                            ' earlier values.
                            Dim ActualWork As Object = ActWork(i).Value
                            If IsNumeric(ActualWork) Then
                                _SumActualWork += ActualWork
                                If i = AssgWork.Count AndAlso TypeOf (Assg_.ActualFinish) Is Date Then
                                    Dim ActWorkEndDate As Date = CDate(ActWork(i).EndDate).Date

                                    If (ActWorkEndDate = CDate(Assg_.ActualFinish).AddDays(1).Date) AndAlso Not (Assg_.ActualWork.Equals(_SumActualWork)) Then
                                        ActualWork += Assg_.ActualWork - _SumActualWork
                                    End If
                                End If

                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(0.0)) Then BS4_FACT_IN_TSD(i).Value = 0
                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(0.0)) Then BS7_FACT_TSD(i).Value = 0

                            Else
                                BS4_FACT_IN_Value = 0
                                BS7_FACT_Value = 0

                                If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(0.0)) Then
                                    BS4_FACT_IN_TSD(i).Value = 0.0
                                End If

                                If Not BS_NotUsed(4) AndAlso IsNumeric(BS4_WORK_TSD(i).Value) Then
                                    BS4_WORK_TSD(i).Value = 0.0
                                    If Not BS_NotUsed(7) Then BS7_WORK_TSD(i).Value = 0.0
                                End If
                                If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(0.0)) Then
                                    BS7_FACT_TSD(i).Value = 0.0
                                End If
                            End If
                        End If
                    Else
                        ' For zero planned work, all six output values become 0 and every enabled
                        ' cost period is cleared. The assignment's work series are not touched
                        ' here; only the task-level step below clears work.
                        BS4_FACT_IN_Value = 0
                        BS5_PLAN_IN_Value = 0
                        BS7_FACT_Value = 0
                        BS8_PLAN_Value = 0
                        BS9_ACT_Value = 0
                        BS10_PAID_Value = 0

                        ' Each cost is cleared only if it is not already zero.
                        If Not BS_NotUsed(4) AndAlso Not (BS4_FACT_IN_TSD(i).Value.Equals(0.0)) Then
                            BS4_FACT_IN_TSD(i).Value = 0.0
                        End If

                        If Not BS_NotUsed(5) AndAlso Not (BS5_PLAN_IN_TSD(i).Value.Equals(0.0)) Then
                            BS5_PLAN_IN_TSD(i).Value = 0.0
                        End If

                        If Not BS_NotUsed(7) AndAlso Not (BS7_FACT_TSD(i).Value.Equals(0.0)) Then
                            BS7_FACT_TSD(i).Value = 0.0
                        End If

                        If Not BS_NotUsed(8) AndAlso Not (BS8_PLAN_TSD(i).Value.Equals(0.0)) Then
                            BS8_PLAN_TSD(i).Value = 0.0
                        End If
                        If Not BS_NotUsed(9) AndAlso Not (BS9_ACT_TSD(i).Value.Equals(0.0)) Then BS9_ACT_TSD(i).Value = 0.0
                        If Not BS_NotUsed(10) AndAlso Not (BS10_PAID_TSD(i).Value.Equals(0.0)) Then BS10_PAID_TSD(i).Value = 0.0

                    End If
                    ' Under AssgF20, each enabled task baseline period is overwritten with this
                    ' assignment's figure rather than added to it, and only on the direct path. On
                    ' the exception-aware path, the task period was handed to
                    ' BScalcIfCalendarExeptionsExist instead. A zero-work period never ran the
                    ' calendar lookup, so with a non-day unit it skips this copy.
                    If AssgF20 = True Then
                        If Not NotCurrentTimeScaleDays AndAlso Not BS_NotUsed(5) Then
                            BS5_PLAN_TLD(i).Value = BS5_PLAN_IN_Value
                        End If

                        If Not NotCurrentTimeScaleDays AndAlso Not BS_NotUsed(4) Then
                            BS4_FACT_TLD(i).Value = BS4_FACT_IN_Value
                        End If

                        If Not NotCurrentTimeScaleDays AndAlso Not BS_NotUsed(8) Then
                            BS8_PLAN_TLD(i).Value = BS8_PLAN_Value
                        End If

                        If Not NotCurrentTimeScaleDays AndAlso Not BS_NotUsed(9) Then
                            BS9_ACT_TLD(i).Value = BS9_ACT_Value
                        End If
                        If Not NotCurrentTimeScaleDays AndAlso Not BS_NotUsed(10) Then
                            BS10_PAID_TLD(i).Value = BS10_PAID_Value
                        End If
                        If Not NotCurrentTimeScaleDays AndAlso Not BS_NotUsed(7) Then
                            BS7_FACT_TLD(i).Value = BS7_FACT_Value
                        End If

                        ' Task-level Baseline 4 work, plus Baseline 7 work when enabled, is
                        ' cleared for periods with zero planned work. Task work is never set to a
                        ' nonzero value here.
                        If Not BS_NotUsed(4) Then
                            If Not IsNumeric(AssgWork(i).Value) OrElse AssgWork(i).Value.Equals(0.0) Then
                                BS4_WORK_TLD(i).Value = 0
                                If Not BS_NotUsed(7) Then BS7_WORK_TLD(i).Value = 0.0
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                ' The error is logged at Debug level with the period index, task name and resource
                ' name. The exception is swallowed, so the caller gets no signal, and the ByRef
                ' totals keep whatever was added before the failure.
                GlobalLogger.Log(String.Format("ERROR recalculating asg timescaledata on i = '{0}' for task {1}, resource {2}, --> '{3}'", i, Assg_.TaskName, Assg_.ResourceName, ex.Message), $"{MethodBase.GetCurrentMethod().DeclaringType.ToString()}.{MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
            End Try
        Next
    End Sub
#End Region

End Class
