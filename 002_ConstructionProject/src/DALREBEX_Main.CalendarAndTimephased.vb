' Reads Microsoft Project data through COM interop and turns it into plain .NET values for
' calculation. CheckCalendarExceptions expands each recurring exception on the project calendar
' into single dates and stores them in the shared CurPjCalendarExceptions map. That map holds only
' the result of the last call, so it has to be rebuilt for each project before anything reads it.
' GetUsedBaselines flags baselines from summary-task cost fields, and GetAsgTS_work turns daily
' timescaled work into runs of equal days. IsWorkingDay checks both the project and task
' calendars, Set_OCLookUpTables makes sure four task outline codes exist, and WeeksTS_Calc splits
' a date range into day and week pieces for AssgCalc.
Imports Microsoft.Office.Interop.MSProject
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports PMO_Constants.Project_Fields
Imports PMO_Constants
Imports TPExchangeAPI.ProjectCalculation
Imports Common = PMO_Constants.Common_Constants
Imports MSP_Calendar = PMO_Constants.MSProject_constants.Calendars
Imports MSP_Resource = PMO_Constants.MSProject_constants.Resources

Partial Public NotInheritable Class DALREBEX_Main
    ''' <summary>
    ''' Sorted by date; the value is True when the exception's first shift start is not "0". It is
    ''' Nothing, not empty, when the project calendar has no exceptions, so readers must check for
    ''' Nothing first.
    ''' </summary>
    Public Shared CurPjCalendarExceptions As SortedDictionary(Of DateTime, Boolean)

    ''' <summary>
    ''' Each exception is expanded by its recurrence type into concrete dates up to the project
    ''' finish. When several exceptions hit the same date, the one that comes later in
    ''' pj.Calendar.Exceptions wins, because existing keys are overwritten rather than skipped.
    ''' </summary>
    Private Shared Sub CheckCalendarExceptions(pj As MSProject.Project)
        ' Setting the field to Nothing here clears any map left from an earlier project.
        If (pj.Calendar.Exceptions.Count = 0) Then
            CurPjCalendarExceptions = Nothing
            Exit Sub
        End If
        CurPjCalendarExceptions = New SortedDictionary(Of Date, Boolean)
        ' Exception types not matched below add nothing to the map.
        For Each cal_exep As MSProject.CalendarException In pj.Calendar.Exceptions
            Select Case cal_exep.Type
                Case PjExceptionType.pjDaily
                    Dim st As DateTime = cal_exep.Start
                    ' One flag per exception applies to every date it produces, so a working
                    ' exception and a nonworking one differ only in this value.
                    Dim IsWork As Boolean = cal_exep.Shift1.Start <> "0"

                    ' Only days inside the project's start and finish are recorded. Days
                    ' before the start are skipped, and the first day past the finish ends the loop.
                    For i As Integer = 0 To cal_exep.Occurrences - 1
                        st = CDate(cal_exep.Start).AddDays(i)
                        If st >= pj.Start AndAlso st <= pj.Finish Then
                            If CurPjCalendarExceptions.ContainsKey(st) Then
                                CurPjCalendarExceptions(st) = IsWork
                            Else
                                CurPjCalendarExceptions.Add(st, IsWork)
                            End If
                        ElseIf st > pj.Finish Then
                            Exit For
                        End If
                    Next
                Case PjExceptionType.pjWeekly
                    Dim st As DateTime = cal_exep.Start

                    ' The DaysOfWeek integer becomes a bit array, low bit first, so daysofweek(n)
                    ' tests bit n of that mask.
                    Dim daysofweek As New System.Collections.BitArray({cal_exep.DaysOfWeek})
                    Dim IsWork As Boolean = cal_exep.Shift1.Start <> "0"

                    ' i takes the values 0, Period, 2*Period and so on, Occurrences times in all.
                    ' For example, Period 2 and Occurrences 3 give i = 0, 2, 4, and because the
                    ' date offset below is 7*i days, these are weeks 0, 2 and 4 from the start.
                    For i As Integer = 0 To (cal_exep.Occurrences - 1) * cal_exep.Period Step cal_exep.Period
                        If st <= pj.Finish Then
                            For n As Integer = 0 To 6
                                If daysofweek(n) Then
                                    ' Bit 0 maps to weekday 6 in DayOfWeek numbering, and any
                                    ' other bit n maps to weekday n. The Mod 7 term moves forward
                                    ' from the start's weekday to that weekday. For example, a
                                    ' Wednesday start (3) and n = 1 give (1 - 3 + 7) Mod 7 = 5,
                                    ' which is the following Monday.
                                    Dim st2 As DateTime = st.AddDays(7 * i + ((IIf(n = 0, 6, n) - st.DayOfWeek + 7) Mod 7))
                                    If st2 > pj.Finish Then
                                        ' Exit Select stops the whole weekly expansion for this
                                        ' exception at the first date past the finish. The outer
                                        ' For Each then goes on with the next exception.
                                        Exit Select
                                    ElseIf CurPjCalendarExceptions.ContainsKey(st2) Then
                                        CurPjCalendarExceptions(st2) = IsWork
                                    Else
                                        CurPjCalendarExceptions.Add(st2, IsWork)
                                    End If
                                End If
                            Next
                        Else
                            Exit For
                        End If
                    Next
                Case PjExceptionType.pjMonthlyMonthDay
                    Dim st As DateTime = cal_exep.Start
                    ' The first of the start month is the anchor, so adding i months never drifts
                    ' the way repeated AddMonths on a day-31 date would.
                    Dim st2 As New DateTime(st.Year, st.Month, 1)
                    Dim IsWork As Boolean = cal_exep.Shift1.Start <> "0"

                    ' i counts months here, stepping by Period, so Period 3 with Occurrences 4
                    ' gives months 0, 3, 6 and 9 after the start month.
                    For i As Integer = 0 To (cal_exep.Occurrences - 1) * cal_exep.Period Step cal_exep.Period
                        If st <= pj.Finish Then
                            ' A MonthDay past the month's end is held to the month's last day,
                            ' so 31 in a 30-day month gives the 30th.
                            st2 = New DateTime(st.Year, st.Month, 1).AddMonths(i)
                            st2 = st2.AddDays(Math.Min(CInt(cal_exep.MonthDay), DateTime.DaysInMonth(st2.Year, st2.Month)) - 1)
                            ' In the first month, the target day can fall before the exception
                            ' start. For example, a start of 15 January with MonthDay 10 gives 10
                            ' January, and that date is skipped.
                            If st2 >= st Then
                                If st2 > pj.Finish Then Exit For
                                If CurPjCalendarExceptions.ContainsKey(st2) Then
                                    CurPjCalendarExceptions(st2) = IsWork
                                Else
                                    CurPjCalendarExceptions.Add(st2, IsWork)
                                End If
                            End If
                        Else
                            Exit For
                        End If
                    Next

                Case PjExceptionType.pjMonthlyPositional
                    Dim st As DateTime = cal_exep.Start
                    Dim st2 As New Date(st.Year, st.Month, 1)
                    Dim IsWork As Boolean = cal_exep.Shift1.Start <> "0"
                    ' Turns the MonthItem enum into a day offset from the Sunday that the
                    ' alignment below produces, with Sunday itself mapped to 7.
                    Dim Week_adj As Short = IIf(cal_exep.MonthItem = PjExceptionItem.pjItemSunday, 7, cal_exep.MonthItem - 3)

                    For i As Integer = 0 To (cal_exep.Occurrences - 1) * cal_exep.Period Step cal_exep.Period
                        If st <= pj.Finish Then
                            Dim st3 As DateTime = st2.AddMonths(i)

                            ' Moves st3 to a Sunday. If the 1st is a weekday, it steps back to the
                            ' Sunday before it, so a Wednesday 1st goes back 3 days. If the 1st is
                            ' a Saturday, it steps forward 1 day, and a Sunday 1st stays where it
                            ' is.
                            If st3.DayOfWeek = DayOfWeek.Saturday OrElse st3.DayOfWeek = DayOfWeek.Sunday Then
                                st3 = st3.AddDays(7 - IIf(st3.DayOfWeek = DayOfWeek.Sunday, 7, st3.DayOfWeek))
                            Else
                                st3 = st3.AddDays(-st3.DayOfWeek)
                            End If
                            ' Adds whole weeks for MonthPosition plus the weekday offset, counted
                            ' from the aligned Sunday.
                            st3 = st3.AddDays(CInt(cal_exep.MonthPosition * 7 + Week_adj))
                            ' For the last position, the computed date can spill into the next
                            ' month. Stepping back one week returns it to the last matching
                            ' weekday of the target month.
                            If cal_exep.MonthPosition = PjExceptionPosition.pjLast Then
                                If st3.Month <> st2.AddMonths(i).Month Then st3 = st3.AddDays(-7)
                            End If

                            If st3 >= st Then
                                If st3 > pj.Finish Then Exit For
                                If CurPjCalendarExceptions.ContainsKey(st3) Then
                                    CurPjCalendarExceptions(st3) = IsWork
                                Else
                                    CurPjCalendarExceptions.Add(st3, IsWork)
                                End If
                            End If
                        Else
                            Exit For
                        End If
                    Next

                Case PjExceptionType.pjYearlyMonthDay
                    Dim st As DateTime = cal_exep.Start
                    Dim IsWork As Boolean = cal_exep.Shift1.Start <> "0"

                    For i As Integer = 0 To cal_exep.Occurrences - 1
                        ' Each occurrence is recomputed from the original start, not from the
                        ' previous result. A 29 February start therefore becomes 28 February in
                        ' non-leap years through DateTime.AddYears, and later leap years get the
                        ' 29th again.
                        st = CDate(cal_exep.Start).AddYears(i)
                        If st <= pj.Finish Then
                            If CurPjCalendarExceptions.ContainsKey(st) Then
                                CurPjCalendarExceptions(st) = IsWork
                            Else
                                CurPjCalendarExceptions.Add(st, IsWork)
                            End If
                        Else
                            Exit For
                        End If
                    Next

                Case PjExceptionType.pjYearlyPositional
                    Dim st As DateTime = cal_exep.Start
                    ' Starting from 1 January and adding Month - 1 months gives the first of the
                    ' target month in each year; the same weekday alignment as the monthly
                    ' positional case then follows.
                    Dim st2 As New Date(st.Year, 1, 1)
                    Dim Week_adj As Short = IIf(cal_exep.MonthItem = PjExceptionItem.pjItemSunday, 7, cal_exep.MonthItem - 3)
                    Dim IsWork As Boolean = cal_exep.Shift1.Start <> "0"
                    For i As Integer = 0 To cal_exep.Occurrences - 1
                        Dim st3 As DateTime = st2.AddYears(i).AddMonths(cal_exep.Month - 1)
                        st = st3
                        If st.DayOfWeek = DayOfWeek.Saturday OrElse st.DayOfWeek = DayOfWeek.Sunday Then
                            st = st.AddDays(7 - IIf(st.DayOfWeek = DayOfWeek.Sunday, 7, st.DayOfWeek))
                        Else
                            st = st.AddDays(-st.DayOfWeek)
                        End If
                        st = st.AddDays(cal_exep.MonthPosition * 7 + Week_adj)
                        ' st3 still holds the first of the target month, so a last-position date
                        ' that spilled into the next month is pulled back one week.
                        If cal_exep.MonthPosition = PjExceptionPosition.pjLast Then If st.Month <> st3.Month Then st = st.AddDays(-7)

                        ' Yearly positional dates are limited only by the project finish; dates
                        ' before the exception or project start are still recorded.
                        If st <= pj.Finish Then
                            If CurPjCalendarExceptions.ContainsKey(st) Then
                                CurPjCalendarExceptions(st) = IsWork
                            Else
                                CurPjCalendarExceptions.Add(st, IsWork)
                            End If
                        Else
                            Exit For
                        End If
                    Next
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Returns eleven flags indexed by baseline number, where True means the baseline is treated as
    ''' unused. Indices 0 to 3 are never set and stay False.
    ''' </summary>
    Private Shared Function GetUsedBaselines(pj As MSProject.Project) As Boolean()
        Dim BS_NotUsed(10) As Boolean

        Try
            ' Flags 4 and 7 reuse the cost fields of flags 5 and 8. They are also marked unused
            ' when the summary task has no percent complete, so these two are dropped for projects
            ' that have not started.
            BS_NotUsed(4) = pj.ProjectSummaryTask.Cost5.Equals(0.0) OrElse pj.ProjectSummaryTask.PercentComplete.Equals(0)
            BS_NotUsed(5) = pj.ProjectSummaryTask.Cost5.Equals(0.0)
            BS_NotUsed(6) = pj.ProjectSummaryTask.Cost6.Equals(0.0)
            BS_NotUsed(7) = pj.ProjectSummaryTask.Cost8.Equals(0.0) OrElse pj.ProjectSummaryTask.PercentComplete.Equals(0)
            BS_NotUsed(8) = pj.ProjectSummaryTask.Cost8.Equals(0.0)
            BS_NotUsed(9) = pj.ProjectSummaryTask.Cost9.Equals(0.0)
            BS_NotUsed(10) = pj.ProjectSummaryTask.Cost10.Equals(0.0)
        Catch ex As Exception
            ' On failure, the flags set before the exception are kept and the rest stay False
            ' (used). The error is logged only at Debug level.
            GlobalLogger.Log(String.Format("ERROR, failed to check not used baseline '{0}', --> '{1}'", pj.Name, ex.Message),
                             String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name),
                             GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try

        Return BS_NotUsed
    End Function

    ''' <summary>
    ''' Returns runs of consecutive days that carry the same daily work, each keyed by its first day
    ''' with the run's total. For example, daily values 8, 8, 8, 4 give (day1, 24) and (day4, 4).
    ''' </summary>
    Public Shared Function GetAsgTS_work(asg As MSProject.Assignment, start As DateTime, finish As DateTime) As List(Of KeyValuePair(Of DateTime, Double))
        Dim ts_data As MSProject.TimeScaleValues = asg.TimeScaleData(start, finish, PjAssignmentTimescaledData.pjAssignmentTimescaledWork,
                                                                     PjTimescaleUnit.pjTimescaleDays, 1)
        Dim cur_data As Object
        Dim cur_date As DateTime

        Dim asg_data As New List(Of KeyValuePair(Of DateTime, Double))
        Dim last_sum, asg_sum As Double
        For i As Integer = 1 To ts_data.Count
            cur_data = ts_data(i).Value

            ' Cells without a numeric value are skipped and do not break a run. The next numeric
            ' day is still compared with the value that started the current run.
            If TypeOf cur_data Is String Then Continue For
            If Not IsNumeric(cur_data) Then Continue For
            cur_date = ts_data(i).StartDate

            ' last_sum holds the daily value that opened the current run, not the run total, so
            ' each new day is compared with that single value within 0.00001.
            If asg_data.Count = 0 OrElse Math.Abs(last_sum - cur_data) > 0.00001 Then
                asg_data.Add(New KeyValuePair(Of Date, Double)(cur_date, cur_data))
                last_sum = cur_data
            Else
                asg_data(asg_data.Count - 1) = New KeyValuePair(Of Date, Double)(asg_data(asg_data.Count - 1).Key, asg_data(asg_data.Count - 1).Value + cur_data)
            End If

            asg_sum += cur_data
        Next

        ' Any gap between the assignment's total Work and the sum of the daily cells is added to
        ' the last run. This makes the returned totals add up to asg.Work in the same units.
        If IsNumeric(asg.Work) Then
            Dim cur_check As Double = asg.Work - asg_sum
            If Math.Abs(cur_check) > 0.0000001 Then
                ' With no numeric cells in the range, the difference cannot be placed anywhere, so
                ' only a warning is logged and an empty list is returned.
                If asg_data.Any Then
                    asg_data(asg_data.Count - 1) = New KeyValuePair(Of Date, Double)(asg_data(asg_data.Count - 1).Key, asg_data(asg_data.Count - 1).Value + cur_check)
                Else
                    GlobalLogger.Log(
                        String.Format("Wrong asssinment (is out of start-finish task range) found while calculating, Task:'#{0}, {1}', Resource --> '{2}'",
                                      asg.TaskID, asg.TaskName, asg.ResourceName),
                                      $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString()}.{System.Reflection.MethodBase.GetCurrentMethod().Name}",
                                      GlobalLogger.Messages.LogLevel.Warning, Nothing)
                End If
            End If
        End If
        Return asg_data
    End Function

    ''' <summary>
    ''' A day counts as working only when both the project calendar and the task's calendar give
    ''' nonzero working time between its midnight and the next one.
    ''' </summary>
    Public Shared Function IsWorkingDay(asg As MSProject.Assignment, day As Date) As Boolean
        Dim pjTask As MSProject.Task = asg.Task
        Dim pj As MSProject.Project = pjTask.Parent

        ' Application.DateDifference measures working time between the two dates on the given
        ' calendar, so 0 means the whole day is nonworking.
        If pj.Application.DateDifference(day, day.AddDays(1), pj.Calendar) = 0 Then Return False
        If pj.Application.DateDifference(day, day.AddDays(1), pjTask.Calendar) = 0 Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Finds task outline codes 7 to 10 by field ID and creates any that are missing, leaving
    ''' existing ones untouched.
    ''' </summary>
    Private Shared Sub Set_OCLookUpTables(pj As MSProject.Project)
        Try
            Dim OC_10_ContractIN As OutlineCode = Nothing
            Dim OC_9_ContractOUT As OutlineCode = Nothing
            Dim OC_8_SubContractor As OutlineCode = Nothing
            Dim OC_7_AltWBS As OutlineCode = Nothing

            ' Only FieldID is compared, so an existing code on these fields is reused whatever its
            ' name.
            For Each _OC As OutlineCode In pj.OutlineCodes
                Select Case _OC.FieldID
                    Case PjCustomField.pjCustomTaskOutlineCode7
                        OC_7_AltWBS = _OC
                    Case MSProject.PjCustomField.pjCustomTaskOutlineCode8
                        OC_8_SubContractor = _OC
                    Case PjCustomField.pjCustomTaskOutlineCode9
                        OC_9_ContractOUT = _OC
                    Case PjCustomField.pjCustomTaskOutlineCode10
                        OC_10_ContractIN = _OC
                End Select
            Next
            'create  "OC_7_AltWBS" outline code
            If OC_7_AltWBS Is Nothing Then
                ' Each creation has its own Try with an empty Catch, so a failure on one code does
                ' not stop the others from being created.
                Try
                    OC_7_AltWBS = pj.OutlineCodes.Add(PjCustomField.pjCustomTaskOutlineCode7, My.Resources.DALREBEXLoc_strings.DALREBEX_Main_OC_7_AltWBS)
                    OC_7_AltWBS.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'nn
                    OC_7_AltWBS.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) '.
                    OC_7_AltWBS.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'nn
                    OC_7_AltWBS.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) '.
                    OC_7_AltWBS.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'nn
                    OC_7_AltWBS.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) '.
                    OC_7_AltWBS.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'nn
                    ' OnlyLookUpTableCodes False lets tasks hold values not in the lookup table.
                    OC_7_AltWBS.OnlyLookUpTableCodes = False
                    OC_7_AltWBS.SortOrder = PjListOrder.pjListOrderAscending
                Catch ex As Exception
                End Try
            End If

            'create  "OC_8_SubContractor" outline code
            If OC_8_SubContractor Is Nothing Then
                Try
                    OC_8_SubContractor = pj.OutlineCodes.Add(PjCustomField.pjCustomTaskOutlineCode8, My.Resources.DALREBEXLoc_strings.DALREBEX_Main_OC_8_SubContractor)
                    OC_8_SubContractor.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'null text
                    OC_8_SubContractor.OnlyLookUpTableCodes = False
                    OC_8_SubContractor.SortOrder = PjListOrder.pjListOrderAscending
                Catch ex As Exception
                End Try
            End If

            'create  "OC_9_ContractOUT" outline code
            If OC_9_ContractOUT Is Nothing Then
                Try
                    OC_9_ContractOUT = pj.OutlineCodes.Add(PjCustomField.pjCustomTaskOutlineCode9, My.Resources.DALREBEXLoc_strings.DALREBEX_Main_OC_9_ContractOUT)
                    OC_9_ContractOUT.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'null text
                    OC_9_ContractOUT.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'null text
                    OC_9_ContractOUT.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'null text
                    ' Codes 9 and 10 start with a single lookup entry taken from the localized
                    ' Common_No resource.
                    OC_9_ContractOUT.LookupTable.AddChild(My.Resources.strings.Common_No)
                    OC_9_ContractOUT.OnlyLookUpTableCodes = False
                    OC_9_ContractOUT.SortOrder = PjListOrder.pjListOrderAscending
                Catch ex As Exception
                End Try
            End If

            'create  "OC_10_ContractIN" outline code
            If OC_10_ContractIN Is Nothing Then
                Try
                    OC_10_ContractIN = pj.OutlineCodes.Add(PjCustomField.pjCustomTaskOutlineCode10, My.Resources.DALREBEXLoc_strings.DALREBEX_Main_OC_10_ContractIN)
                    OC_10_ContractIN.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'null text
                    OC_10_ContractIN.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'null text
                    OC_10_ContractIN.CodeMask.Add(PjCustomOutlineCodeSequence.pjCustomOutlineCodeCharacters) 'null text
                    OC_10_ContractIN.LookupTable.AddChild(My.Resources.strings.Common_No)
                    OC_10_ContractIN.OnlyLookUpTableCodes = False
                    OC_10_ContractIN.SortOrder = PjListOrder.pjListOrderAscending
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
            GlobalLogger.Log(String.Format("ERROR, failed to create Ouline Codes '{0}', --> '{1}'", pj.Name, ex.Message),
                             String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name),
                             GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Splits the range into a leading part up to Sunday, then whole weeks, then the remaining
    ''' days, and calls AssgCalc on each part. The accumulators are passed ByRef to every call, so
    ''' whatever AssgCalc writes reaches the caller. The flag parameters and BS_NotUsed are passed
    ''' through unchanged.
    ''' </summary>
    Private Shared Sub WeeksTS_Calc(Assg_ As MSProject.Assignment, start As DateTime, finish As DateTime, ByRef _SumWork As Double, ByRef _SumActualWork As Double,
                                    AssgF20 As Boolean, TskF14 As Boolean, TskF15 As Boolean, AssgF14 As Boolean,
                                    ByRef BS5_PLAN_IN_Value As Double, ByRef BS5_PLAN_IN_Rate As Double,
                                    ByRef BS8_PLAN_Value As Double, ByRef BS8_PLAN_IN_Rate As Double,
                                    ByRef BS10_PAID_Value As Double, ByRef BS10_PAID_Rate As Double,
                                    ByRef BS9_ACT_Value As Double, ByRef BS9_ACT_Rate As Double,
                                    ByRef BS4_FACT_IN_Value As Double, ByRef BS4_FACT_IN_Rate As Double,
                                    ByRef BS7_FACT_Value As Double, ByRef BS7_FACT_Rate As Double,
                                    BS_NotUsed() As Boolean)
        Dim AssgS As Date = start
        Dim AssgE As Date = finish
        ' DayOfWeek numbering runs from Sunday = 0 to Saturday = 6.
        Dim w_day As Short = AssgS.DayOfWeek

        If w_day <> DayOfWeek.Monday Then
            ' dt2 is the Sunday that closes the start's week. A Wednesday start (3) adds 7 - 3 = 4
            ' days, and a Sunday start adds 0, so that single day is calculated on its own.
            Dim dt2 As Date = AssgS.AddDays(IIf(w_day = DayOfWeek.Sunday, 0, 7 - w_day))
            AssgCalc(Assg_, AssgS, dt2, PjTimescaleUnit.pjTimescaleDays, _SumWork, _SumActualWork,
                     AssgF20, TskF14, TskF15, AssgF14,
                     BS5_PLAN_IN_Value, BS5_PLAN_IN_Rate,
                     BS8_PLAN_Value, BS8_PLAN_IN_Rate,
                     BS10_PAID_Value, BS10_PAID_Rate,
                     BS9_ACT_Value, BS9_ACT_Rate,
                     BS4_FACT_IN_Value, BS4_FACT_IN_Rate,
                     BS7_FACT_Value, BS7_FACT_Rate, BS_NotUsed)
            ' From here on, AssgS is always a Monday, so the week segment below starts on a week
            ' boundary.
            AssgS = dt2.AddDays(1)
        End If

        ' Rounds down to whole weeks. For example, from Monday the 6th to Friday the 24th is 18
        ' days, which is 2 weeks, so dt is Monday the 20th.
        Dim dt As DateTime = AssgS.AddDays(7 * ((AssgE - AssgS).Days \ 7))

        ' The week segment is skipped when fewer than seven days remain after the leading part.
        If (dt - AssgS).Days > 0 Then
            AssgCalc(Assg_, AssgS, dt, PjTimescaleUnit.pjTimescaleWeeks, _SumWork, _SumActualWork,
                     AssgF20, TskF14, TskF15, AssgF14,
                     BS5_PLAN_IN_Value, BS5_PLAN_IN_Rate,
                     BS8_PLAN_Value, BS8_PLAN_IN_Rate,
                     BS10_PAID_Value, BS10_PAID_Rate,
                     BS9_ACT_Value, BS9_ACT_Rate,
                     BS4_FACT_IN_Value, BS4_FACT_IN_Rate,
                     BS7_FACT_Value, BS7_FACT_Rate, BS_NotUsed)
        End If

        ' Any days after the last whole week are calculated at day granularity; dt is passed as
        ' this segment's start and as the week segment's end.
        If (AssgE - dt).Days > 0 Then AssgCalc(Assg_, dt, AssgE, PjTimescaleUnit.pjTimescaleDays, _SumWork, _SumActualWork,
                                               AssgF20, TskF14, TskF15, AssgF14,
                                               BS5_PLAN_IN_Value, BS5_PLAN_IN_Rate,
                                               BS8_PLAN_Value, BS8_PLAN_IN_Rate,
                                               BS10_PAID_Value, BS10_PAID_Rate,
                                               BS9_ACT_Value, BS9_ACT_Rate,
                                               BS4_FACT_IN_Value, BS4_FACT_IN_Rate,
                                               BS7_FACT_Value, BS7_FACT_Rate, BS_NotUsed)
    End Sub
End Class
