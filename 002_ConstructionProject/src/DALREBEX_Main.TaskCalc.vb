' Computes and writes timescaled cost values for Microsoft Project assignments and tasks, and
' fills resource cost rate tables from a list of dated prices. The nested TaskCalc gathers the
' project's eligible tasks when it is constructed. Its WeeksTS_Calc splits a date range into a
' partial leading week, whole weeks and a trailing tail, and passes each slice to AssgCalc with
' the same ByRef accumulators. ActiveCalendarExceptions narrows the shared CurPjCalendarExceptions
' to one range, in the same dictionary shape that BScalcIfCalendarExeptionsExist takes as its
' first argument. ULTRA_SetResCostRatesTable_CD stands alone and suppresses resource change
' handling while it edits the tables.
Imports System.ComponentModel
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Interop.MSProject.Constants
Imports Microsoft.Office.Tools
Imports PMOITLib.ConstClass
Imports ixlemex.Pm.Consts
Imports PMOITLib.PropertyHelper
Imports System.Collections.Generic
Imports System.Xml
Imports System.Security
Imports System.Windows.Forms
Imports System.Globalization
Imports Microsoft.Office.Interop.MSProject.PjCustomFieldType
Imports Microsoft.Office.Interop.MSProject.PjResourceAssignmentType
Imports ixlemex
Imports Common.pmOITConst
Imports PMOITLib.Util
Imports Microsoft.Office.Interop.MSProject.PjUpdateType

Partial Public NotInheritable Class DALREBEX_Main

#Region "Тип проекта"

    Partial Private Class TaskCalc
        ''' <summary>
        ''' The project whose tasks are scanned; it is set once in the constructor.
        ''' </summary>
        Private _pj As Project
        ''' <summary>
        ''' Timescale collections, one per work series and per BS series. The Task_, Assg_ and Tsk_
        ''' groups keep separate task-level and assignment-level slots for the same series names.
        ''' </summary>
        Private Task_TimescaleWork As TimeScaleValues
        Private Task_TimescaleActualWork As TimeScaleValues
        Private Task_TimeScale_BS5_PLAN_IN As TimeScaleValues
        Private Task_TimeScale_BS4_FACT_IN As TimeScaleValues
        Private Task_TimeScale_BS4_FACT_IN_Work As TimeScaleValues
        Private Task_TimeScale_BS8_PLAN As TimeScaleValues
        Private Task_TimeScale_BS7_FACT As TimeScaleValues
        Private Task_TimeScale_BS7_FACT_Work As TimeScaleValues
        Private Task_TimeScale_BS9_PAIDIN As TimeScaleValues
        Private Task_TimeScale_BS10_PAIDOUT As TimeScaleValues
        Private Task_TimeScale_BS6_PAIDCL As TimeScaleValues

        Private Assg_Timescale_Work As TimeScaleValues
        Private Assg_Timescale_ActualWork As TimeScaleValues

        Private Assg_TimeScale_BS5_PLAN_IN As TimeScaleValues
        Private Assg_TimeScale_BS4_FACT_IN As TimeScaleValues
        Private Assg_TimeScale_BS4_FACT_IN_Work As TimeScaleValues
        Private Assg_TimeScale_BS7_FACT As TimeScaleValues
        Private Assg_TimeScale_BS7_FACT_Work As TimeScaleValues
        Private Assg_TimeScale_BS8_PLAN As TimeScaleValues
        Private Assg_TimeScale_BS9_PAIDIN As TimeScaleValues
        Private Assg_TimeScale_BS10_PAIDOUT As TimeScaleValues
        Private Assg_TimeScale_BS6_PAIDCL As TimeScaleValues

        Private Tsk_TimeScale_BS5_PLAN_IN As TimeScaleValues
        Private Tsk_TimeScale_BS4_FACT_IN As TimeScaleValues
        Private Tsk_TimeScale_BS4_FACT_IN_Work As TimeScaleValues
        Private Tsk_TimeScale_BS7_FACT As TimeScaleValues
        Private Tsk_TimeScale_BS7_FACT_Work As TimeScaleValues
        Private Tsk_TimeScale_BS8_PLAN As TimeScaleValues
        Private Tsk_TimeScale_BS9_ACT As TimeScaleValues
        Private Tsk_TimeScale_BS10_PAID As TimeScaleValues
        Private Tsk_TimeScale_BS6_PAIDCL As TimeScaleValues

        ''' <summary>
        ''' Sized for indices 0 to 10, but the constructor replaces it with the caller's array. Both
        ''' then share one instance, and its length is whatever the caller passed.
        ''' </summary>
        Private BS_NotUsed(10) As Boolean
        ''' <summary>
        ''' Environment.ProcessorCount is converted implicitly to Byte on return.
        ''' </summary>
        Public ReadOnly Property MaxThreadAllowed As Byte
            Get
                Return Environment.ProcessorCount
            End Get
        End Property

        ''' <summary>
        ''' Filled only by the constructor, with the tasks that pass its filter.
        ''' </summary>
        Private ALLcpTasks As New List(Of Task)

        Private Is_pjEnterprise As Boolean = False
        Private PDays As PjTimescaleUnit = PjTimescaleUnit.pjTimescaleDays
        Private _logger As SimpleLogger

        ''' <summary>
        ''' Keeps a task only if it is active, is not a subproject placeholder, has a parent whose
        ''' id equals the project ID, is not external, is not a summary and is not manually
        ''' scheduled. A task without a parent fails the Parent?.id comparison and is not added.
        ''' </summary>
        Sub New(pj As Project, BSNotUsed() As Boolean)
            BS_NotUsed = BSNotUsed
            _pj = pj
            For Each T As Task In pj.Tasks
                If T?.Active AndAlso String.IsNullOrEmpty(T.Subproject) AndAlso
                    T.Parent?.id = pj.ID AndAlso Not T.ExternalTask AndAlso
                   Not T.Summary AndAlso Not T.Manual Then

                    ALLcpTasks.Add(T)
                End If
            Next
            ' Checked-out and read-only enterprise projects both count as enterprise. Only in that
            ' case is the resource field c_IsContractor resolved to its field constant and stored
            ' in SubCntField.
            Is_pjEnterprise = pj.Type = PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse
                              pj.Type = PjProjectType.pjProjectTypeEnterpriseReadOnly
            If Is_pjEnterprise Then
                SubCntField = pj.Application.FieldNameToFieldConstant("c_IsContractor", PjFieldType.pjResource)
            End If

        End Sub

