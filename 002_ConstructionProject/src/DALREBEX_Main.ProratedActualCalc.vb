' For every active task that is not a summary or an external task and whose Parent id equals the
' project's ID, the routine acts on Text29. When Text29 matches the first code list, the first
' Flag20 assignment with actual work becomes the lead, and its daily work and actual work are
' copied onto the Flag16 follower assignments in proportion to each follower's share of the lead's
' work. The other assignments are then held inside the lead's date window, and a task with an
' actual finish has its assignments and actual dates brought in line. When Text29 matches neither
' list, Cost4 through Cost8 are cleared on the task and on its assignments. The task type is
' forced to fixed work while values are written and is restored afterwards.
Imports System.Net.Mail
Imports ConstructionProject.Calendar
Imports ConstructionProject.Forms
Imports ConstructionProject.Forms.frmMaterialResource
Imports ConstructionProject.Forms.frmNotesUpdate
Imports ConstructionProject.Forms.frmProgress
Imports ConstructionProject.Forms.ProjectProperty_frm
Imports ConstructionProject.Forms.ResourceInput
Imports ConstructionProject.DALREBEX_Constants
Imports ConstructionProject.DALREBEX_Main
Imports ConstructionProject.DALREBEX_ProjAddInTools
Imports ConstructionProject.DALREBEX_Tasks
Imports ConstructionProject.ProjAddInTools
Imports ConstructionProject.Resource
Imports ConstructionProject.SSDC_Main
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports PG = ConstructionProject.ProgressControls
Imports TaskCustomValue = Microsoft.Office.Interop.MSProject.PjTaskCustomField

Partial Public NotInheritable Class DALREBEX_Main

