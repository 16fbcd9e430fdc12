' Keeps Microsoft Project performance fields in step for tasks whose Text29 passes a code check,
' and stores two display flags in the project summary task. AssgPerformanceSync reads a task's
' assignments and separates the one marked by Flag20, which carries a fixed volume, from the
' others. From these it derives daily rates and writes them back to task and assignment number and
' text fields. The Text25 pair of methods treats that field on the summary task as a string of
' '1'/'0' characters, one position per flag. AssgPerformanceSync (for a non-zero duration) and
' SetText25ProjectProperties turn DALREBEX_Handlers.AsgBeforeChangeEventAllow off while writing
' and back on afterwards, but only if it was on, so nested calls leave the flag as they found it.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports ICSharpCode
Imports System.Collections.Generic
Imports System.Linq
Imports NetOffice
Imports System
Imports stdole

Partial Public Class DALREBEX_Grid_SMR_LoadRefresh

#Region "Perfomance functions"

    ''' <summary>
    ''' Does nothing for a missing, orphan or summary task, or one whose Text29 fails
    ''' DALREBEX_Main.CheckInStr against the listed codes. A zero duration only resets Number17,
    ''' because the daily rate below divides by Duration.
    ''' </summary>
    Public Shared Sub AssgPerformanceSync(tsk As MSProject.Task)
        If Not (tsk Is Nothing OrElse tsk.Parent Is Nothing OrElse tsk.Summary OrElse Not DALREBEX_Main.CheckInStr("CON,СМР,БМР", tsk.Text29)) Then
            Dim theProject = CType(tsk.Parent, MSProject.Project)
            If Not tsk.Duration = 0 Then
                ' The restore sits after the Try, so it also runs when an error is logged.
                Dim thePriorAllowAssg = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                If thePriorAllowAssg Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                Try
                    Dim tskAsgPerformanceTotal As Double = 0
                    Dim tskFixAsgPerformance As Double = 0
                    Dim FixedAsg As MSProject.Assignment = Nothing
                    ' Holds the assignments whose Text22 had a parsable rate, each with that rate;
                    ' it stays Nothing when none did, which the later branches test.
                    Dim perfomanceValuableAsg As List(Of PerfomanceValuableAsg) = Nothing
                    ' Set when any work-resource assignment states a rate; that gives the first
                    ' rated assignment the whole fixed rate instead of proportional scaling.
                    Dim isExistPureManual As Boolean = False
                    Dim asgsExternalSaved As List(Of MSProject.Assignment) = Nothing

                    For Each asg As MSProject.Assignment In tsk.Assignments
                        If Not asg.Flag20 Then  'not included Assignmens
                            If asg.ResourceType <> MSProject.PjResourceTypes.pjResourceTypeCost Then
                                If Not String.IsNullOrEmpty(asg.Text22) Then    'perfomance stated
                                    'do only for work resources
                                    Dim curPerf As Double
                                    ' Text22 holds text like '1 200.5 m3/...' when Text30 is 'm3':
                                    ' the part before ' m3/' has its spaces removed and parses as
                                    ' 1200.5 in the current culture. A value that does not parse
                                    ' is cleared rather than counted.
                                    If Double.TryParse(Split(asg.Text22.TrimStart, $" {tsk.Text30}/").First.Replace(" ", ""), curPerf) Then
                                        tskAsgPerformanceTotal += curPerf
                                        If perfomanceValuableAsg Is Nothing Then perfomanceValuableAsg = New List(Of PerfomanceValuableAsg)
                                        perfomanceValuableAsg.Add(New PerfomanceValuableAsg With {
                                            .asg = asg,
                                            .asgPerf = curPerf
                                        })
                                        If asg.ResourceType = PjResourceTypes.pjResourceTypeWork Then isExistPureManual = True
                                    Else
                                        asg.Text22 = String.Empty
                                    End If
                                Else
                                    If asg.ResourceType = PjResourceTypes.pjResourceTypeWork Then
                                        ' Without a stated rate, a work resource's rate is its
                                        ' Work over the working-time span of the assignment on the
                                        ' task calendar; Number19 is rewritten only when it
                                        ' differs at three decimals, so unchanged values cause no
                                        ' field change.
                                        Dim asgDurationDays As Long = theProject.Application.DateDifference(asg.Start, asg.Finish, tsk.CalendarObject)
                                        Dim realPerf As Double = 0
                                        If Not asgDurationDays = 0 Then
                                            realPerf = asg.Work / asgDurationDays
                                            If Not Math.Round(asg.Number19 - realPerf, 3).Equals(0) Then asg.Number19 = realPerf
                                        Else
                                            'рабочий ресурс без фиксированной производительности не работает в выходные дни
                                            asg.Number19 = 0
                                        End If
                                    Else
                                        'расчитаем перф =0 для выходных дней назначения
                                        If Not asg.Number19.Equals(0) Then asg.Number19 = 0
                                    End If
                                End If
                                'materials support assig
                                If asg.Resource.Flag10 Then
                                    'external saved
                                    If asgsExternalSaved Is Nothing Then asgsExternalSaved = New List(Of Assignment)
                                    ' Any counted assignment whose resource has Flag10 set, rated
                                    ' or not, feeds the Text11 list built at the end.
                                    asgsExternalSaved.Add(asg)
                                End If
                            End If
                        Else
                            'фиксированное назначение объема работ
                            FixedAsg = asg
                            ' The Flag20 assignment's Work divided by WorkScaler is the fixed
                            ' volume. If several assignments have Flag20, the last one in
                            ' iteration wins.
                            tskFixAsgPerformance = Math.Round(asg.Work / DALREBEX_Main.WorkScaler, 5)
                        End If
                    Next

                    ' All writing below depends on a non-zero fixed volume; without one, only the
                    ' Text22 clears and Number19 updates of the loop take effect.
                    If Not tskFixAsgPerformance.Equals(0) Then

                        'reset
                        If Not FixedAsg.Number20.Equals(tskFixAsgPerformance) Then FixedAsg.Number20 = tskFixAsgPerformance
                        ' Number20 on both the fixed assignment and the task mirrors the volume;
                        ' each write is guarded so equal values are not rewritten.
                        If Not tsk.Number20.Equals(tskFixAsgPerformance) Then tsk.Number20 = tskFixAsgPerformance

                        ' Duration is in minutes, so 60 * HoursPerDay converts it to days. Volume
                        ' 4800, 8 h/day and duration 2400 give 60*8*4800/2400 = 960 per day.
                        ' Duration is never zero here.
                        Dim tskFixAsgPerformanceTotal = Math.Round(60 * theProject.HoursPerDay * tskFixAsgPerformance / tsk.Duration, 4)
                        ' Number17 holds the fixed daily rate on both the task and the fixed
                        ' assignment.
                        If Not tsk.Number17.Equals(tskFixAsgPerformanceTotal) Then tsk.Number17 = tskFixAsgPerformanceTotal
                        If Not FixedAsg.Number17.Equals(tskFixAsgPerformanceTotal) Then FixedAsg.Number17 = tskFixAsgPerformanceTotal

                        'fixed priority for pureManual
                        If isExistPureManual Then

                            'first reset the perfomance for non-manual declaration
                            If perfomanceValuableAsg.Count > 1 Then
                                ' With two or more rated assignments, every non-Flag20 assignment
                                ' loses its Text22 and Number19, cost ones included, so only the
                                ' first rated one gets a rate back below.
                                For Each asgtempNOTRounded As MSProject.Assignment In tsk.Assignments
                                    If Not asgtempNOTRounded.Flag20 Then
                                        asgtempNOTRounded.Text22 = String.Empty
                                        asgtempNOTRounded.Number19 = 0
                                    End If
                                Next
                            End If

                            ' The first rated assignment in Assignments order takes the whole
                            ' fixed daily rate. The list is never Nothing here, because
                            ' isExistPureManual is only set right after an add.
                            Dim perfAsg = perfomanceValuableAsg(0)

                            ' Text22 is rebuilt as rate, unit, '/' and DALREBEX_Constants.d; a
                            ' rate of 960 with Text30 'm3' formats as '960.0 m3/' followed by that
                            ' constant.
                            Dim valueText22 = String.Format("{0} {1}/{2}", Format(Math.Round(tskFixAsgPerformanceTotal, 4), "#,###,##0.0###"), tsk.Text30, DALREBEX_Constants.d)

                            ' Its Number19 is recomputed from Work over the calendar span, as for
                            ' unrated work resources, and becomes 0 when the span is zero.
                            Dim asgRealDuration As Long = theProject.Application.DateDifference(perfAsg.asg.Start, perfAsg.asg.Finish, tsk.CalendarObject)
                            Dim asgRealPerf As Double = 0
                            If Not asgRealDuration = 0 Then asgRealPerf = perfAsg.asg.Work / asgRealDuration
                            If Not perfAsg.asg.Text22.Equals(valueText22) Then perfAsg.asg.Text22 = valueText22
                            If Not (Math.Round(perfAsg.asg.Number19 - asgRealPerf, 3).Equals(0)) Then perfAsg.asg.Number19 = asgRealPerf

                            ' Text11 gets this single rate and resource name only when no Flag10
                            ' assignment exists; otherwise the list built further down owns
                            ' Text11.
                            If asgsExternalSaved Is Nothing Then
                                Dim resName = perfAsg.asg.Resource.Name
                                ' Names longer than 25 characters are cut to 24 plus '..', so a
                                ' 30-character name shows as 26 characters.
                                If resName.Length > 25 Then resName = $"{resName.Substring(0, 24)}.."
                                Dim valueText11 = $"{asgRealPerf.ToString("N1")} ({resName})"
                                If Not tsk.Text11.Equals(valueText11) Then
                                    ' A failed write to Text11 is logged at Debug level and does
                                    ' not stop the sync.
                                    Try
                                        tsk.Text11 = valueText11
                                    Catch ex As Exception
                                        GlobalLogger.Log($"ERROR1 write to Text11, probably formula assigned, task '{tsk.ID}', --> '{ex.Message}'",
                                                       $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                                    End Try
                                End If
                            End If

                        ElseIf Not perfomanceValuableAsg Is Nothing AndAlso Not tskAsgPerformanceTotal.Equals(0) AndAlso Math.Abs(tskAsgPerformanceTotal - tskFixAsgPerformanceTotal) > 0.00001 Then
                            'fixed manual ajust 
                            Dim coeffRound As Double = tskFixAsgPerformanceTotal / tskAsgPerformanceTotal
                            ' Otherwise the stated rates are scaled by one coefficient so they sum
                            ' to the fixed daily rate: stated 400 and 200 against 960 give 1.6 and
                            ' new rates 640 and 320. The non-zero total guard avoids a division by
                            ' zero; only Text22 changes here, not Number19.
                            For Each perfAsg As PerfomanceValuableAsg In perfomanceValuableAsg
                                Dim valueText22 = String.Format("{0} {1}/{2}", Format(Math.Round(perfAsg.asgPerf * coeffRound, 4), "#,###,##0.0###"), tsk.Text30, DALREBEX_Constants.d)
                                If Not perfAsg.asg.Text22.Equals(valueText22) Then perfAsg.asg.Text22 = valueText22
                            Next
                        End If

                        'resources with flag10
                        If Not asgsExternalSaved Is Nothing Then
                            Try
                                ' Text11 is cleared and then filled with 'rate (name)' entries
                                ' joined by ', ' from each Flag10 assignment's Number19, such as
                                ' '640.0 (Crane), 0.0 (Sand)'. Any failure, including the clear,
                                ' is logged and the sync goes on.
                                tsk.Text11 = String.Empty
                                Dim valueText11 = String.Empty
                                For Each sasg In asgsExternalSaved
                                    Dim resName = sasg.Resource.Name : If resName.Length > 25 Then resName = $"{resName.Substring(0, 24)}.."
                                    valueText11 = If(String.IsNullOrEmpty(valueText11), $"{sasg.Number19.ToString("N1")} ({resName})", $"{valueText11}, {sasg.Number19.ToString("N1")} ({resName})")
                                Next
                                If Not tsk.Text11.Equals(valueText11) Then tsk.Text11 = valueText11
                            Catch ex As Exception
                                GlobalLogger.Log($"ERROR2 write to Text11, probably formula assigned, task '{tsk.ID}', --> '{ex.Message}'",
                                               $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                            End Try

                        End If

                    End If

                    perfomanceValuableAsg = Nothing

                Catch ex As Exception
                    ' Any error in the sync is only logged at Debug level; fields already written
                    ' stay written.
                    GlobalLogger.Log($"ERROR while assignment perfomance synch for task '{tsk.ID}', --> '{ex.Message}'",
                                      $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                End Try
                If thePriorAllowAssg Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            Else
                ' A zero-duration task keeps its assignments untouched, and this write happens
                ' without turning the handler flag off.
                tsk.Number17 = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pairs a rated assignment with the rate parsed from its Text22, so scaling does not parse the
    ''' text again.
    ''' </summary>
    Private Structure PerfomanceValuableAsg
        Public asg As Assignment
        Public asgPerf As Double
    End Structure


    ''' <summary>
    ''' Reads flags from the summary task's Text25 by position: character 0 is IsCodeShown,
    ''' character 1 is IsActsShown, and '1' means True. A missing character reads as False, so '1'
    ''' gives IsCodeShown True and IsActsShown False; an unknown name returns Nothing.
    ''' </summary>
    Public Shared Function GetText25ProjectProperties(pj As MSProject.Project, prop As String) As Object

        Dim value As Object = Nothing
        Dim sourceString = pj.ProjectSummaryTask.Text25

        Select Case prop
            Case "IsCodeShown"
                If 0 < sourceString.Length Then value = (sourceString.Substring(0, 1) = "1") Else value = False
            Case "IsActsShown"
                If 1 < sourceString.Length Then value = (sourceString.Substring(1, 1) = "1") Else value = False
        End Select

        Return value

    End Function

    Public Shared Sub SetText25ProjectProperties(pj As MSProject.Project, prop As String, value As Object)

        Dim sourceString = pj.ProjectSummaryTask.Text25.ToCharArray
        Select Case prop
            Case "IsCodeShown"
                If TypeOf value Is Boolean Then
                    ' An empty string grows to two characters with position 1 set to '0', so
                    ' setting IsCodeShown True on an empty field yields '10'.
                    If sourceString.Length() < 1 Then
                        ReDim Preserve sourceString(1)
                        sourceString(1) = "0"c
                    End If
                    sourceString(0) = If(CBool(value) = True, "1", "0")
                End If
            Case "IsActsShown"
                If TypeOf value Is Boolean Then
                    ' An empty string gets '0' at position 0 and a one-character string is just
                    ' extended; position 1 is then set, so '1' with False becomes '10'. Characters
                    ' after position 1 are kept.
                    If sourceString.Length = 0 Then
                        ReDim Preserve sourceString(1)
                        sourceString(0) = "0"
                    ElseIf sourceString.Length < 2 Then
                        ReDim Preserve sourceString(1)
                    End If
                    sourceString(1) = If(CBool(value) = True, "1", "0")
                End If
        End Select

        ' A non-Boolean value or an unknown name still leads to the unchanged string being written
        ' back.
        Dim rearrangeString As String = New String(sourceString)

        Dim curAllowEventPriorAsg = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If curAllowEventPriorAsg Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        ' The write runs with the handler flag off, restored only if it was on; a failure is
        ' swallowed without logging and leaves Text25 as it was.
        Try
            pj.ProjectSummaryTask.Text25 = rearrangeString
        Catch ex2 As Exception
        End Try
        If curAllowEventPriorAsg Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

    End Sub


#End Region


End Class