#Region "ManageAssgTimeScaledData Weeks_TS_Calc"
        ''' <summary>
        ''' Splits the range into up to three slices, so that only the partial weeks at either end
        ''' are read at day granularity and the rest is read at week granularity. The same ByRef
        ''' totals are passed to every AssgCalc call.
        ''' </summary>
        Private Sub WeeksTS_Calc(Assg_ As Assignment, start As DateTime, finish As DateTime, ByRef _SumWork As Double, ByRef _SumActualWork As Double, AssgF20 As Boolean, TskF14 As Boolean, TskF15 As Boolean, AssgF14 As Boolean, ByRef BS5_PLAN_IN_Value As Double, ByRef BS5_PLAN_IN_Rate As Double, ByRef BS8_PLAN_Value As Double, ByRef BS8_PLAN_IN_Rate As Double, ByRef BS10_PAID_Value As Double, ByRef BS10_PAID_Rate As Double, ByRef BS9_ACT_Value As Double, ByRef BS9_ACT_Rate As Double, ByRef BS4_FACT_IN_Value As Double, ByRef BS4_FACT_IN_Rate As Double, ByRef BS7_FACT_Value As Double, ByRef BS7_FACT_Rate As Double, BS_NotUsed As Boolean())
            Try
                Dim pstart As Date = start
                Dim pfinish As Date = finish
                Dim weekLast As Date
                ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so 1 means the range already
                ' starts on a Monday.
                Dim weekDayOfStart As Short = pstart.DayOfWeek


                ' Example: a Wednesday start (3) adds 7 - 3 = 4 days, so the first slice runs from
                ' Wednesday to Sunday at day scale and the next slice starts on Monday. A Sunday
                ' start (0) adds 0 days, which gives a one-day slice.
                If weekDayOfStart <> 1 Then
                    'есть начало с середины недели, отсчитываем до следующего конца недели
                    Dim weekFirst = pstart.AddDays(IIf(weekDayOfStart = DayOfWeek.Sunday, 0, 7 - weekDayOfStart))
                    Call AssgCalc(Assg_, pstart, weekFirst, PjTimescaleUnit.pjTimescaleDays, _SumWork, _SumActualWork, AssgF20, TskF14, TskF15, AssgF14, BS5_PLAN_IN_Value, BS5_PLAN_IN_Rate, BS8_PLAN_Value, BS8_PLAN_IN_Rate, BS10_PAID_Value, BS10_PAID_Rate, BS9_ACT_Value, BS9_ACT_Rate, BS4_FACT_IN_Value, BS4_FACT_IN_Rate, BS7_FACT_Value, BS7_FACT_Rate, BS_NotUsed)
                    pstart = weekFirst.AddDays(+1)
                End If
                'с момента первого понедельника считаем количество целых недель
                weekLast = pstart.AddDays(((pfinish - pstart).Days \ 7) * 7)
                ' Whole weeks are counted from the Monday using integer division. If finish is 17
                ' days after it, 17 \ 7 = 2, so weekLast is 14 days on: this slice covers two
                ' weeks and the remaining 3 days go to the tail.
                If (weekLast - pstart).Days > 0 Then
                    'есть целые недели
                    Call AssgCalc(Assg_, pstart, weekLast, PjTimescaleUnit.pjTimescaleWeeks, _SumWork, _SumActualWork, AssgF20, TskF14, TskF15, AssgF14, BS5_PLAN_IN_Value, BS5_PLAN_IN_Rate, BS8_PLAN_Value, BS8_PLAN_IN_Rate, BS10_PAID_Value, BS10_PAID_Rate, BS9_ACT_Value, BS9_ACT_Rate, BS4_FACT_IN_Value, BS4_FACT_IN_Rate, BS7_FACT_Value, BS7_FACT_Rate, BS_NotUsed)
                End If
                ' The tail starts at weekLast itself, the same date that ended the weeks slice. If
                ' the range ends before the Monday, the difference is negative and \ truncates it
                ' to 0, so weekLast equals pstart and both this slice and the weeks slice are
                ' skipped.
                If (pfinish - weekLast).Days > 0 Then
                    'после последнего понедельника остался "хвостик"
                    Call AssgCalc(Assg_, weekLast, pfinish, PjTimescaleUnit.pjTimescaleDays, _SumWork, _SumActualWork, AssgF20, TskF14, TskF15, AssgF14, BS5_PLAN_IN_Value, BS5_PLAN_IN_Rate, BS8_PLAN_Value, BS8_PLAN_IN_Rate, BS10_PAID_Value, BS10_PAID_Rate, BS9_ACT_Value, BS9_ACT_Rate, BS4_FACT_IN_Value, BS4_FACT_IN_Rate, BS7_FACT_Value, BS7_FACT_Rate, BS_NotUsed)
                End If
            Catch ex As Exception
                Throw
            End Try
        End Sub

#End Region
    End Class
#End Region


#Region "Scales - Smeta+Plan"
    '*****************************************************************************************************************************************************
    '************************************************ELEMENTARY FUNCTIONS WITH TASK OR ASSG TIMESCALES*****************************************************
    '*****************************************************************************************************************************************************

    Private Shared Function ActiveCalendarExceptions(st As DateTime, fn As DateTime) As SortedDictionary(Of DateTime, Boolean)
        ' Returns the exceptions whose dates fall in [st, fn). It returns Nothing when the source
        ' is Nothing or when no date falls in range, because the dictionary is created only on the
        ' first match. Stopping at the first key at or after fn relies on the source being
        ' enumerated in ascending date order.
        Dim result As SortedDictionary(Of DateTime, Boolean) = Nothing
        If CurPjCalendarExceptions Is Nothing Then
            Return Nothing
        End If
        For Each calEx As KeyValuePair(Of DateTime, Boolean) In CurPjCalendarExceptions
            If calEx.Key >= fn Then
                Return result
            End If
            If calEx.Key >= st Then
                If result Is Nothing Then
                    result = New SortedDictionary(Of DateTime, Boolean)
                End If
                ' The guard keeps Add from throwing on a repeated date; the first value seen for a
                ' date wins.
                If Not result.ContainsKey(calEx.Key) Then
                    result.Add(calEx.Key, calEx.Value)
                End If
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Adjusts one BS total for the calendar exceptions inside the range and rewrites the daily
    ''' values on the affected days. AssgBSitemOutValue is first set to the uncorrected BSValue, so
    ''' it keeps that value if a later step fails. Any exception is logged at Debug level and not
    ''' rethrown.
    ''' </summary>
    Private Shared Sub BScalcIfCalendarExeptionsExist(activeCalexs As SortedDictionary(Of DateTime, Boolean), Assg_ As Assignment, pstart As DateTime, pfinish As DateTime, AssgBStsdType As PjAssignmentTimescaledData, TaskBStsdType As PjTaskTimescaledData, Assg_Timescale_WorkValue As Double, BSRate As Double, BSValue As Double, AssgBSitemOutValue As TimeScaleValue, Optional TaskBSitemOutValue As TimeScaleValue = Nothing)
        Try
            Dim workTsv As TimeScaleValues = Assg_.TimeScaleData(pstart, pfinish, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, PjTimescaleUnit.pjTimescaleDays, 1)
            AssgBSitemOutValue.Value = BSValue
            Dim assgBsTsv As TimeScaleValues = Assg_.TimeScaleData(pstart, pfinish, AssgBStsdType, PjTimescaleUnit.pjTimescaleDays, 1)
            Dim taskBsTsv As TimeScaleValues = Assg_.Task.TimeScaleData(pstart, pfinish, TaskBStsdType, PjTimescaleUnit.pjTimescaleDays, 1)
            Dim changedDays As New SortedDictionary(Of DateTime, KeyValuePair(Of Integer, Boolean))

            For Each calEx As KeyValuePair(Of DateTime, Boolean) In activeCalexs
                ' Timescale collections are 1-based with one item per day from pstart, so an
                ' exception two days after pstart maps to index 3.
                Dim dayIndex As Short = CShort((calEx.Key - pstart).Days + 1)
                Dim bsValueOfDay As Object = assgBsTsv(dayIndex).Value
                Dim workOfDay As Object = workTsv(dayIndex).Value
                ' A True exception with work but a zero BS value marks the day to receive cost. A
                ' False exception with no numeric work but a positive BS value marks the day to be
                ' cleared. Other days are left unchanged.
                If calEx.Value Then
                    If IsNumeric(bsValueOfDay) AndAlso IsNumeric(workOfDay) AndAlso workOfDay > 0 AndAlso bsValueOfDay = 0.0 Then
                        If changedDays.ContainsKey(calEx.Key) Then
                            changedDays(calEx.Key) = New KeyValuePair(Of Integer, Boolean)(dayIndex, True)
                        Else
                            changedDays.Add(calEx.Key, New KeyValuePair(Of Integer, Boolean)(dayIndex, True))
                        End If
                    End If
                ElseIf Not IsNumeric(workOfDay) AndAlso IsNumeric(bsValueOfDay) AndAlso bsValueOfDay > 0.0 Then
                    If changedDays.ContainsKey(calEx.Key) Then
                        changedDays(calEx.Key) = New KeyValuePair(Of Integer, Boolean)(dayIndex, False)
                    Else
                        changedDays.Add(calEx.Key, New KeyValuePair(Of Integer, Boolean)(dayIndex, False))
                    End If
                End If
            Next

            ' DateDifference returns working minutes, so dividing by 60 times HoursPerDay and
            ' rounding gives the number of working days in the range.
            Dim workDays As Object = Math.Round(CurPj.Application.DateDifference(pstart, pfinish) / (60 * CurPj.HoursPerDay), 0)
            ' Each day marked to fill subtracts one and each day marked to clear adds one.
            Dim exceptionBalance As Integer = 0
            For Each changed As KeyValuePair(Of DateTime, KeyValuePair(Of Integer, Boolean)) In changedDays
                If changed.Value.Value Then
                    exceptionBalance -= 1
                Else
                    exceptionBalance += 1
                End If
            Next

            ' Example: BSRate 100, one day to fill (balance -1), Assg_Timescale_WorkValue 40 and 5
            ' working days give 100 * -1 * 40 / 5 = -800, so the total becomes BSValue - 800.
            Dim correction As Object = BSRate * exceptionBalance * Assg_Timescale_WorkValue / workDays
            AssgBSitemOutValue.Value = BSValue + correction
            ' The task-level total and daily values are written only when a task output item is
            ' passed.
            If TaskBSitemOutValue IsNot Nothing Then
                TaskBSitemOutValue.Value = BSValue + correction
            End If

            ' Filled days get that day's work multiplied by BSRate; cleared days get 0.
            For Each changed As KeyValuePair(Of DateTime, KeyValuePair(Of Integer, Boolean)) In changedDays
                If changed.Value.Value Then
                    Dim newValue As Double = workTsv(changed.Value.Key).Value * BSRate
                    assgBsTsv(changed.Value.Key).Value = newValue
                    If TaskBSitemOutValue IsNot Nothing Then
                        taskBsTsv(changed.Value.Key).Value = newValue
                    End If
                Else
                    assgBsTsv(changed.Value.Key).Value = 0.0
                    If TaskBSitemOutValue IsNot Nothing Then
                        taskBsTsv(changed.Value.Key).Value = 0.0
                    End If
                End If
            Next
        Catch ex As Exception
            GlobalLogger.Log(String.Format("ERROR recalculating calendar exception timescaledata for assignmentUniqueId  = '{0}' task {1}, resource {2}, --> '{3}'", Assg_.UniqueID, Assg_.TaskName, Assg_.ResourceName, ex.Message), String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Loads dated prices from Scales into cost rate tables 3 and 4 of the resource. A table that
    ''' already holds a non-zero rate is left alone unless OverwriteExisting is set.
    ''' </summary>
    Public Shared Sub ULTRA_SetResCostRatesTable_CD(res As Resource, Scales As BindingList(Of PmScaleRascenka), Optional OverwriteExisting As Boolean = False)
        Dim bAWE As Boolean
        ' The handler flag is switched off only if it was on, and it is switched back on at the
        ' end. The outer Catch swallows errors, so the restore is always reached.
        bAWE = DALREBEX_Handlers.ResBeforeChangeEventAllow
        If bAWE Then DALREBEX_Handlers.ResBeforeChangeEventAllow = False
        Try
            Dim Op3 As PayRates = res.CostRateTables(3).PayRates
            Dim Op4 As PayRates = res.CostRateTables(4).PayRates
            ' A table counts as unset when it has exactly one rate whose text starts with "0".
            If (Op3.Count = 1 AndAlso Op3(1).StandardRate.ToString.StartsWith("0")) OrElse OverwriteExisting Then

                ' Rates are deleted from the last index down so the remaining indices don't shift.
                ' The first row is kept and overwritten below rather than deleted.
                For i = res.CostRateTables(3).PayRates.Count To 2 Step -1
                    res.CostRateTables(3).PayRates(i).Delete()
                Next
                With res.CostRateTables(3).PayRates
                    ' Scales is walked from its last index down to 0. Example with three entries:
                    ' indices 2 and 1 are added with their Start dates, then index 0 replaces the
                    ' first row's standard rate. A failing entry is skipped without stopping the
                    ' loop.
                    For iDate = Scales.Count - 1 To 0 Step -1 'от старых к новым
                        Try
                            If iDate = 0 Then
                                .Item(1).StandardRate = Scales(0).PlanCost_IN
                            Else
                                .Add(Scales(iDate).Start, Scales(iDate).PlanCost_IN)
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                End With
            End If

            ' Table 4 follows the same steps using SmetaPrice_OUT, and the rates it adds pass 0
            ' for both overtime and per-use cost.
            If (Op4.Count = 1 AndAlso Op4(1).StandardRate.ToString.StartsWith("0")) OrElse OverwriteExisting Then
                For i = Op4.Count To 2 Step -1
                    Op4.Item(i).Delete()
                Next
                With res.CostRateTables(4).PayRates
                    For iDate = Scales.Count - 1 To 0 Step -1 'от старых к новым
                        Try
                            If iDate = 0 Then
                                .Item(1).StandardRate = Scales(0).SmetaPrice_OUT
                            Else
                                .Add(Scales(iDate).Start, Scales(iDate).SmetaPrice_OUT, 0, 0)
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                End With
            End If
        Catch ex As Exception
        End Try

        If bAWE Then DALREBEX_Handlers.ResBeforeChangeEventAllow = True
    End Sub


#End Region


End Class
