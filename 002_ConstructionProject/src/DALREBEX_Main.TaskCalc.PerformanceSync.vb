' Keeps Microsoft Project baseline and performance fields in step. One routine zeroes a task's
' Baseline6 weekly work and cost. Another derives a task's output rate from its Flag20 fact
' assignment and spreads that rate over the other assignments' Text22 and Number19 fields. A third
' clears and then re-saves the baselines numbered 4 to 10 that are marked in use, running the
' clears, then a project recalculation, then the saves. The per-task routines report failures
' through Misc.ShowException instead of throwing, and each ends with Task.Yield so callers can
' await it.
Imports Microsoft.Office.Interop.MSProject
Imports Task = Microsoft.Office.Interop.MSProject.Task

Partial Public NotInheritable Class DALREBEX_Main

    Partial Private Class TaskCalc

        ''' <summary>
        ''' Pairs an assignment with the rate parsed from its Text22, so the later rescaling works
        ''' from the parsed number without parsing the text again.
        ''' </summary>
        Private Structure PerfomanceValuableAsg
            Public asg As Assignment
            Public asgPerf As Double
        End Structure

        ''' <summary>
        ''' Weekly Baseline6 values between Start and Finish are zeroed only for tasks that are not
        ''' manual, while Baseline6Cost is set to zero for every task that reaches that line, manual
        ''' or not.
        ''' </summary>
        Friend Shared Async Function ClearBS6_Task(task_ As Task) As System.Threading.Tasks.Task
            Try
                If Not task_.Manual Then

                    Dim currTskSt As Date = task_.Start
                    Dim currTskEn As Date = task_.Finish

                    Dim tsv_work = task_.TimeScaleData(currTskSt, currTskEn, PjTaskTimescaledData.pjTaskTimescaledBaseline6Work, PjTimescaleUnit.pjTimescaleWeeks)
                    Dim tsv_cost = task_.TimeScaleData(currTskSt, currTskEn, PjTaskTimescaledData.pjTaskTimescaledBaseline6Cost, PjTimescaleUnit.pjTimescaleWeeks)

                    ' Both collections cover the same dates with the same weekly unit, so index i
                    ' refers to the same week in each.
                    For i As Integer = 1 To tsv_work.Count
                        tsv_work.Item(i).Value = 0
                        tsv_cost.Item(i).Value = 0
                    Next

                End If
                task_.Baseline6Cost = 0.0
            Catch ex As Exception
                Misc.ShowException(ex, $"Failed to clear BS6 for task {task_.Name}")
            End Try
            Await System.Threading.Tasks.Task.Yield 'withOUT невыполнение метода после возврата AWAITable-метода
        End Function

        ''' <summary>
        ''' Works only on non-summary tasks that belong to a project and whose Text29 passes
        ''' CheckInStr against the list CON,СМР,БМР; a zero-duration task only has Number17 reset to
        ''' 0.
        ''' </summary>
        Private Async Function AssgPerformanceSync(tsk As Task) As System.Threading.Tasks.Task
            If tsk IsNot Nothing AndAlso tsk.Parent IsNot Nothing AndAlso Not tsk.Summary _
            AndAlso CheckInStr("CON,СМР,БМР", tsk.Text29) Then
                Dim currTask_PrjObj = CType(tsk.Parent, Project)

                If Not tsk.Duration = 0 Then
                    ' Assignment change events are held off while fields are written. They are
                    ' turned back on afterwards only if they were on, and the Catch still
                    ' reaches that restore.
                    Dim AsgBCEA As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If AsgBCEA Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

                    Try
                        Dim tsk_sumAsgPerf As Double = 0
                        Dim tsk_Fact As Double = 0
                        Dim fact_asg As Assignment = Nothing

                        Dim asgListPV As List(Of PerfomanceValuableAsg) = Nothing
                        Dim ResTypeChanged2Work As Boolean = False

                        ' Sorts the assignments: Flag20 marks the fact assignment, and if several
                        ' are flagged the last one wins; cost resources are skipped; each
                        ' remaining assignment either contributes a parsed rate or gets Number19
                        ' recomputed.
                        For Each asg As Assignment In tsk.Assignments
                            If Not asg.Flag20 Then
                                If asg.ResourceType <> PjResourceTypes.pjResourceTypeCost Then

                                    If Not String.IsNullOrEmpty(asg.Text22) Then
                                        Dim curPerf As Double
                                        ' Text22 is read as a number followed by " {Text30}/"; the
                                        ' text before that marker has its spaces removed and is
                                        ' parsed, so with Text30 "m" the value "1 250.5 m/d" gives
                                        ' 1250.5; text that fails to parse clears Text22.
                                        If Double.TryParse(Split(asg.Text22.TrimStart(), $" {tsk.Text30}/").First().Replace(" ", ""), curPerf) Then
                                            tsk_sumAsgPerf += curPerf
                                            If asgListPV Is Nothing Then asgListPV = New List(Of PerfomanceValuableAsg)
                                            asgListPV.Add(New PerfomanceValuableAsg With {.asg = asg, .asgPerf = curPerf})

                                            If asg.ResourceType = PjResourceTypes.pjResourceTypeWork Then
                                                ResTypeChanged2Work = True
                                            End If
                                        Else
                                            asg.Text22 = String.Empty
                                        End If
                                    Else
                                        If asg.ResourceType = PjResourceTypes.pjResourceTypeWork Then
                                            ' For work resources without Text22, Number19 becomes
                                            ' Work divided by DateDifference over the task
                                            ' calendar; a zero span sets 0 instead of dividing by
                                            ' zero.
                                            Dim durDays As Long = CLng(currTask_PrjObj.Application.DateDifference(asg.Start, asg.Finish, tsk.CalendarObject))
                                            Dim asgPerf As Double = 0
                                            If durDays <> 0 Then
                                                asgPerf = asg.Work / durDays
                                                ' Rewrites Number19 only when it differs after
                                                ' rounding to three decimals, so tiny floating-point
                                                ' differences cause no field write.
                                                Dim cDelt As Double = Math.Round(asg.Number19 - asgPerf, 3)
                                                If Not cDelt.Equals(0) Then asg.Number19 = asgPerf
                                            Else
                                                asg.Number19 = 0
                                            End If

                                        Else
                                            Dim cDelt As Double = asg.Number19
                                            If Not cDelt.Equals(0) Then asg.Number19 = 0
                                        End If
                                    End If
                                End If
                            Else
                                fact_asg = asg
                                tsk_Fact = CDbl(Math.Round(asg.Work, 5))
                            End If
                        Next

                        ' Without a fact assignment with nonzero work, nothing below runs, and the
                        ' rate fields stay as the loop left them.
                        If Not tsk_Fact.Equals(0) Then
                            Dim cDdelt As Double

                            cDdelt = fact_asg.Number20
                            If Not cDdelt.Equals(tsk_Fact) Then fact_asg.Number20 = tsk_Fact
                            cDdelt = tsk.Number20
                            If Not cDdelt.Equals(tsk_Fact) Then tsk.Number20 = tsk_Fact

                            ' Duration is known to be nonzero here; for example, HoursPerDay 8,
                            ' fact work 100 and duration 4800 give 60*8*100/4800 = 10.
                            Dim t17calc = CDbl(Math.Round((60 * currTask_PrjObj.HoursPerDay * tsk_Fact) / tsk.Duration, 4))
                            cDdelt = tsk.Number17
                            If Not cDdelt.Equals(t17calc) Then tsk.Number17 = t17calc
                            cDdelt = fact_asg.Number17
                            If Not cDdelt.Equals(t17calc) Then fact_asg.Number17 = t17calc

                            ' When any parsed-rate assignment is a work resource, the whole task
                            ' rate goes to one assignment. With two or more parsed, every non-fact
                            ' assignment is cleared first. Then only the first listed assignment,
                            ' because of Exit For, gets Text22 set to the t17calc text and
                            ' Number19 recomputed.
                            If ResTypeChanged2Work Then
                                If asgListPV.Count > 1 Then
                                    For Each asg As Assignment In tsk.Assignments
                                        If Not asg.Flag20 Then
                                            asg.Text22 = String.Empty
                                            asg.Number19 = 0
                                        End If
                                    Next
                                End If

                                For Each pvAsgp In asgListPV
                                    Dim perfS As String = $"{Format(Math.Round(t17calc, 4), "#,###,##0.0###")} {tsk.Text30}/{DALREBEX_Constants.d}"
                                    Dim durDays As Long = CLng(currTask_PrjObj.Application.DateDifference(pvAsgp.asg.Start, pvAsgp.asg.Finish, tsk.CalendarObject))
                                    Dim asgPerf As Double = 0
                                    If durDays <> 0 Then
                                        asgPerf = pvAsgp.asg.Work / durDays
                                    End If
                                    If Not pvAsgp.asg.Text22.Equals(perfS) Then pvAsgp.asg.Text22 = perfS
                                    Dim cDelt As Double = Math.Round(pvAsgp.asg.Number19 - asgPerf, 3)
                                    If Not cDelt.Equals(0) Then
                                        pvAsgp.asg.Number19 = asgPerf
                                    End If
                                    Exit For
                                Next
                            Else
                                If asgListPV IsNot Nothing Then
                                    ' Otherwise the parsed rates are scaled so they sum to
                                    ' t17calc; rates 3 and 1 with t17calc 8 give koef 2 and texts
                                    ' 6 and 2. Scaling is skipped when the sum is already within
                                    ' 0.00001 or is zero.
                                    If Math.Abs(tsk_sumAsgPerf - t17calc) > 0.00001 AndAlso Not tsk_sumAsgPerf.Equals(0) Then
                                        Dim koef As Double = t17calc / tsk_sumAsgPerf
                                        For Each pvAsgp In asgListPV
                                            Dim perfS As String = $"{Format(Math.Round(pvAsgp.asgPerf * koef, 4), "#,###,##0.0###")} {tsk.Text30}/{DALREBEX_Constants.d}"
                                            If Not pvAsgp.asg.Text22.Equals(perfS) Then pvAsgp.asg.Text22 = perfS
                                        Next
                                    End If
                                End If
                            End If
                        End If

                        asgListPV = Nothing
                    Catch ex As Exception
                        Misc.ShowException(ex, $"Failed to sync assignment performance for task {tsk.Name}")
                    End Try

                    If AsgBCEA Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                Else
                    tsk.Number17 = 0
                End If
            End If
            Await System.Threading.Tasks.Task.Yield 'withOUT невыполнение метода после возврата AWAITable-метода
        End Function
    End Class

    ''' <summary>
    ''' BS_NotUsed is indexed from 4 to 10, so it needs at least 11 elements; a True entry leaves
    ''' that baseline untouched, and each baseline operation receives the index plus 10.
    ''' </summary>
    Private Shared Async Function C2_BaselinePrep(pj As Project, BS_NotUsed() As Boolean) As System.Threading.Tasks.Task
        Try
            Dim tasksAsync As New List(Of System.Threading.Tasks.Task)

            For bs_ind As Byte = 4 To 10
                ' The copy gives each lambda its own value, because closures over a VB For loop
                ' variable share one variable across iterations.
                Dim bs_cur As Byte = bs_ind
                If Not BS_NotUsed(bs_cur) Then tasksAsync.Add(System.Threading.Tasks.Task.Factory.StartNew(Sub() pj.Application.BaselineClear(, bs_cur + 10)))
            Next
            ' Every clear must finish before CalculateProject and the saves start, so the saves
            ' store freshly recalculated values.
            Await System.Threading.Tasks.Task.WhenAll(tasksAsync)

            tasksAsync.Clear()
            pj.Application.CalculateProject()
            For bs_ind As Byte = 4 To 10
                Dim bs_cur As Byte = bs_ind
                If Not BS_NotUsed(bs_cur) Then tasksAsync.Add(System.Threading.Tasks.Task.Factory.StartNew(Sub() pj.Application.BaselineSave(, , bs_cur + 10)))
            Next
            Await System.Threading.Tasks.Task.WhenAll(tasksAsync)

        Catch ex As Exception
            ' A failure in either phase ends in one critical message box and is not rethrown, so
            ' baselines already cleared may stay unsaved.
            MsgBox(My.Resources.DALREBEXLoc_messages.MainFactCalc_BSsave_CriticalError, vbCritical, My.Resources.DALREBEXLoc_messages.MainFactCalc_BSsave_CriticalError_title)
        End Try
        Return
    End Function

End Class
