' Spreads an MS Project assignment's work and actual work over timescale periods and writes
' per-period costs into the assignment's baseline cost fields 4, 5, 7, 8, 9 and 10. When AssgF20
' is set, it also copies those costs into the owning task's series. Each cost is a caller-supplied
' rate times the period's work or actual work, and the final period takes up any difference
' between the summed periods and the assignment totals. The flags TskF14, TskF15, AssgF14 and
' AssgF20 choose which baselines get computed amounts and which are zeroed, and BS_NotUsed
' switches single baselines off. Option Strict Off is needed because timescale values arrive as
' Object and are added, multiplied and compared late-bound.
Option Strict Off
Option Explicit On

Imports System.Threading.Tasks
Imports System.Collections.Concurrent
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports System.Linq

Partial Public NotInheritable Class DALREBEX_Main

    Private Partial Class TaskCalc

        ''' <summary>
        ''' Walks the assignment's work series period by period while holding a lock on the
        ''' assignment. Preconditions: BS_NotUsed has indices up to 10, start and finish bound the
        ''' periods wanted, and PDays is the period unit. The rates are only read, never changed.
        ''' The ByRef BS*_Value outputs end up holding the values last assigned to them. The ByRef
        ''' sums are only added to, so the residual corrections are measured from whatever totals
        ''' the caller passes in.
        ''' </summary>
        Private Sub AssgCalc(ByVal Assg_ As Assignment,
            ByVal start As Date, ByVal finish As Date, ByVal PDays As PjTimescaleUnit, ByRef _SumWork As Double, ByRef _SumActualWork As Double,
            ByVal AssgF20 As Boolean, ByVal TskF14 As Boolean, ByVal TskF15 As Boolean, ByVal AssgF14 As Boolean,
            ByRef BS5_PLAN_IN_Value As Double, ByRef BS5_PLAN_IN_Rate As Double,
            ByRef BS8_PLAN_Value As Double, ByRef BS8_PLAN_IN_Rate As Double,
            ByRef BS10_PAID_Value As Double, ByRef BS10_PAID_Rate As Double,
            ByRef BS9_ACT_Value As Double, ByRef BS9_ACT_Rate As Double,
            ByRef BS4_FACT_IN_Value As Double, ByRef BS4_FACT_IN_Rate As Double,
            ByRef BS7_FACT_Value As Double, ByRef BS7_FACT_Rate As Double, ByVal BS_NotUsed() As Boolean)

            ' All series start as Nothing. The baseline ones stay Nothing when their BS_NotUsed
            ' flag is set, and every later access to them checks the same flag first.
            Dim Assignment_TimeScalesWork As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBase4_Work As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesActual_Work As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBase4_Cost As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBase5_Cost As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBase8_Cost As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBase9_Cost As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBaseline10_Cost As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBaseline7_Cost As TimeScaleValues = Nothing
            Dim Assignment_TimeScalesBaseline7_Work As TimeScaleValues = Nothing

            ' Any exception ends processing at the current period and is passed on to the caller.
            ' Cells already written keep their new values.
            Try

                ' Work and actual work are fetched unconditionally because every branch reads
                ' them. A count of 1 makes each item span one PDays unit, so item k of every
                ' series fetched with the same arguments covers the same period.
                Assignment_TimeScalesWork = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, PDays, 1)
                Assignment_TimeScalesActual_Work = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, PDays, 1)

                ' Baseline series are fetched only for baselines in use. Baselines 4 and 7 each
                ' need both a cost series and a work series, because the no-actual-work paths zero
                ' their work cells as well as their cost cells.
                If Not BS_NotUsed(4) Then Assignment_TimeScalesBase4_Cost = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, PDays, 1)
                If Not BS_NotUsed(4) Then Assignment_TimeScalesBase4_Work = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Work, PDays, 1)
                If Not BS_NotUsed(5) Then Assignment_TimeScalesBase5_Cost = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, PDays, 1)
                If Not BS_NotUsed(8) Then Assignment_TimeScalesBase8_Cost = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, PDays, 1)
                If Not BS_NotUsed(9) Then Assignment_TimeScalesBase9_Cost = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Cost, PDays, 1)
                If Not BS_NotUsed(10) Then Assignment_TimeScalesBaseline10_Cost = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Cost, PDays, 1)
                If Not BS_NotUsed(7) Then Assignment_TimeScalesBaseline7_Cost = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, PDays, 1)
                If Not BS_NotUsed(7) Then Assignment_TimeScalesBaseline7_Work = Assg_.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Work, PDays, 1)

                Dim Task_TimeScalesBase5_Cost As TimeScaleValues = Nothing
                Dim Task_TimeScalesBase4_Cost As TimeScaleValues = Nothing
                Dim Task_TimeScalesBase4_Work As TimeScaleValues = Nothing
                Dim Task_TimeScalesBase8_Cost As TimeScaleValues = Nothing
                Dim Task_TimeScalesBase9_Cost As TimeScaleValues = Nothing
                Dim Task_TimeScalesBaseline10_Cost As TimeScaleValues = Nothing
                Dim Task_TimeScalesBaseline7_Cost As TimeScaleValues = Nothing
                Dim Task_TimeScalesBaseline7_Work As TimeScaleValues = Nothing
                ' TSK_ is assigned only when AssgF20 is set, and it is dereferenced only under the
                ' same flag.
                Dim TSK_ As Microsoft.Office.Interop.MSProject.Task = Nothing

                ' i holds the number of periods in the work series and sizes the arrays declared
                ' under AssgF20.
                Dim i As Integer = Assignment_TimeScalesWork.Count

                ' The whole loop runs while holding the assignment's monitor, so other code that
                ' locks the same Assignment instance waits until every period has been processed.
                SyncLock Assg_
                    ' Task-level series are read only when AssgF20 is set; the loop later copies
                    ' each period's amounts into them.
                    If AssgF20 Then
                        TSK_ = Assg_.Task
                        If Not BS_NotUsed(5) Then Task_TimeScalesBase5_Cost = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, PDays, 1)
                        If Not BS_NotUsed(4) Then Task_TimeScalesBase4_Cost = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, PDays, 1)
                        If Not BS_NotUsed(4) Then Task_TimeScalesBase4_Work = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline4Work, PDays, 1)
                        If Not BS_NotUsed(8) Then Task_TimeScalesBase8_Cost = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, PDays, 1)
                        If Not BS_NotUsed(9) Then Task_TimeScalesBase9_Cost = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline9Cost, PDays, 1)
                        If Not BS_NotUsed(10) Then Task_TimeScalesBaseline10_Cost = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline10Cost, PDays, 1)
                        ' The task's baseline 7 cost and work series are fetched without a
                        ' BS_NotUsed check. The zeroing of task baseline 7 work further down is
                        ' guarded only by the baseline 4 flag, so it depends on this series
                        ' existing.
                        Task_TimeScalesBaseline7_Cost = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, PDays, 1)
                        Task_TimeScalesBaseline7_Work = TSK_.TimeScaleData(start, finish, PjTaskTimescaledData.pjTaskTimescaledBaseline7Work, PDays, 1)

                        Dim BCWS_Fact_IN_Value(i) As Double
                        Dim BCWP_Fact_IN_Value(i) As Double
                        Dim BCTP_PLAN_Value(i) As Double
                        Dim BCWP_PLAN_Value(i) As Double
                        Dim PAID_Fact_IN_Value(i) As Double
                        Dim ACTUAL_Fact_IN_Value(i) As Double
                    End If

                    Dim k As Integer
                    ' Both are Object because timescale cell values need not be numeric, and the
                    ' arithmetic on them is late-bound.
                    Dim ActualWorkV As Object
                    Dim AssignmentValuesWork As Object

                    ' TimeScaleValues is 1-based, so k runs from 1 to Count. The same k indexes
                    ' every other series because they were all fetched with identical start,
                    ' finish and unit.
                    For k = 1 To Assignment_TimeScalesWork.Count
                        AssignmentValuesWork = (Assignment_TimeScalesWork(k).Value)
                        ' A period whose work value is not numeric is skipped entirely: no
                        ' baseline cell is touched and nothing is copied to the task.
                        If IsNumeric(AssignmentValuesWork) Then

                            ' A zero-work period skips the rate branches and goes to the Else that
                            ' zeroes every computed amount and every in-use baseline cost cell.
                            If Not AssignmentValuesWork = 0 Then
                                ' The running total includes only the raw cell values; the
                                ' final-period correction below changes AssignmentValuesWork but
                                ' not _SumWork.
                                _SumWork += AssignmentValuesWork

                                ' The correction applies to the period whose end date falls on the
                                ' day after the assignment's finish date; with daily periods, that
                                ' is the day containing the finish. Example: periods of 2.4, 2.4
                                ' and 2.4 sum to 7.2, and if Assg_.Work is 7.5 the last period's
                                ' value becomes 2.4 + 0.3 = 2.7, which all of its costs then use.
                                If CDate(Assignment_TimeScalesWork(k).EndDate).Date = CDate(Assg_.Finish).AddDays(1).Date Then

                                    ' No adjustment is made when the assignment total already
                                    ' equals the summed periods.
                                    If Not Assg_.Work.Equals(_SumWork) Then
                                        AssignmentValuesWork += (Assg_.Work - _SumWork)
                                    End If

                                End If

                                ' Four exclusive cases follow. AssgF20, or TskF14 with TskF15,
                                ' computes baselines 5, 8, 4 and 7, plus 9 and 10 when AssgF20 is
                                ' set. TskF14 or AssgF14 alone computes 5 and 4. TskF15 alone
                                ' computes 8 and 7. Otherwise every baseline cost is zeroed. In
                                ' each case, the cells of baselines that are not computed are set
                                ' to zero.
                                If AssgF20 OrElse (TskF14 AndAlso TskF15) Then

                                    ' Planned amounts are the rate times the possibly corrected
                                    ' period work; for example, a rate of 10 on 2.7 gives 27. The
                                    ' ByRef outputs are updated even when the matching baseline is
                                    ' switched off.
                                    BS5_PLAN_IN_Value = BS5_PLAN_IN_Rate * AssignmentValuesWork
                                    BS8_PLAN_Value = BS8_PLAN_IN_Rate * AssignmentValuesWork
                                    BS10_PAID_Value = BS10_PAID_Rate * AssignmentValuesWork
                                    BS9_ACT_Value = BS9_ACT_Rate * AssignmentValuesWork

                                    ' Each assignment cell is written only when its current Value
                                    ' does not compare Equal to the new amount, so unchanged
                                    ' periods are not rewritten.
                                    If Not BS_NotUsed(5) AndAlso Not Assignment_TimeScalesBase5_Cost(k).Value.Equals(BS5_PLAN_IN_Value) Then
                                        Assignment_TimeScalesBase5_Cost(k).Value = BS5_PLAN_IN_Value
                                    End If

                                    If Not BS_NotUsed(8) AndAlso Not Assignment_TimeScalesBase8_Cost(k).Value.Equals(BS8_PLAN_Value) Then
                                        Assignment_TimeScalesBase8_Cost(k).Value = BS8_PLAN_Value
                                    End If

                                    ' Baselines 9 and 10 get computed amounts only under AssgF20.
                                    ' In the TskF14-with-TskF15 case their cells are cleared
                                    ' instead, while the ByRef BS9 and BS10 values still hold the
                                    ' computed amounts.
                                    If AssgF20 Then

                                        If Not BS_NotUsed(9) AndAlso Not Assignment_TimeScalesBase9_Cost(k).Value.Equals(BS9_ACT_Value) Then
                                            Assignment_TimeScalesBase9_Cost(k).Value = BS9_ACT_Value
                                        End If

                                        If Not BS_NotUsed(10) AndAlso Not Assignment_TimeScalesBaseline10_Cost(k).Value.Equals(BS10_PAID_Value) Then
                                            Assignment_TimeScalesBaseline10_Cost(k).Value = BS10_PAID_Value
                                        End If

                                    Else

                                        If Not BS_NotUsed(9) AndAlso Not Assignment_TimeScalesBase9_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBase9_Cost(k).Value = 0
                                        End If

                                        If Not BS_NotUsed(10) AndAlso Not Assignment_TimeScalesBaseline10_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBaseline10_Cost(k).Value = 0
                                        End If
                                    End If

                                    ' Actual work is handled apart from planned work. A period can
                                    ' have planned work but no numeric actual work, and then the
                                    ' Else below zeroes the fact-based baselines for that period.
                                    ActualWorkV = (Assignment_TimeScalesActual_Work(k).Value)
                                    If IsNumeric(ActualWorkV) Then
                                        ' Actual work is summed only in periods with nonzero
                                        ' planned work, so actual work in zero-work periods never
                                        ' reaches _SumActualWork.
                                        _SumActualWork += ActualWorkV

                                        ' The actual-work residual is applied to the last period
                                        ' by index, not by end date as for planned work. Example:
                                        ' actual periods of 1.5 and 1.5 with Assg_.ActualWork of
                                        ' 3.2 make the last period 1.7.
                                        If k = Assignment_TimeScalesWork.Count AndAlso Not Assg_.ActualWork.Equals(_SumActualWork) Then
                                            ActualWorkV += Assg_.ActualWork - _SumActualWork
                                        End If

                                        ' Fact amounts use the corrected actual work; for example,
                                        ' a rate of 12 on 1.7 gives 20.4.
                                        BS4_FACT_IN_Value = BS4_FACT_IN_Rate * ActualWorkV
                                        BS7_FACT_Value = BS7_FACT_Rate * ActualWorkV

                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(BS4_FACT_IN_Value) Then _
                                            Assignment_TimeScalesBase4_Cost(k).Value = BS4_FACT_IN_Value

                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(BS7_FACT_Value) Then _
                                            Assignment_TimeScalesBaseline7_Cost(k).Value = BS7_FACT_Value

                                    Else

                                        ' No numeric actual work means no fact cost, so the ByRef
                                        ' fact amounts and the baseline 4 and 7 cost cells are
                                        ' cleared.
                                        BS4_FACT_IN_Value = 0
                                        BS7_FACT_Value = 0


                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBase4_Cost(k).Value = 0.0
                                        End If

                                        ' The baseline 4 and 7 work cells are zeroed only when the
                                        ' baseline 4 work cell holds a number, and baseline 7 work
                                        ' only when baseline 7 is also in use. Unlike the cost
                                        ' cells, they are written without an Equals check.
                                        If Not BS_NotUsed(4) AndAlso IsNumeric(Assignment_TimeScalesBase4_Work(k).Value) Then
                                            Assignment_TimeScalesBase4_Work(k).Value = 0.0
                                            If Not BS_NotUsed(7) Then Assignment_TimeScalesBaseline7_Work(k).Value = 0.0
                                        End If

                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBaseline7_Cost(k).Value = 0.0
                                        End If

                                    End If

                                ElseIf TskF14 OrElse AssgF14 Then

                                    ' Only the baseline 5 planned amount is computed here; the
                                    ' BS8, BS9 and BS10 ByRef values are not reset in this case
                                    ' and keep what they last held.
                                    BS5_PLAN_IN_Value = BS5_PLAN_IN_Rate * AssignmentValuesWork

                                    If Not BS_NotUsed(5) AndAlso Not Assignment_TimeScalesBase5_Cost(k).Value.Equals(BS5_PLAN_IN_Value) Then
                                        Assignment_TimeScalesBase5_Cost(k).Value = BS5_PLAN_IN_Value
                                    End If

                                    ' Baselines 8, 9 and 10 belong to other cases, so their cells
                                    ' are cleared for this period.
                                    If Not BS_NotUsed(8) AndAlso Not Assignment_TimeScalesBase8_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBase8_Cost(k).Value = 0
                                    End If

                                    If Not BS_NotUsed(9) AndAlso Not Assignment_TimeScalesBase9_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBase9_Cost(k).Value = 0
                                    End If

                                    If Not BS_NotUsed(10) AndAlso Not Assignment_TimeScalesBaseline10_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBaseline10_Cost(k).Value = 0
                                    End If

                                    ' Actual work is summed and corrected as in the first case,
                                    ' but only the baseline 4 fact amount is computed.
                                    ActualWorkV = (Assignment_TimeScalesActual_Work(k).Value)
                                    If IsNumeric(ActualWorkV) Then
                                        _SumActualWork += ActualWorkV

                                        If k = Assignment_TimeScalesWork.Count AndAlso Not Assg_.ActualWork.Equals(_SumActualWork) Then
                                            ActualWorkV += Assg_.ActualWork - _SumActualWork
                                        End If

                                        BS4_FACT_IN_Value = BS4_FACT_IN_Rate * ActualWorkV

                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(BS4_FACT_IN_Value) Then _
                                            Assignment_TimeScalesBase4_Cost(k).Value = BS4_FACT_IN_Value

                                        ' Baseline 7 cost is cleared here rather than computed,
                                        ' and BS7_FACT_Value is left as it was.
                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBaseline7_Cost(k).Value = 0.0
                                        End If

                                    Else

                                        ' The no-actual-work handling matches the first case.
                                        BS4_FACT_IN_Value = 0
                                        BS7_FACT_Value = 0


                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBase4_Cost(k).Value = 0.0
                                        End If

                                        If Not BS_NotUsed(4) AndAlso IsNumeric(Assignment_TimeScalesBase4_Work(k).Value) Then
                                            Assignment_TimeScalesBase4_Work(k).Value = 0.0
                                            If Not BS_NotUsed(7) Then Assignment_TimeScalesBaseline7_Work(k).Value = 0.0
                                        End If

                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBaseline7_Cost(k).Value = 0.0
                                        End If

                                    End If

                                ElseIf TskF15 Then

                                    ' Only the baseline 8 planned amount is computed in this case;
                                    ' the baseline 5, 9 and 10 cells are cleared below.
                                    BS8_PLAN_Value = CDbl(BS8_PLAN_IN_Rate) * (AssignmentValuesWork)

                                    If Not BS_NotUsed(5) AndAlso Not Assignment_TimeScalesBase5_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBase5_Cost(k).Value = 0
                                    End If

                                    If Not BS_NotUsed(8) AndAlso Not Assignment_TimeScalesBase8_Cost(k).Value.Equals(BS8_PLAN_Value) Then
                                        Assignment_TimeScalesBase8_Cost(k).Value = BS8_PLAN_Value
                                    End If

                                    If Not BS_NotUsed(9) AndAlso Not Assignment_TimeScalesBase9_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBase9_Cost(k).Value = 0
                                    End If

                                    If Not BS_NotUsed(10) AndAlso Not Assignment_TimeScalesBaseline10_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBaseline10_Cost(k).Value = 0
                                    End If

                                    ' Actual work is summed and corrected as before, but only the
                                    ' baseline 7 fact amount is computed. The baseline 4 cost cell
                                    ' is cleared, and BS4_FACT_IN_Value keeps its previous value.
                                    ActualWorkV = (Assignment_TimeScalesActual_Work(k).Value)
                                    If IsNumeric(ActualWorkV) Then
                                        _SumActualWork += ActualWorkV

                                        If k = Assignment_TimeScalesWork.Count AndAlso Not Assg_.ActualWork.Equals(_SumActualWork) Then
                                            ActualWorkV += Assg_.ActualWork - _SumActualWork
                                        End If

                                        BS7_FACT_Value = BS7_FACT_Rate * ActualWorkV

                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBase4_Cost(k).Value = 0
                                        End If

                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(BS7_FACT_Value) Then _
                                        Assignment_TimeScalesBaseline7_Cost(k).Value = BS7_FACT_Value

                                    Else

                                        BS4_FACT_IN_Value = 0
                                        BS7_FACT_Value = 0


                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBase4_Cost(k).Value = 0.0
                                        End If

                                        If Not BS_NotUsed(4) AndAlso IsNumeric(Assignment_TimeScalesBase4_Work(k).Value) Then
                                            Assignment_TimeScalesBase4_Work(k).Value = 0.0
                                            If Not BS_NotUsed(7) Then Assignment_TimeScalesBaseline7_Work(k).Value = 0.0
                                        End If

                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBaseline7_Cost(k).Value = 0.0
                                        End If

                                    End If

                                Else

                                    ' No flag selects any baseline, so every planned baseline cost
                                    ' cell is cleared.
                                    If Not BS_NotUsed(5) AndAlso Not Assignment_TimeScalesBase5_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBase5_Cost(k).Value = 0
                                    End If

                                    If Not BS_NotUsed(8) AndAlso Not Assignment_TimeScalesBase8_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBase8_Cost(k).Value = 0
                                    End If

                                    If Not BS_NotUsed(9) AndAlso Not Assignment_TimeScalesBase9_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBase9_Cost(k).Value = 0
                                    End If

                                    If Not BS_NotUsed(10) AndAlso Not Assignment_TimeScalesBaseline10_Cost(k).Value.Equals(0.0) Then
                                        Assignment_TimeScalesBaseline10_Cost(k).Value = 0
                                    End If

                                    ' Actual work is still added to the running total here,
                                    ' keeping _SumActualWork complete for later periods, while
                                    ' both fact cost cells are cleared and the ByRef fact amounts
                                    ' are left as they were.
                                    ActualWorkV = (Assignment_TimeScalesActual_Work(k).Value)
                                    If IsNumeric(ActualWorkV) Then
                                        _SumActualWork += ActualWorkV

                                        If k = Assignment_TimeScalesWork.Count AndAlso Not Assg_.ActualWork.Equals(_SumActualWork) Then
                                            ActualWorkV += Assg_.ActualWork - _SumActualWork
                                        End If


                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBase4_Cost(k).Value = 0
                                        End If

                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBaseline7_Cost(k).Value = 0
                                        End If

                                    Else

                                        ' The no-actual-work handling is the same as in the other
                                        ' cases.
                                        BS4_FACT_IN_Value = 0
                                        BS7_FACT_Value = 0


                                        If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBase4_Cost(k).Value = 0.0
                                        End If

                                        If Not BS_NotUsed(4) AndAlso IsNumeric(Assignment_TimeScalesBase4_Work(k).Value) Then
                                            Assignment_TimeScalesBase4_Work(k).Value = 0.0
                                            If Not BS_NotUsed(7) Then Assignment_TimeScalesBaseline7_Work(k).Value = 0.0
                                        End If

                                        If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(0.0) Then
                                            Assignment_TimeScalesBaseline7_Cost(k).Value = 0.0
                                        End If

                                    End If

                                End If

                            Else

                                ' Zero planned work clears every ByRef amount and every in-use
                                ' baseline cost cell, so the task copy below receives zeros for
                                ' this period. The baseline 4 and 7 work cells are not touched on
                                ' this path.
                                BS4_FACT_IN_Value = 0
                                BS5_PLAN_IN_Value = 0
                                BS7_FACT_Value = 0
                                BS8_PLAN_Value = 0
                                BS9_ACT_Value = 0
                                BS10_PAID_Value = 0


                                If Not BS_NotUsed(4) AndAlso Not Assignment_TimeScalesBase4_Cost(k).Value.Equals(0.0) Then
                                    Assignment_TimeScalesBase4_Cost(k).Value = 0.0
                                End If

                                If Not BS_NotUsed(5) AndAlso Not Assignment_TimeScalesBase5_Cost(k).Value.Equals(0.0) Then
                                    Assignment_TimeScalesBase5_Cost(k).Value = 0.0
                                End If

                                If Not BS_NotUsed(7) AndAlso Not Assignment_TimeScalesBaseline7_Cost(k).Value.Equals(0.0) Then
                                    Assignment_TimeScalesBaseline7_Cost(k).Value = 0.0
                                End If

                                If Not BS_NotUsed(8) AndAlso Not Assignment_TimeScalesBase8_Cost(k).Value.Equals(0.0) Then
                                    Assignment_TimeScalesBase8_Cost(k).Value = 0.0
                                End If

                                If Not BS_NotUsed(9) AndAlso Not Assignment_TimeScalesBase9_Cost(k).Value.Equals(0.0) Then
                                    Assignment_TimeScalesBase9_Cost(k).Value = 0.0
                                End If

                                If Not BS_NotUsed(10) AndAlso Not Assignment_TimeScalesBaseline10_Cost(k).Value.Equals(0.0) Then
                                    Assignment_TimeScalesBaseline10_Cost(k).Value = 0.0
                                End If

                            End If

                            ' Task copying runs for every period with numeric work, zero or not,
                            ' and uses the ByRef amounts as they stand after this period. An
                            ' amount the chosen case did not assign still carries its earlier
                            ' value.
                            If AssgF20 Then

                                ' The task lock is taken while the assignment lock is held, so
                                ' locks here are acquired assignment first, then task. Other code
                                ' that holds both needs the same order to avoid deadlock.
                                SyncLock TSK_

                                    ' Task cells are written without comparing them to their
                                    ' current value, unlike the assignment cells.
                                    If Not BS_NotUsed(5) Then Task_TimeScalesBase5_Cost(k).Value = BS5_PLAN_IN_Value
                                    If Not BS_NotUsed(4) Then Task_TimeScalesBase4_Cost(k).Value = BS4_FACT_IN_Value
                                    If Not BS_NotUsed(8) Then Task_TimeScalesBase8_Cost(k).Value = BS8_PLAN_Value
                                    If Not BS_NotUsed(9) Then Task_TimeScalesBase9_Cost(k).Value = BS9_ACT_Value
                                    If Not BS_NotUsed(10) Then Task_TimeScalesBaseline10_Cost(k).Value = BS10_PAID_Value
                                    If Not BS_NotUsed(7) Then Task_TimeScalesBaseline7_Cost(k).Value = BS7_FACT_Value

                                    ' Inside this branch the work cell is numeric, so the test
                                    ' reduces to the period's stored work being zero. It reads the
                                    ' cell, not the corrected AssignmentValuesWork. Task baseline
                                    ' 7 work is cleared under the baseline 4 flag alone.
                                    If Not BS_NotUsed(4) AndAlso (Not IsNumeric(Assignment_TimeScalesWork(k).Value) OrElse
                                    Assignment_TimeScalesWork(k).Value.Equals(0.0)) Then
                                        Task_TimeScalesBase4_Work(k).Value = 0
                                        Task_TimeScalesBaseline7_Work(k).Value = 0.0
                                    End If

                                End SyncLock

                            End If
                        End If

                    Next
                End SyncLock


            Catch ex As Exception
                ' Throw without an operand rethrows the same exception and keeps its original
                ' stack trace.
                Throw
            End Try
        End Sub

    End Class

End Class