#Region "Existing Main Sub"

    ''' <summary>
    ''' Runs through the project's tasks one by one and reports progress for each task it processes.
    ''' Inner Try blocks swallow errors for a single assignment, so one failing assignment does not
    ''' stop the rest. An error that reaches the outer handler ends the whole pass and is reported
    ''' once.
    ''' </summary>
    Friend Shared Sub ProratedActualCalc(pj As MSProject.Project)
        Try
            For Each tsk As MSProject.Task In pj.Tasks
                ' Only real leaf tasks of this project are touched: summaries, inactive tasks,
                ' external tasks and tasks whose Parent id differs from the project's ID are
                ' skipped.
                If tsk IsNot Nothing AndAlso Not tsk.Summary AndAlso tsk.Active AndAlso tsk.Parent IsNot Nothing AndAlso tsk.Parent.id = pj.ID AndAlso Not tsk.ExternalTask Then
                    ' CheckInStr decides whether Text29 is one of the listed codes; only those
                    ' tasks get the lead and follower distribution.
                    If CheckInStr("CON,СМР,БМР", tsk.Text29) Then
                        ShowProgress(String.Format(My.Resources.DALREBEXLoc_messages.MainProgress_pror, CStr(tsk.ID)))
                        ' DoEvents lets the progress message repaint before the task's assignments
                        ' are rewritten.
                        System.Windows.Forms.Application.DoEvents()
                        ' The type the task had on entry is kept so it can be put back at the end,
                        ' whatever type changes happen in between.
                        Dim origType As MSProject.PjTaskFixedType = tsk.Type
                        Dim mainAssg As MSProject.Assignment
                        Dim actualTsv, workTsv As MSProject.TimeScaleValues
                        Dim taskFinish, finishDate, startDate As Date
                        Dim ratio As Double
                        Dim curType As MSProject.PjTaskFixedType = tsk.Type
                        ' With fixed work, later edits to dates and timephased values leave each
                        ' assignment's total work in place instead of recalculating it.
                        If Not curType.Equals(MSProject.PjTaskFixedType.pjFixedWork) Then
                            tsk.Type = MSProject.PjTaskFixedType.pjFixedWork
                        End If
                        mainAssg = Nothing
                        actualTsv = Nothing
                        workTsv = Nothing
                        ' Without a lead, the window defaults to the task's own start and finish
                        ' and the scale ratio stays 1.
                        taskFinish = CDate(tsk.Finish)
                        Dim taskStart As Date = CDate(tsk.Start)
                        finishDate = taskFinish
                        startDate = taskStart
                        ratio = 1.0
                        Dim assg As MSProject.Assignment
                        Dim num As Double
                        ' Only the first assignment with Flag20 is looked at; both branches below
                        ' leave the loop after it.
                        For Each assg In tsk.Assignments
                            If assg.Flag20 Then
                                If assg.ActualWork > 0 Then
                                    ' When actual work already equals total work within 0.00001,
                                    ' remaining work is zeroed so the lead counts as fully done.
                                    If Math.Abs(assg.Work - assg.ActualWork) < 0.00001 Then
                                        assg.RemainingWork = 0.0
                                    End If
                                    mainAssg = assg
                                    ' The lead's timephased data is read only after
                                    ' CorrectAssg_WorkTimephased has run on it.
                                    CorrectAssg_WorkTimephased(mainAssg)
                                    ' Both arrays cover the lead's own span in daily buckets, so
                                    ' entry i in each is the same day. The followers' arrays read
                                    ' later use the same window, so their indexes line up.
                                    actualTsv = mainAssg.TimeScaleData(assg.Start, assg.Finish, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                                    workTsv = mainAssg.TimeScaleData(assg.Start, assg.Finish, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                                    ' From here on the lead's start and finish define the window
                                    ' that every other assignment is held to.
                                    startDate = CDate(assg.Start)
                                    finishDate = CDate(assg.Finish)
                                    ' When the lead's volume (a material's Work over WorkScaler)
                                    ' differs from Number20, the followers are scaled by volume /
                                    ' Number20. For example, 120 / 100 gives a ratio of 1.2, so a
                                    ' 50 h follower becomes 60 h. A zero Number20 leaves the ratio
                                    ' at 1.
                                    Dim volume As Double = If(assg.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial, assg.Work / DALREBEX_Constants.WorkScaler, assg.Work)
                                    If Math.Abs(volume - assg.Number20) > 0.00001 Then
                                        num = assg.Number20
                                        If Not num.Equals(0.0) Then
                                            ratio = CDbl(volume / assg.Number20)
                                        End If
                                    End If
                                    Exit For
                                End If
                                ' A Flag20 assignment with no actual work becomes no lead.
                                ' Instead, any actual work on the Flag16 followers is cleared, and
                                ' mainAssg stays Nothing, so the rest of the task's processing is
                                ' skipped.
                                For Each otherAssg As MSProject.Assignment In tsk.Assignments
                                    If otherAssg.Flag16 AndAlso Not otherAssg.Flag20 AndAlso otherAssg.ActualWork > 0.0 Then
                                        otherAssg.ActualWork = 0.0
                                    End If
                                Next
                                Exit For
                            End If
                        Next
                        If mainAssg IsNot Nothing Then
                            ' The earliest start begins at the lead's start and can only move
                            ' earlier as other assignments are checked.
                            Dim earliestStart As Date = CDate(mainAssg.Start)
                            Dim latestFinish, earliestActualStart As Date
                            Dim isFinished As Boolean
                            For Each ar As MSProject.Assignment In tsk.Assignments
                                ' An assignment with nonzero work below 1e-8 is zeroed and takes
                                ' no part in the distribution.
                                If Not ar.Work.Equals(0.0) AndAlso ar.Work < 0.00000001 Then
                                    ar.Work = 0
                                Else
                                    Try
                                        ' Followers are Flag16 assignments that are not Flag20 and
                                        ' are not cost resources.
                                        If ar.Flag16 AndAlso Not ar.Flag20 AndAlso ar.ResourceType <> MSProject.PjResourceTypes.pjResourceTypeCost Then
                                            If Not ratio.Equals(1.0) Then
                                                ' The volume ratio found on the lead scales the
                                                ' follower's total work before its share is taken.
                                                ar.Work = ar.Work * ratio
                                            End If
                                            ' The share is the follower's fraction of the lead's
                                            ' work. For example, 1800 against 7200 gives 0.25, and
                                            ' every lead value is multiplied by it.
                                            Dim share As Double = CDbl(ar.Work / mainAssg.Work)
                                            ' The follower's work is saved so it can be written
                                            ' back after being zeroed below.
                                            Dim origWork As Double = CDbl(ar.Work)
                                            ' The follower's arrays are read over the lead's
                                            ' window, so their index i matches the lead's index i.
                                            Dim assgActualTsv As MSProject.TimeScaleValues = ar.TimeScaleData(startDate, finishDate, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                                            Dim assgWorkTsv As MSProject.TimeScaleValues = ar.TimeScaleData(startDate, finishDate, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                                            Dim expectedActual As Double
                                            ' The lead counts as finished only when its actual
                                            ' finish holds a date and its percent work complete is
                                            ' 100.
                                            If TypeOf mainAssg.ActualFinish Is Date AndAlso mainAssg.PercentWorkComplete = 100 Then
                                                ' A follower that already matches the lead's
                                                ' completion and actual dates is left alone.
                                                If Not ar.PercentWorkComplete = 100 OrElse Not ar.ActualStart.Equals(mainAssg.ActualStart) OrElse Not ar.ActualFinish.Equals(mainAssg.ActualFinish) Then
                                                    ' Zeroing work and percent complete clears the
                                                    ' follower's progress. Its actual start is then
                                                    ' copied from the lead and its saved work is
                                                    ' restored.
                                                    ar.Work = 0
                                                    ar.PercentWorkComplete = 0
                                                    ar.ActualStart = mainAssg.ActualStart
                                                    ar.Work = origWork
                                                    If Not ar.Finish.Equals(mainAssg.ActualFinish) Then
                                                        ar.Finish = mainAssg.ActualFinish
                                                    End If
                                                    ' Day by day, on a day with no lead actual, the
                                                    ' follower's planned work is set to the lead's
                                                    ' planned work times share, or to zero where the
                                                    ' lead planned none. On a day with lead actual, the
                                                    ' follower's actual is set to that actual times
                                                    ' share. For example, 480 at share 0.25 gives 120.
                                                    For idx As Integer = 1 To actualTsv.Count
                                                        Dim actVal As Double = DVal(actualTsv(idx).Value)
                                                        Dim wrkVal As Double = DVal(workTsv(idx).Value)
                                                        ' Days beyond the end of the follower's array are
                                                        ' skipped, and a failed write skips only that day.
                                                        If idx <= assgWorkTsv.Count Then
                                                            Try
                                                                If actVal = 0 Then
                                                                    If wrkVal = 0 AndAlso Not DVal(assgWorkTsv(idx).Value).Equals(0.0) Then
                                                                        assgWorkTsv(idx).Value = 0
                                                                    ElseIf Math.Abs(DVal(assgWorkTsv(idx).Value) - wrkVal * share) > 0.00001 Then
                                                                        assgWorkTsv(idx).Value = wrkVal * share
                                                                    End If
                                                                ElseIf Math.Abs(DVal(assgActualTsv(idx).Value) - actVal * share) > 0.00001 Then
                                                                    assgActualTsv(idx).Value = actVal * share
                                                                End If
                                                            Catch
                                                            End Try
                                                        End If
                                                        ' Each pass keeps the follower's finish, or its
                                                        ' start when the project is scheduled from finish,
                                                        ' pinned to the lead's window edge.
                                                        If pj.ScheduleFromStart Then
                                                            If Not ar.Finish.Equals(finishDate) Then
                                                                ar.Finish = finishDate
                                                            End If
                                                        ElseIf Not ar.Start.Equals(startDate) Then
                                                            ar.Start = startDate
                                                        End If
                                                    Next
                                                End If
                                            Else
                                                ' When the lead is not finished,
                                                ' AssgActualandRemaining_Calc gets the same window
                                                ' and arrays to split actual and remaining work.
                                                AssgActualandRemaining_Calc(pj, ar, startDate, finishDate, mainAssg, assgWorkTsv, assgActualTsv, workTsv, actualTsv)
                                            End If
                                            ' The follower's total actual must be the lead's
                                            ' actual times share. For example, 4800 at share 0.25
                                            ' gives 1200. It is rewritten only when it is off by
                                            ' more than 0.2 and the expected value is not zero.
                                            expectedActual = CDbl(mainAssg.ActualWork * share)
                                            If Not expectedActual.Equals(0.0) AndAlso Math.Abs(ar.ActualWork - expectedActual) > 0.2 Then
                                                ar.ActualWork = expectedActual
                                            End If
                                            ' When the lead is 100% complete, the follower's
                                            ' actual is raised to its work and it is marked 100%
                                            ' complete.
                                            If mainAssg.PercentWorkComplete = 100 AndAlso Not ar.Work.Equals(ar.ActualWork) Then
                                                ar.ActualWork = ar.Work
                                                If Not ar.Work.Equals(ar.ActualWork) Then
                                                    ar.Work = ar.ActualWork
                                                End If
                                                ar.PercentWorkComplete = 100
                                            End If
                                        End If
                                    Catch ex As Exception
                                    End Try
                                End If
                                ' Every assignment, including ones skipped above, can pull the
                                ' earliest start earlier.
                                If ar.Start < earliestStart Then
                                    earliestStart = CDate(ar.Start)
                                End If
                            Next
                            ' The task start is moved only when it lies before every assignment
                            ' start and the constraint is ASAP (forward scheduling) or ALAP
                            ' (backward). Setting Start can change the constraint, so the same
                            ' constraint type is written back.
                            If tsk.Start < earliestStart Then
                                If pj.ScheduleFromStart Then
                                    If tsk.ConstraintType = MSProject.PjConstraint.pjASAP Then
                                        tsk.Start = earliestStart
                                        tsk.ConstraintType = MSProject.PjConstraint.pjASAP
                                    End If
                                ElseIf tsk.ConstraintType = MSProject.PjConstraint.pjALAP Then
                                    tsk.Start = earliestStart
                                    tsk.ConstraintType = MSProject.PjConstraint.pjALAP
                                End If
                            End If
                            ' The seeds are crossed on purpose: the latest finish starts at the
                            ' task start and the earliest actual start at the task finish, so any
                            ' real assignment date replaces them.
                            latestFinish = CDate(tsk.Start)
                            earliestActualStart = CDate(tsk.Finish)
                            isFinished = TypeOf tsk.ActualFinish Is Date
                            For Each cx As MSProject.Assignment In tsk.Assignments
                                ' Work is captured before any date edit, so a change caused by
                                ' moving dates can be detected and undone further down.
                                Dim assgWork As Double = CDbl(cx.Work)
                                ' This block covers only assignments that are neither lead nor
                                ' follower.
                                If Not cx.Flag20 AndAlso Not cx.Flag16 Then
                                    If Not TypeOf cx.ActualFinish Is Date OrElse Not cx.PercentWorkComplete = 100 Then
                                        If pj.ScheduleFromStart Then
                                            ' In a forward-scheduled project, an incomplete
                                            ' assignment that ends after the lead's finish is
                                            ' pulled back into the window.
                                            If cx.Finish > finishDate Then
                                                Try
                                                    ' An unstarted assignment is moved to the lead's
                                                    ' start and its finish is clipped to the lead's
                                                    ' finish.
                                                    If cx.PercentWorkComplete = 0 Then
                                                        If Not cx.Start.Equals(startDate) Then
                                                            cx.Start = startDate
                                                        End If
                                                        If cx.Finish > finishDate Then
                                                            cx.Finish = finishDate
                                                        End If
                                                        ' If the finish still lies past the window, the work
                                                        ' is spread evenly over the window's days. For
                                                        ' example, 2400 over 5 days gives 480 a day. The
                                                        ' finish is then set and the contour made flat.
                                                        If cx.Finish > finishDate Then
                                                            Dim flatTsv As MSProject.TimeScaleValues = cx.TimeScaleData(startDate, finishDate, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                                                            Dim periods As Integer = flatTsv.Count
                                                            For idx As Integer = 1 To periods
                                                                Try
                                                                    flatTsv(idx).Value = assgWork / periods
                                                                Catch
                                                                End Try
                                                            Next
                                                            cx.Finish = finishDate
                                                            cx.WorkContour = MSProject.PjWorkContourType.pjFlat
                                                        End If
                                                    Else
                                                        ' A started assignment keeps any actual work past
                                                        ' the lead's finish. The actual-work buckets after
                                                        ' that finish are scanned backward for the last day
                                                        ' with work.
                                                        Dim overTsv As MSProject.TimeScaleValues = cx.TimeScaleData(finishDate, cx.Finish, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                                                        Dim lastActual As Date = finishDate
                                                        For idx As Integer = overTsv.Count To 1 Step -1
                                                            If TypeOf overTsv(idx).Value Is Double AndAlso overTsv(idx).Value > 0 Then
                                                                lastActual = CDate(overTsv(idx).EndDate)
                                                                Exit For
                                                            End If
                                                        Next
                                                        ' With no actual past the lead's finish, the
                                                        ' assignment ends at it. Otherwise it ends three
                                                        ' days after the end of the last day with actual
                                                        ' work.
                                                        If lastActual.Equals(finishDate) Then
                                                            cx.Finish = finishDate
                                                        Else
                                                            cx.Finish = lastActual.AddDays(3)
                                                        End If
                                                    End If
                                                Catch
                                                End Try
                                            End If
                                        ElseIf cx.Start < startDate AndAlso cx.PercentWorkComplete = 0 AndAlso Not cx.Start.Equals(startDate) Then
                                            cx.Start = startDate
                                        End If
                                        ' If the date changes altered the work, remaining work is
                                        ' restored to original work minus actual. The task is made
                                        ' fixed-duration during this write and then returned to
                                        ' fixed work.
                                        If Math.Abs(cx.Work - assgWork) > 0.0000001 Then
                                            curType = tsk.Type
                                            If Not curType.Equals(MSProject.PjTaskFixedType.pjFixedDuration) Then
                                                tsk.Type = MSProject.PjTaskFixedType.pjFixedDuration
                                            End If
                                            If cx.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                                ' Only material assignments have the restored
                                                ' remaining work multiplied by WorkScaler.
                                                cx.RemainingWork = (assgWork - cx.ActualWork) * DALREBEX_Constants.WorkScaler
                                            Else
                                                cx.RemainingWork = assgWork - cx.ActualWork
                                            End If
                                            curType = tsk.Type
                                            If Not curType.Equals(MSProject.PjTaskFixedType.pjFixedWork) Then
                                                tsk.Type = MSProject.PjTaskFixedType.pjFixedWork
                                            End If
                                        End If
                                    ElseIf Math.Abs(cx.Work - cx.ActualWork) < 0.00001 Then
                                        cx.RemainingWork = 0.0
                                    End If
                                    ' Assignments with Flag14 are passed to ResProcureValueCorrect
                                    ' with False after their dates are settled.
                                    If cx.Flag14 Then
                                        ResProcureValueCorrect(cx, False)
                                    End If
                                End If
                                ' This step runs for every assignment, including the lead and the
                                ' followers.
                                Try
                                    ' When the task has an actual finish, each assignment is
                                    ' forced to 100%. Its actual finish and start then widen the
                                    ' task's actual span. A failure on one assignment skips only
                                    ' that assignment's updates.
                                    If isFinished Then
                                        If Not TypeOf cx.ActualFinish Is Date OrElse Not cx.PercentWorkComplete = 100 Then
                                            cx.PercentWorkComplete = 100
                                        End If
                                        If cx.ActualFinish > latestFinish Then
                                            latestFinish = CDate(cx.ActualFinish)
                                        End If
                                        If cx.ActualStart < earliestActualStart Then
                                            earliestActualStart = CDate(cx.ActualStart)
                                        End If
                                    End If
                                Catch ex As Exception
                                End Try
                            Next
                            ' For a finished task the type goes back to fixed work before its
                            ' actual dates are written.
                            If isFinished Then
                                If tsk.Type <> MSProject.PjTaskFixedType.pjFixedWork Then
                                    tsk.Type = MSProject.PjTaskFixedType.pjFixedWork
                                End If
                                If Not tsk.ActualStart.Equals(earliestActualStart) Then
                                    tsk.ActualStart = earliestActualStart
                                End If
                                If tsk.ActualFinish > latestFinish Then
                                    ' An actual finish later than every assignment's is pulled
                                    ' back to one minute after the latest one. For example, 17:00
                                    ' becomes 17:01.
                                    tsk.ActualFinish = DateAdd(DateInterval.Minute, 1, latestFinish)
                                End If
                            End If
                        End If
                        ' The entry type is restored whether or not a lead was found.
                        tsk.Type = origType
                    ElseIf Not CheckInStr("PRC,Закупки,Закупівлі", tsk.Text29) Then
                        Try
                            For Each costAssg As MSProject.Assignment In tsk.Assignments
                                ' Each field is written only when it is not already zero, so
                                ' unchanged values cause no writes.
                                If Not costAssg.Cost4.Equals(0.0) Then
                                    costAssg.Cost4 = 0.0
                                End If
                                If Not costAssg.Cost5.Equals(0.0) Then
                                    costAssg.Cost5 = 0.0
                                End If
                                If Not costAssg.Cost6.Equals(0.0) Then
                                    costAssg.Cost6 = 0.0
                                End If
                                If Not costAssg.Cost7.Equals(0.0) Then
                                    costAssg.Cost7 = 0.0
                                End If
                                If Not costAssg.Cost8.Equals(0.0) Then
                                    costAssg.Cost8 = 0.0
                                End If
                            Next
                            ' The same five cost fields are cleared on the task itself after its
                            ' assignments.
                            If Not tsk.Cost4.Equals(0.0) Then
                                tsk.Cost4 = 0.0
                            End If
                            If Not tsk.Cost5.Equals(0.0) Then
                                tsk.Cost5 = 0.0
                            End If
                            If Not tsk.Cost6.Equals(0.0) Then
                                tsk.Cost6 = 0.0
                            End If
                            If Not tsk.Cost7.Equals(0.0) Then
                                tsk.Cost7 = 0.0
                            End If
                            If Not tsk.Cost8.Equals(0.0) Then
                                tsk.Cost8 = 0.0
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                End If
            Next
        Catch ex As Exception
            ' Any error that escapes the per-task handlers ends the pass and is shown with the
            ' prorated-actuals error message.
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.ProratedActualsCalcError)
        End Try
    End Sub

#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#End Region
End Class
