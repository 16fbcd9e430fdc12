' Runs a Monte Carlo schedule and cost risk analysis on the active Microsoft Project plan through
' the Project interop object model, started by ji. It reads optimistic, expected and pessimistic
' values from custom task fields and picks task sets with Project filters. A PERT-mean pass fixes
' reference means, then triangular samples are drawn either per task in memory or by rescheduling
' the whole project on each iteration. Per-task sums live in the tmp dictionary keyed by task
' Index and become a mean, a standard deviation and a reliability figure written back to custom
' fields. The dialog's choices are stored in SM members that the rest of the run reads, and
' myCancel carries an abort from any helper back to ji, which tests it after each step.
Imports System.Math
Imports System.Windows.Forms
Imports ConstructionProject.ConstructionProject.ProjectData

Namespace TurboRiscManager
Class MonteCarlo
    ''' <summary>
    ''' Upper bound for the iteration count offered by GetCalcSettings and getIter: Min(3000 or
    ''' MaxIter, 50) gives 50 unless MaxIter is set below 50.
    ''' </summary>
    Const DFL_ITER As Integer = 50
    ''' <summary>
    ''' Source tag passed to GlobalLogger.Log by checkField.
    ''' </summary>
    Public Const ModName As String = "TRM"
    ''' <summary>
    ''' Host Project application; every query, filter, sort and recalculation in this class goes
    ''' through it.
    ''' </summary>
    Dim applicationObject As Microsoft.Office.Interop.MSProject.Application
    ''' <summary>
    ''' Selection made by setExportedTasks' filter (the Flag10 test and percent complete not 100%);
    ''' these tasks receive the Monte Carlo statistics.
    ''' </summary>
    Dim exportedTasks As Microsoft.Office.Interop.MSProject.Tasks
    ''' <summary>
    ''' Selection checked by validateAllTasks: the Flag11 test and not 100% complete, summary rows
    ''' included.
    ''' </summary>
    Dim monteCarloTasks As Microsoft.Office.Interop.MSProject.Tasks
    ''' <summary>
    ''' Tasks whose OutlineCode8 equals the event scenario value; Nothing when events are off, which
    ''' ji takes to mean no event branching.
    ''' </summary>
    Dim eventTasks As Microsoft.Office.Interop.MSProject.Tasks
    ''' <summary>
    ''' Flag11 and completion selection without summary rows; each task in it is either sampled or
    ''' zeroed according to its event group's current scenario.
    ''' </summary>
    Dim notEventTasks As Microsoft.Office.Interop.MSProject.Tasks
    ''' <summary>
    ''' Every row of the unfiltered view; used for the backups, the reference means and the final
    ''' reserve assignment.
    ''' </summary>
    Dim allTasks As Microsoft.Office.Interop.MSProject.Tasks
    ''' <summary>
    ''' Abort flag set by GetCalcSettings, getIter, setExportedTasks and setMonteCarloTasks; ji
    ''' tests it after those calls and leaves early.
    ''' </summary>
    Dim myCancel As Boolean
    ''' <summary>
    ''' Iteration cap; zero means no cap beyond the 1 to 3000 range enforced in getIter.
    ''' </summary>
    Dim MaxIter As Integer
    ''' <summary>
    ''' Exported-task cap checked in setExportedTasks; zero disables the check.
    ''' </summary>
    Dim MaxTasks As Integer
    ' - maximal number of tasks and already exported tasks - in case of
    ' software locks
    Dim tmp As Dictionary(Of Short, tempTaskData)
    ''' <summary>
    ''' License string handed to the settings dialog and replaced through ApplyLicense, both from
    ''' ji's argument and from the dialog result.
    ''' </summary>
    Dim Lic As String = "EDU"
    ''' <summary>
    ''' Set from the dialog; when True, ji backs up every task's duration and cost before changing
    ''' them and puts them back at the end, so only the custom-field statistics remain.
    ''' </summary>
    Dim restoreOriginalState As Boolean = False

    ''' <summary>
    ''' Keeps the host application; the argument is late bound and converted to the interop
    ''' Application type on assignment.
    ''' </summary>
    Sub New(ByVal app As Object)
        applicationObject = app
    End Sub
    ''' <summary>
    ''' Scratch values for one task. tmpDuration6 and tmpCost6 hold the reference mean from the PERT
    ''' pass, bckDuration and bckCost the backup, tmpNumber9 the event group number, tmpNumber11 and
    ''' tmpNumber14 the running duration and cost sums, durationPrecision and costPrecision first
    ''' the squared-deviation sums and later the reliability percent, and tmpNumber16 and
    ''' tmpNumber17 the on-time and on-budget hit counts, which end as fractions.
    ''' </summary>
    Private Class tempTaskData
        ''' <summary>
        ''' Integer, so a duration copied here is rounded to whole minutes.
        ''' </summary>
        Public tmpDuration6 As Integer = 0
        Public bckDuration As Integer = 0
        Public tmpNumber9 As Double
        Public durationPrecision As Double
        Public tmpNumber11 As Double
        Public tmpNumber14 As Double
        Public costPrecision As Double
        Public tmpCost6 As Double
        Public bckCost As Double
        Public tmpNumber16 As Double
        Public tmpNumber17 As Double
    End Class

    ''' <summary>
    ''' Returns the first task in collection order whose Summary flag is False, or Nothing when the
    ''' project has only summary tasks or none; checkField uses it as the probe target.
    ''' </summary>
    Private Function getFirstNonSummaryTask() As Microsoft.Office.Interop.MSProject.Task
        For Each t In applicationObject.ActiveProject.Tasks
            Dim msTask = CType(t, Microsoft.Office.Interop.MSProject.Task)
            If Not msTask.Summary Then
                Return msTask
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Verifies one custom field mapping. A Nothing name shows the error naming comm and throws,
    ''' which ji catches to stop before anything changes. Otherwise a task's current value is
    ''' written back to itself: the data stays the same, but a TargetInvocationException from the
    ''' write marks the field as read-only, which is shown and logged while the run goes on. With no
    ''' non-summary task, only the name check happens.
    ''' </summary>
    Private Sub checkField(ByVal fieldName As String, ByVal comm As String)
        If fieldName Is Nothing Then
            MsgBox(String.Format(My.Resources.strings.TRM_ERROR_NO_CUSTOMFIELD, comm))
            Throw New Exception()
        Else
            Dim t = getFirstNonSummaryTask()
            If t IsNot Nothing Then

                ' Read first so the write below stores exactly the value that was already there.
                Dim v = TaskHelper.FieldValue(t, fieldName)

                Try
                    TaskHelper.FieldValue(t, fieldName) = v
                Catch ex As System.Reflection.TargetInvocationException
                    MsgBox(String.Format(My.Resources.strings.TRM_WARN_READONLY_FIELD, fieldName))
                    GlobalLogger.Log("Read-only field: " & fieldName, Nothing, GlobalLogger.Messages.LogLevel.Warning, ModName)
                End Try

            End If
        End If
    End Sub
    Private Sub ApplyLicense(ByVal License As String)
        Lic = License
    End Sub
    ''' <summary>
    ''' Creates the tmp entry for a task on demand so later code can index tmp(t.Index) without a
    ''' KeyNotFoundException; an existing entry keeps its values.
    ''' </summary>
    Sub checkTmp(ByVal t As Microsoft.Office.Interop.MSProject.Task)
        If tmp.ContainsKey(t.Index) = False Then
            tmp.Add(t.Index,
                    New tempTaskData())
        End If
    End Sub
    ''' <summary>
    ''' True when min &lt;= avg &lt;= max, the order TriDist depends on. Example: 2, 5, 14 passes
    ''' and 5, 2, 14 fails. Equal values pass and give TriDist a zero range.
    ''' </summary>
    Function validaveInput(ByVal min As Double, ByVal avg As Double, ByVal max As Double) As Boolean
        If min <= avg And avg <= max Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks every task in monteCarloTasks and stops at the first bad one, naming its ID and Name.
    ''' Duration triples are always checked; cost triples only when SM.estimateBudg is set.
    ''' setMonteCarloTasks must have filled monteCarloTasks first.
    ''' </summary>
    Function validateAllTasks() As Boolean
        For Each t As Microsoft.Office.Interop.MSProject.Task In monteCarloTasks
            If Not validaveInput(TaskHelper.GetFieldValue(t, SM.cfTRMOptDuration), TaskHelper.GetFieldValue(t, SM.cfTRMEstDuration), TaskHelper.GetFieldValue(t, SM.cfTRMPesDuration)) Then
                MsgBox(String.Format(My.Resources.strings.TRM_ERR_INVALIDDATA, t.ID, t.Name))
                Return False
            End If
            If SM.estimateBudg Then
                If Not validaveInput(TaskHelper.GetFieldValue(t, SM.cfTRMOptCost), TaskHelper.GetFieldValue(t, SM.cfTRMEstCost), TaskHelper.GetFieldValue(t, SM.cfTRMPesCost)) Then
                    MsgBox(String.Format(My.Resources.strings.TRM_ERR_INVALIDDATA, t.ID, t.Name))
                    Return False
                End If
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Runs one full analysis: field checks, settings dialog, task selection and validation,
    ''' PERT-mean pass, sampling, statistics and reserve assignment. CalcMode is the calculation
    ''' mode put back on the normal and validation-failure exits. The run switches Project to manual
    ''' calculation and hides screen updates so that each task edit does not trigger a reschedule.
    ''' </summary>
    Sub ji(ByVal License As String, ByVal CalcMode As Long)
        ApplyLicense(License)

        'Monte-Carlo
        Dim Iter As Integer
        Dim CurrTask As Microsoft.Office.Interop.MSProject.Task

        Dim NumTasks As Integer

        Dim TempStr As String
        Dim tmpDeadline As Microsoft.Office.Interop.MSProject.Task
        Dim tmpDeadlineCost As Double
        Dim tmp_pmc As Microsoft.Office.Interop.MSProject.Task
        Dim ReserveTaskOld As Boolean
        ' Current scenario outline code for each event group, indexed by tmpNumber9, with slot 0
        ' starting empty; group numbers above 100 fall outside the array.
        Dim scenarioCodes(100) As String
        ' indicates whether there are no tasks with events
        Dim noEvents As Boolean

        If applicationObject.ActiveProject Is Nothing Then
            MsgBox(My.Resources.strings.TRM_ERROR_NO_ACTIVE_PROJECT)
            Exit Sub
        End If
        tmp = New Dictionary(Of Short, tempTaskData)
        ' Every required custom field must be mapped; a missing one ends the run here after
        ' checkField's message.
        Try
            checkField(SM.cfTRMOptDuration, "cfTRMOptDuration")
            checkField(SM.cfTRMEstDuration, "cfTRMEstDuration")
            checkField(SM.cfTRMPesDuration, "cfTRMPesDuration")
            checkField(SM.cfTRMDurationDisp, "cfTRMDurationDisp")
            checkField(SM.cfTRMPreciseDuration, "cfTRMPreciseDuration")
            checkField(SM.cfTRMOptCost, "cfTRMOptCost")
            checkField(SM.cfTRMEstCost, "cfTRMEstCost")
            checkField(SM.cfTRMPesCost, "cfTRMPesCost")
            checkField(SM.cfTRMCostDisp, "cfTRMCostDisp")
            checkField(SM.cfTRMPreciseCost, "cfTRMPreciseCost")
            checkField(SM.cfTRMOutlineCode, "cfTRMOutlineCode")
        Catch ex As Exception
            Exit Sub
        End Try

        scenarioCodes(0) = ""
        myCancel = False

        ' The dialog result either updates the SM settings or sets myCancel.
        getCalcSettings()

        If myCancel = False Then
            ' Removes a task with the reserve task name if there is one; the error raised when
            ' there is none is ignored.
            Try
                applicationObject.ActiveProject.Tasks.Item(My.Resources.strings.TRM_RESERVETASKNAME).Delete()
            Catch
            End Try
            tmpDeadline = Nothing
            tmpDeadlineCost = 0
            ' Optional deadline task, looked up by name; when the lookup fails, tmpDeadline stays
            ' Nothing and no on-time or on-budget counts are kept.
            Try
                tmpDeadline = applicationObject.ActiveProject.Tasks.Item(SM.DeadlineTaskName)
                tmp(tmpDeadline.Index).tmpNumber16 = 0
                tmp(tmpDeadline.Index).tmpNumber17 = 0
            Catch
            End Try
            ' The exported set is taken first; setMonteCarloTasks then replaces its filter with
            ' the all-tasks filter.
            setExportedTasks()
            If myCancel = True Then
                ' Calculation mode and screen updating have not been switched yet, so only the
                ' filter is reset.
                applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_ALLTASKS)
                Exit Sub
            End If
            setMonteCarloTasks()
            ' AndAlso keeps validation from running after a cancel, when monteCarloTasks may not
            ' be set. On invalid data the view state is put back without any sampling.
            If Not myCancel AndAlso Not validateAllTasks() Then
                applicationObject.ScreenUpdating = True
                applicationObject.CalculateProject()
                applicationObject.Calculation = CalcMode
                Exit Sub
            End If

            If myCancel = True Then
                applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_ALLTASKS)
                Exit Sub
            End If
            If Me.restoreOriginalState Then
                For Each t In allTasks
                    CurrTask = t
                    If CurrTask IsNot Nothing Then
                        checkTmp(CurrTask)
                        ' Taken before the deadline task's cost is zeroed and before any sampling,
                        ' so the restore at the end returns the values the user had.
                        tmp(CurrTask.Index).bckDuration = CurrTask.Duration
                        tmp(CurrTask.Index).bckCost = CurrTask.Cost
                    End If
                Next
            End If

            If Not tmpDeadline Is Nothing Then
                ' The deadline task's cost is kept as the budget limit and zeroed so that it does
                ' not count in the project cost compared with it on each iteration.
                tmpDeadlineCost = tmpDeadline.Cost
                tmpDeadline.Cost = 0
            End If

            tmp_pmc = applicationObject.ActiveProject.ProjectSummaryTask

            Dim PmcDeadline As Single = 0
            ' The project summary's OptCost field serves as the stored random seed. A zero value
            ' is replaced by -Rnd() and saved, so the seed is negative and stays with the project
            ' file.
            PmcDeadline = TaskHelper.GetFieldValue(tmp_pmc, SM.cfTRMOptCost)
            If PmcDeadline = 0 Then
                PmcDeadline = -Rnd()
                TaskHelper.SetFieldValue(tmp_pmc, SM.cfTRMOptCost, PmcDeadline)
            End If

            ' Rnd with a negative argument reseeds the generator from that value, so runs on the
            ' same file draw the same sequence; a positive stored value only draws one number
            ' without reseeding.
            Rnd(PmcDeadline)
            applicationObject.ScreenUpdating = False
            applicationObject.Calculation = Microsoft.Office.Interop.MSProject.PjCalculation.pjManual

            ' An absent event set means every task is treated as outside any group below.
            If eventTasks Is Nothing Then
                noEvents = True
            Else
                noEvents = False
            End If

            'assign new tasks' duration
            'branching leaf new duration
            If Not noEvents Then
                For Each t In eventTasks
                    CurrTask = t
                    If Not CurrTask.Summary Then
                        checkTmp(CurrTask)
                        ' PERT mean for an event task: (opt + 4 * est + pes) / 6, so 2, 5, 14
                        ' gives 36 / 6 = 6. Cost gets the same formula here.
                        CurrTask.Duration = (TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptDuration) + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstDuration) * 4 + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesDuration)) / 6
                        'generate investment
                        'generate memorable task cost
                        CurrTask.Cost = (TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptCost) + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstCost) * 4 + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesCost)) / 6
                        ' A task finishing after its deadline selects the pessimistic scenario
                        ' code, any other finish the expected one.
                        If CurrTask.Finish > CurrTask.Deadline Then
                            TaskHelper.FieldValue(CurrTask, SM.cfTRMOutlineCode) = My.Resources.strings.TRM_SCENARIO_PES
                        Else
                            TaskHelper.FieldValue(CurrTask, SM.cfTRMOutlineCode) = My.Resources.strings.TRM_SCENARIO_EST
                        End If

                        ' tmpNumber9 is a Double converted to the array index; the stored code is
                        ' what the non-event tasks of the same group are compared with.
                        scenarioCodes(tmp(CurrTask.Index).tmpNumber9) = TaskHelper.FieldValue(CurrTask, SM.cfTRMOutlineCode)
                    End If
                Next
            End If
            'static leaf new duration
            For Each t In notEventTasks
                CurrTask = t
                ' Tasks whose group has no scenario, or whose OutlineCode8 matches the group's
                ' current scenario, get the PERT mean; all others are switched off with zero
                ' duration, and zero cost when budgets are estimated, so only the branch chosen by
                ' the event counts.
                If Not CurrTask.Summary Then
                    checkTmp(CurrTask)
                    If noEvents Then
                        TempStr = ""
                    Else
                        TempStr = scenarioCodes(tmp(CurrTask.Index).tmpNumber9)
                    End If

                    If TempStr = "" Or CurrTask.OutlineCode8 = TempStr Then
                        CurrTask.Duration = (TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptDuration) + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstDuration) * 4 + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesDuration)) / 6
                        'generate investment
                        'generate memorable task cost
                        If SM.estimateBudg Then
                            CurrTask.Cost = (TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptCost) + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstCost) * 4 + TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesCost)) / 6
                        End If

                    Else
                        CurrTask.Duration = 0
                        If SM.estimateBudg Then
                            CurrTask.Cost = 0
                        End If
                    End If

                End If
            Next
            ' One recalculation after all means are set yields the reference schedule read next.
            applicationObject.CalculateProject()
            'fixing means and costs
            For Each t In allTasks
                ' Each task's PERT-schedule duration and cost, including summary rollups, become
                ' the centre from which squared deviations are measured in both sampling paths.
                CurrTask = t
                If CurrTask IsNot Nothing Then
                    checkTmp(CurrTask)
                    tmp(CurrTask.Index).tmpDuration6 = CurrTask.Duration
                    tmp(CurrTask.Index).tmpDuration6 = CurrTask.Duration
                    tmp(CurrTask.Index).tmpCost6 = CurrTask.Cost
                End If
            Next
            ' The project summary gets its own entry and reference values because the later loops
            ' handle it separately.
            checkTmp(tmp_pmc)
            tmp(tmp_pmc.Index).tmpDuration6 = tmp_pmc.Duration
            tmp(tmp_pmc.Index).tmpCost6 = tmp_pmc.Cost
            NumTasks = 0
            'setting all tasks' means to the value of initial means and for
            'all tasks except summary adding 1 to number of tasks
            'setting variables required for Monte-Carlo calculations
            For Each t In exportedTasks
                CurrTask = t
                ' Seeds the precise-duration field with the PERT-mean duration and clears the sums
                ' for each exported task, summaries included, and then for the project summary.
                InitCalcForTask(CurrTask)
                NumTasks += 1
            Next
            InitCalcForTask(tmp_pmc)

            'calculating Monte-Carlo statistics
            If SM.optimizeCalc Then
                ' Fast path: each exported leaf task is sampled on its own without rescheduling,
                ' so nothing rolls up. Summary tasks and the project summary keep the zero sums
                ' from InitCalcForTask and end with zero mean and deviation, and the deadline
                ' counters are not incremented.
                Dim currentDurationSum As Double = 0
                Dim currentDurationPrecision As Double = 0
                Dim currentSquareDif As Single
                Dim currentDuration As Double = 0
                Dim currentCostSum As Double = 0
                Dim currentCostPrecision As Double = 0
                Dim currentCostSquareDif As Single
                Dim currentCost As Double = 0
                Dim meanDuration As Double = 0
                Dim meanCost As Double = 0
                Dim optDuration As Double = 0
                Dim estDuration As Double = 0
                Dim pesDuration As Double = 0
                Dim optCost As Double = 0
                Dim estCost As Double = 0
                Dim pesCost As Double = 0

                For Each t In exportedTasks
                    CurrTask = t
                    If Not CurrTask.Summary Then
                        meanDuration = tmp(CurrTask.Index).tmpDuration6
                        optDuration = TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptDuration)
                        estDuration = TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstDuration)
                        pesDuration = TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesDuration)
                        meanCost = tmp(CurrTask.Index).tmpCost6
                        optCost = TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptCost)
                        estCost = TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstCost)
                        pesCost = TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesCost)
                        currentDurationPrecision = 0
                        currentDurationSum = 0
                        currentCostSum = 0
                        currentCostPrecision = 0
                        ' Each iteration draws one duration and one cost; cost is drawn even
                        ' without budget estimation, so the random sequence is the same either
                        ' way. Each value and its squared distance from the reference mean are
                        ' added.
                        For Iter = 1 To SM.iter
                            currentDuration = TriDist(Rnd(), optDuration, estDuration, pesDuration)
                            currentCost = TriDist(Rnd(), optCost, estCost, pesCost)
                            currentDurationSum += currentDuration
                            currentSquareDif = currentDuration - meanDuration
                            currentDurationPrecision += currentSquareDif * currentSquareDif
                            If SM.estimateBudg Then
                                currentCostSum += currentCost
                                currentCostSquareDif = currentCost - meanCost
                                currentCostPrecision += currentCostSquareDif * currentCostSquareDif
                            End If
                        Next
                        ' Raw sums only; FinishCalcMeanAndCostForTask turns them into mean,
                        ' deviation and reliability.
                        tmp(CurrTask.Index).durationPrecision = currentDurationPrecision
                        tmp(CurrTask.Index).tmpNumber11 = currentDurationSum
                        tmp(CurrTask.Index).tmpNumber14 = currentCostSum
                        tmp(CurrTask.Index).costPrecision = currentCostPrecision
                    End If
                Next
            Else
                ' Full path: each iteration samples the event tasks, applies the branch rule to
                ' the others, reschedules the whole project and adds the resulting duration and
                ' cost of each exported task and the project summary, so rollups and scheduling
                ' effects are included.
                For Iter = 1 To SM.iter
                    If Not noEvents Then
                        For Each t In eventTasks
                            CurrTask = t
                            If Not CurrTask.Summary Then
                                CurrTask.Duration = TriDist(Rnd(), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptDuration), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstDuration), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesDuration))
                                CurrTask.Cost = TriDist(Rnd(), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptCost), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstCost), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesCost))


                                ' The scenario is chosen from this iteration's sample, so a
                                ' group's branch can differ between iterations.
                                If CurrTask.Finish > CurrTask.Deadline Then
                                    TaskHelper.FieldValue(CurrTask, SM.cfTRMOutlineCode) = My.Resources.strings.TRM_SCENARIO_PES
                                Else
                                    TaskHelper.FieldValue(CurrTask, SM.cfTRMOutlineCode) = My.Resources.strings.TRM_SCENARIO_EST
                                End If

                                scenarioCodes(tmp(CurrTask.Index).tmpNumber9) = TaskHelper.FieldValue(CurrTask, SM.cfTRMOutlineCode)
                            End If
                        Next
                    End If

                    For Each t In notEventTasks
                        CurrTask = t
                        If Not CurrTask.Summary Then


                            If noEvents Then
                                TempStr = ""
                            Else
                                TempStr = scenarioCodes(tmp(CurrTask.Index).tmpNumber9)
                            End If

                            If TempStr = "" Or CurrTask.OutlineCode8 = TempStr Then
                                CurrTask.Duration = TriDist(Rnd(), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptDuration), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstDuration), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesDuration))
                                If SM.estimateBudg Then

                                    CurrTask.Cost = TriDist(Rnd(), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMOptCost), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMEstCost), TaskHelper.GetFieldValue(CurrTask, SM.cfTRMPesCost))

                                End If
                            Else
                                CurrTask.Duration = 0
                                If SM.estimateBudg Then
                                    CurrTask.Cost = 0
                                End If

                            End If
                        End If
                    Next
                    ' One reschedule per iteration after all edits; this is the work the fast path
                    ' avoids.
                    applicationObject.CalculateProject()
                    For Each t In exportedTasks
                        CurrTask = t
                        CalcNextIterForTask(CurrTask)
                    Next
                    CalcNextIterForTask(tmp_pmc)
                    'Now calculate the amount of the current iteration project delayed
                    If Not tmpDeadline Is Nothing Then

                        ' Counts iterations in which the project finishes by the deadline task's
                        ' deadline and in which total cost stays within the kept deadline-task
                        ' cost.
                        If applicationObject.ActiveProject.ProjectFinish <= tmpDeadline.Deadline Then tmp(tmpDeadline.Index).tmpNumber16 += 1
                        If tmp_pmc.Cost <= tmpDeadlineCost Then tmp(tmpDeadline.Index).tmpNumber17 += 1
                    End If

                Next 'Iter
            End If
            ' Turns the sums into mean and deviation fields for each exported task and the project
            ' summary; SM.iter must be at least 2 for the deviation divisor.
            For Each t In exportedTasks
                CurrTask = t
                FinishCalcMeanAndCostForTask(CurrTask)
            Next
            FinishCalcMeanAndCostForTask(tmp_pmc)
            'assigning calculated reserve lenghts to tasks
            For Each t In allTasks
                CurrTask = t
                If CurrTask IsNot Nothing AndAlso Not CurrTask.Summary Then
                    ' Each leaf gets mean plus SM.reserve deviations. Example: mean 4800 minutes,
                    ' deviation 960, reserve 1.28 gives 6028.8.
                    CurrTask.Duration = TaskHelper.FieldValue(CurrTask, SM.cfTRMPreciseDuration) + TaskHelper.FieldValue(CurrTask, SM.cfTRMDurationDisp) * SM.reserve
                    If SM.roundToDays Then
                        Dim ONEDAY As Integer = 480
                        ' 480 minutes is one 8-hour day in Project's minute-based durations. CInt
                        ' rounds to the nearest day (banker's rounding at .5), so 6028.8 / 480 =
                        ' 12.56 becomes 13 days, 6240 minutes. A task with a nonzero estimate that
                        ' rounds to zero keeps one day.
                        CurrTask.Duration = CInt(CurrTask.Duration / ONEDAY) * ONEDAY
                        If CurrTask.Duration = 0 And TaskHelper.FieldValue(CurrTask, SM.cfTRMEstDuration) <> 0 Then
                            CurrTask.Duration = 480
                        End If
                    End If
                    If SM.estimateBudg Then
                        ' Cost gets the same mean plus reserve-deviation rule without rounding.
                        CurrTask.Cost = TaskHelper.FieldValue(CurrTask, SM.cfTRMPreciseCost) + TaskHelper.FieldValue(CurrTask, SM.cfTRMCostDisp) * SM.reserve
                    End If
                End If
            Next
            'calculatint deadline reserve
            If ReserveTaskOld And SM.reserveTask And restoreOriginalState = False Then
                applicationObject.CalculateProject()
                Dim resDur As Double = 480
                Dim resCost As Double = 0
                ' The project-level target is built like a task's, as mean plus reserve
                ' deviations, optionally rounded to days. Subtracting the current project duration
                ' leaves the buffer length, and the reserve task carries the cost above the
                ' current total. Both are clamped at zero.
                resDur = TaskHelper.FieldValue(tmp_pmc, SM.cfTRMPreciseDuration) + TaskHelper.FieldValue(tmp_pmc, SM.cfTRMDurationDisp) * SM.reserve
                If SM.roundToDays Then
                    Dim ONEDAY As Integer = 480
                    resDur = CInt(resDur / ONEDAY) * ONEDAY
                    If resDur = 0 And TaskHelper.FieldValue(tmp_pmc, SM.cfTRMEstDuration) <> 0 Then
                        resDur = 480
                    End If
                End If
                resDur = resDur - tmp_pmc.Duration
                If SM.estimateBudg Then
                    resCost = TaskHelper.FieldValue(tmp_pmc, SM.cfTRMPreciseCost) + TaskHelper.FieldValue(tmp_pmc, SM.cfTRMCostDisp) * SM.reserve
                End If
                ' The buffer task is added at outline level 1, starting at the project finish,
                ' under the name that ji deletes at its start.
                Dim tmp_pmcReserve = applicationObject.ActiveProject.Tasks.Add(My.Resources.strings.TRM_RESERVETASKNAME)
                tmp_pmcReserve.OutlineLevel = 1
                tmp_pmcReserve.Start = applicationObject.ActiveProject.ProjectFinish
                tmp_pmcReserve.Duration = IIf(resDur > 0, resDur, 0)
                tmp_pmcReserve.Cost = IIf(resCost - tmp_pmc.Cost > 0, resCost - tmp_pmc.Cost, 0)
            End If
            'counting final number of iterations project is delayed
            If Not tmpDeadline Is Nothing Then
                ' Hit counts become fractions: 40 on-time iterations out of 50 give 0.8.
                tmp(tmpDeadline.Index).tmpNumber16 /= SM.iter
                tmp(tmpDeadline.Index).tmpNumber17 /= SM.iter
            End If
            If restoreOriginalState Then
                For Each t In allTasks
                    CurrTask = t
                    If CurrTask IsNot Nothing AndAlso Not CurrTask.Summary Then
                        ' Only leaves are restored; summary values come back from the final
                        ' recalculation.
                        CurrTask.Duration = tmp(CurrTask.Index).bckDuration
                        CurrTask.Cost = tmp(CurrTask.Index).bckCost
                    End If
                Next
            End If
            ' Turns screen updating back on, recalculates with the final values, returns to the
            ' caller's calculation mode and clears the filter.
            applicationObject.ScreenUpdating = True
            applicationObject.CalculateProject()
            applicationObject.Calculation = CalcMode
            applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_ALLTASKS)
            MessageBox.Show(My.Resources.strings.TRM_MSG_CALCCOMPLEATED, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Prepares one task for accumulation: creates its tmp entry if needed, writes its current
    ''' PERT-mean duration to the precise-duration field and zeroes the sums. Cost fields and sums
    ''' are only touched when budgets are estimated.
    ''' </summary>
    Public Sub InitCalcForTask(ByVal t As Microsoft.Office.Interop.MSProject.Task)
        'empty task temp dt
        If tmp.ContainsKey(t.Index) = False Then
            tmp.Add(t.Index, New tempTaskData())
        End If
        TaskHelper.SetFieldValue(t, SM.cfTRMPreciseDuration, t.Duration)
        tmp(t.Index).durationPrecision = 0
        tmp(t.Index).tmpNumber11 = 0
        If SM.estimateBudg Then
            TaskHelper.FieldValue(t, SM.cfTRMPreciseCost) = t.Cost
            tmp(t.Index).tmpNumber14 = 0
            tmp(t.Index).costPrecision = 0
        End If
    End Sub

    ''' <summary>
    ''' Adds one rescheduled iteration: the duration to its sum and its squared distance from the
    ''' reference mean tmpDuration6 to the deviation sum, with cost handled the same way when
    ''' budgets are estimated. InitCalcForTask must have created the entry. Example: reference 2400,
    ''' sample 2880 adds 2880 and 230400.
    ''' </summary>
    Public Sub CalcNextIterForTask(ByVal t As Microsoft.Office.Interop.MSProject.Task)
        tmp(t.Index).tmpNumber11 += t.Duration
        Dim tmpduration As Single = t.Duration - tmp(t.Index).tmpDuration6
        tmp(t.Index).durationPrecision += tmpduration * tmpduration
        If SM.estimateBudg Then
            tmp(t.Index).tmpNumber14 += t.Cost
            Dim tmpcost As Single = t.Cost - tmp(t.Index).tmpCost6
            tmp(t.Index).costPrecision += tmpcost * tmpcost
        End If
    End Sub
    ''' <summary>
    ''' The mean is the sum over SM.iter; the deviation is the square root of the squared-deviation
    ''' sum over SM.iter - 1, measured around the reference mean and not the sample mean.
    ''' </summary>
    Public Sub FinishCalcMeanAndCostForTask(ByVal t As Microsoft.Office.Interop.MSProject.Task)
        TaskHelper.SetFieldValue(t, SM.cfTRMPreciseDuration, tmp(t.Index).tmpNumber11 / SM.iter)
        'precision of duration
        TaskHelper.FieldValue(t, SM.cfTRMDurationDisp) = Math.Sqrt(tmp(t.Index).durationPrecision / (SM.iter - 1))
        'detect coefficient of reliability for duration
        If TaskHelper.GetFieldValue(t, SM.cfTRMPreciseDuration) = 0 Then
            ' A zero mean leaves reliability at zero instead of dividing by it.
            tmp(t.Index).durationPrecision = 0
        Else
            ' Reliability is 1.28 deviations over the square root of the iteration count, as a
            ' percent of the mean: the half-width of an 80% two-sided normal interval for the
            ' mean. Example: deviation 480, 100 iterations, mean 4800 gives 1.28 * 480 / 10 / 4800
            ' * 100 = 1.28. It replaces the sum in tmp and is not written to a field here.
            tmp(t.Index).durationPrecision = 1.28 * TaskHelper.FieldValue(t, SM.cfTRMDurationDisp) / Math.Sqrt(SM.iter) / TaskHelper.GetFieldValue(t, SM.cfTRMPreciseDuration) * 100
        End If

        If SM.estimateBudg Then
            ' Cost statistics use the same formulas and are skipped when budgets are not
            ' estimated, leaving the cost fields as they were.
            TaskHelper.FieldValue(t, SM.cfTRMPreciseCost) = tmp(t.Index).tmpNumber14 / SM.iter
            'precision of cost
            TaskHelper.FieldValue(t, SM.cfTRMCostDisp) = Math.Sqrt(tmp(t.Index).costPrecision / (SM.iter - 1))
            'detect coefficient of reliability for cost
            If TaskHelper.FieldValue(t, SM.cfTRMPreciseCost) = 0 Then
                tmp(t.Index).costPrecision = 0
            Else
                tmp(t.Index).costPrecision = 1.28 * TaskHelper.FieldValue(t, SM.cfTRMCostDisp) / Math.Sqrt(SM.iter) / TaskHelper.FieldValue(t, SM.cfTRMPreciseCost) * 100
            End If

        End If
    End Sub
    ''' <summary>
    ''' Fills the settings dialog from the current SM values and copies them back only on OK; any
    ''' other result sets myCancel. The iteration box shows Min(MaxIter or 3000, 50) when SM.iter is
    ''' -1.
    ''' </summary>
    Private Sub GetCalcSettings()
        Dim MaxIterNumber As Integer
        Dim TRMSettingsDialog As New TRMSettings
        'Create options dialog
        MaxIterNumber = Min(IIf(MaxIter = 0, 3000, MaxIter), DFL_ITER)
        'Set initial values of the dialog box
        TRMSettingsDialog.nIter.Text = IIf(SM.iter = -1, MaxIterNumber.ToString, SM.iter.ToString)
        ' The radio button comes from SM.reserve ranges: 1.28 and above is 90%, 1.05 to 1.28 is
        ' 85%, 0.65 to 1.05 is 75% and below 0.65 is 50%, close to the standard normal one-sided
        ' quantiles for those levels.
        TRMSettingsDialog.probability90.Checked = (SM.reserve >= 1.28)
        TRMSettingsDialog.probability85.Checked = (SM.reserve >= 1.05 And SM.reserve < 1.28)
        TRMSettingsDialog.probability75.Checked = (SM.reserve >= 0.65 And SM.reserve < 1.05)
        TRMSettingsDialog.probability50.Checked = (SM.reserve < 0.65)
        ' Reserve is shown as a percentage of one deviation, so 1.28 displays as 128.
        TRMSettingsDialog.riskReserve.Text = (SM.reserve * 100).ToString
        TRMSettingsDialog.estimateBudg.Checked = SM.estimateBudg
        TRMSettingsDialog.useEvents.Checked = SM.useEvents
        TRMSettingsDialog.roundToDays.Checked = SM.roundToDays
        TRMSettingsDialog.MaxIter = MaxIter
        TRMSettingsDialog.Lic = Lic
        TRMSettingsDialog.optimizeCalc.Checked = SM.optimizeCalc
        TRMSettingsDialog.reserveTask.Checked = SM.reserveTask

        If TRMSettingsDialog.ShowDialog() = DialogResult.OK Then
            restoreOriginalState = TRMSettingsDialog.restoreOriginalState
            SM.iter = TRMSettingsDialog.nIter.Text
            ' Read back by dividing by 100, so 128 becomes 1.28.
            SM.reserve = TRMSettingsDialog.riskReserve.Text / 100
            SM.estimateBudg = TRMSettingsDialog.estimateBudg.Checked
            SM.useEvents = TRMSettingsDialog.useEvents.Checked
            SM.roundToDays = TRMSettingsDialog.roundToDays.Checked
            SM.optimizeCalc = TRMSettingsDialog.optimizeCalc.Checked
            SM.reserveTask = TRMSettingsDialog.reserveTask.Checked
            ApplyLicense(TRMSettingsDialog.Lic)

        Else
            myCancel = True 'Иначе что-то не то ...
        End If

    End Sub
    'Proc ckIter
    Private Sub getIter()
        ' Prompts for the iteration count and asks again by recursion after each bad entry, until
        ' a value from 1 to 3000 (within MaxIter when that is nonzero) is given or the answer is
        ' empty, as InputBox returns on Cancel, which sets myCancel. The offered default is the
        ' smaller of 50 and the cap.
        Dim iterstr As Object
        Dim t As Integer
        If MaxIter = 0 Then
            t = 3000
        Else
            t = MaxIter
        End If
        iterstr = InputBox(My.Resources.strings.TRM_MSG_GETITER, "Turbo Risk Manager", Min(t, DFL_ITER))
        If iterstr = "" Then
            myCancel = True
            Exit Sub
        End If
        If Not IsNumeric(iterstr) Then
            MessageBox.Show(My.Resources.strings.MSG_NOTANUMBER, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            getIter()
            Exit Sub
        End If

        ' Inclusive range 1 to 3000 written as 0 < n and 3001 > n.
        If (0 < iterstr) And (3001 > iterstr) Then
            ' A nonzero MaxIter narrows the range further and asks again, showing the cap.
            If (MaxIter <> 0) And (iterstr > MaxIter) Then
                MessageBox.Show(My.Resources.strings.TRM_MSG_LIC_TOOMANYITERS & " " & MaxIter, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
                getIter()
                Exit Sub
            Else
                SM.iter = iterstr
            End If
        Else
            MessageBox.Show(My.Resources.strings.TRM_MSG_ERRITERNUM, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            getIter()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Builds and applies a filter on Flag10 against the NO value and percent complete not 100%,
    ''' selects all visible rows and keeps them as exportedTasks. The project summary row is hidden
    ''' during the selection so it is not picked up, and the previous display setting is put back on
    ''' both the empty and the normal path.
    ''' </summary>
    Private Sub setExportedTasks()
        Dim oldDisplayProjectSummaryTaskState As Boolean = applicationObject.ActiveProject.DisplayProjectSummaryTask
        applicationObject.ActiveProject.DisplayProjectSummaryTask = False
        applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCEXPTASKS, True, True, True, , , My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_FLAG + "10", , My.Resources.ApplicationDependentStrings.TRM_COMPARE_EQUALS, My.Resources.ApplicationDependentStrings.NO, My.Resources.ApplicationDependentStrings.TRM_LOGICAL_AND, True, True)
        applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCEXPTASKS, True, False, False, , , , My.Resources.ApplicationDependentStrings.FIELD_COMPLETE, My.Resources.ApplicationDependentStrings.TRM_COMPARE_NOTEQUALS, "100%")
        applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCEXPTASKS)
        applicationObject.SelectAll()

        ' check if exported tasks exist
        If applicationObject.ActiveSelection.Tasks Is Nothing Then
            myCancel = True
            MessageBox.Show(My.Resources.strings.TRM_MSG_NOEXPORTEDTASKS, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            applicationObject.ActiveProject.DisplayProjectSummaryTask = oldDisplayProjectSummaryTaskState
            Exit Sub
        End If

        exportedTasks = applicationObject.ActiveSelection.Tasks
        ' The count is checked against MaxTasks only after the summary display has been put back.
        Dim taskNum As Integer = exportedTasks.Count
        applicationObject.ActiveProject.DisplayProjectSummaryTask = oldDisplayProjectSummaryTaskState
        If (MaxTasks <> 0) And (taskNum > MaxTasks) Then
            MessageBox.Show(My.Resources.strings.TRM_MSG_LIC_TOOMANYTASKS & " " & MaxTasks, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            myCancel = True
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Takes allTasks from the unfiltered view, optionally numbers event groups, then builds three
    ''' filtered selections: eventTasks, notEventTasks and monteCarloTasks. In each pair of
    ''' FilterEdit calls, the one with Create True defines the filter's first condition and the one
    ''' with Create False adds a second row to it.
    ''' </summary>
    Private Sub setMonteCarloTasks()
        applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_ALLTASKS)
        If SM.useEvents Then
            ' Sorting by OutlineCode7 puts equal event codes next to each other, which the
            ' numbering loop below depends on.
            applicationObject.Sort(My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_OUTLINECODE + "7", True, , , , , , False) ' sort tasks by event
        End If ' of use event condition

        applicationObject.SelectAll()
        allTasks = applicationObject.ActiveSelection.Tasks
        Dim uniqueEventCount As Integer = 0
        Dim currentEventName As String = ""
        If SM.useEvents Then

            For Each t In allTasks
                ' Rows that are Nothing are skipped.
                Dim task = CType(t, Microsoft.Office.Interop.MSProject.Task)
                If task Is Nothing Then Continue For
                'Extract a run once find probabylistic task
                If SM.useEvents Then ' only useEvents 
                    ' Each time the code rises above the last one seen, a new group number starts,
                    ' so in sorted order each distinct code gets the next number. Example: codes
                    ' "", A, A, B give 0, 1, 1, 2.
                    If task.OutlineCode7 > currentEventName Then
                        uniqueEventCount += 1
                        currentEventName = task.OutlineCode7
                    End If
                    checkTmp(task)
                    ' Every task gets a group number, including tasks with no event code, which
                    ' stay in group 0 until a code appears.
                    tmp(task.Index).tmpNumber9 = uniqueEventCount
                End If ' only use events

            Next ' of task in all tasks loop
            ' sort tasks
            applicationObject.Sort(My.Resources.ApplicationDependentStrings.TRM_SORT_IDENT, True)

            ' tasks with event
            applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCEVENTTASKS, True, True, True, , , My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_FLAG + "11", , My.Resources.ApplicationDependentStrings.TRM_COMPARE_EQUALS, My.Resources.ApplicationDependentStrings.NO, My.Resources.ApplicationDependentStrings.TRM_LOGICAL_AND, True)
            ' исключение суммарных задач
            applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCEVENTTASKS, True, False, False, , , , My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_OUTLINECODE + "8", My.Resources.ApplicationDependentStrings.TRM_COMPARE_EQUALS, My.Resources.strings.TRM_SCENARIO_EV)

            ' Event tasks: the Flag11 test against NO and OutlineCode8 equal to the event scenario
            ' value.
            applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCEVENTTASKS)
            applicationObject.SelectAll()
            eventTasks = applicationObject.ActiveSelection.Tasks
        Else
            eventTasks = Nothing
        End If  '  of useevents cond
        ' non event tasks
        applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCNOTEVENTTASKS, True, True, True, , , My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_FLAG + "11", , My.Resources.ApplicationDependentStrings.TRM_COMPARE_EQUALS, My.Resources.ApplicationDependentStrings.NO, My.Resources.ApplicationDependentStrings.TRM_LOGICAL_AND, True, False)
        ' исключение суммарных задач
        applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCNOTEVENTTASKS, True, False, False, , , , My.Resources.ApplicationDependentStrings.FIELD_COMPLETE, My.Resources.ApplicationDependentStrings.TRM_COMPARE_NOTEQUALS, "100%")
        ' Non-event set: the Flag11 test and not 100% complete, with summary rows hidden by the
        ' final False argument.
        applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCNOTEVENTTASKS)
        applicationObject.SelectAll()
        notEventTasks = applicationObject.ActiveSelection.Tasks
        ' all tasks 
        ' исключение суммарных задач
        applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCTASKS, True, True, True, , , My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_FLAG + "11", , My.Resources.ApplicationDependentStrings.TRM_COMPARE_EQUALS, My.Resources.ApplicationDependentStrings.NO, My.Resources.ApplicationDependentStrings.TRM_LOGICAL_AND, True, True)
        applicationObject.FilterEdit(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCTASKS, True, False, False, , , , My.Resources.ApplicationDependentStrings.FIELD_COMPLETE, My.Resources.ApplicationDependentStrings.TRM_COMPARE_NOTEQUALS, "100%")

        ' Same conditions as the non-event set, but with summary rows shown.
        applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_MCTASKS)
        applicationObject.SelectAll()
        monteCarloTasks = applicationObject.ActiveSelection.Tasks
        'Check if 1 or more tasks are selected
        If applicationObject.ActiveSelection.Tasks Is Nothing Then
            ' An empty selection cancels the run and puts the all-tasks filter back.
            MessageBox.Show(My.Resources.strings.TRM_MSG_NORISKTASKS, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            myCancel = True
            applicationObject.FilterApply(My.Resources.ApplicationDependentStrings.TRM_FILTER_ALLTASKS)
        End If
    End Sub
    ' calculate triangle distribution function
    Private Function TriDist(ByVal prob As Single, ByVal opt As Single, ByVal expect As Single, ByVal pess As Single) As Single
        ' Inverse of the triangular cumulative distribution: prob from 0 to 1 maps to a value
        ' between opt and pess with its mode at expect, and break is the mode's position as a
        ' fraction of the range. Example with 2, 5, 14: range 12, break 0.25; prob 0.25 gives 2 +
        ' sqrt(0.0625) * 12 = 5, and prob 0.5 gives 14 - sqrt(0.375) * 12, about 6.65. A zero
        ' range returns expect.
        Dim range As Single
        Dim break As Single
        Dim dist As Single

        range = pess - opt
        If range = 0 Then
            dist = expect
        Else
            break = (expect - opt) / range
            If prob <= break Then
                dist = opt + Math.Pow(prob * break, 0.5) * range
            End If
            If prob > break Then
                dist = pess - Math.Pow((1 - prob) * (1 - break), 0.5) * range
            End If
        End If
        TriDist = dist
    End Function


End Class
End Namespace
