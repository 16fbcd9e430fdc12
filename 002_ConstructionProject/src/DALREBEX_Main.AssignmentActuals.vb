' Adjusts the daily and hourly timephased work and actual work of MS Project assignments. Each
' routine saves the task's Type, switches it to fixed work while it edits slots, and restores the
' saved Type after its Try block. ProratedActualCalc_AsgForOneDay spreads given totals evenly over
' hourly slots, and CorrectAssg_WorkTimephased repairs one assignment's own daily series.
' AssgActualandRemaining_Calc and AssignmentStartFinishChangedAndCorrected scale
' SubConAssignment's daily figures by the ratio of the two assignments' total work, copy them in,
' and trim slots past tskFinish, recalculating the project often and putting total Work back when
' it drifts.
Imports KERNEL = System.Runtime.InteropServices.Marshal
Imports MSP = Microsoft.Office.Interop.MSProject
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports MSO = Microsoft.Office.Interop.MSProject



Partial Public NotInheritable Class DALREBEX_Main

#Region "Internal DATA"


    ''' <summary>
    ''' Splits a span into hourly slots: the first half gets equal shares of newFact as actual work,
    ''' and the second half has its actual cleared and gets equal shares of the remainder, newWork
    ''' minus newFact, as planned work.
    ''' </summary>
    Friend Shared Sub ProratedActualCalc_AsgForOneDay(Assg_ As MSP.Assignment, _
                                                                  start As Date, finish As Date, _
                                                                  newWork As Double, _
                                                                  newFact As Double)
        ' Both series use the same start, finish and hourly unit, so slot i means the same hour in
        ' each.
        Dim SubConAssignment_ActualWork As MSP.TimeScaleValues = Assg_.TimeScaleData(start, finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleHours, 1)
        Dim SubConAssignment_Work As MSP.TimeScaleValues = Assg_.TimeScaleData(start, finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleHours, 1)
        Dim MaxNum As Integer = SubConAssignment_Work.Count
        ' With 9 hourly slots, Int(4.5) = 4, so slots 1 to 4 share newFact and slots 5 to 9 share
        ' newWork - newFact. With newFact = 4 and newWork = 9, that is 1 per slot in the first
        ' half and 1 per slot in the second. With a single slot the divisor here is 0, and that
        ' slot falls into the second half.
        Dim newFactAvrg As Double = newFact / Int(MaxNum / 2)
        Dim newWorkAvrg As Double = (newWork - newFact) / (MaxNum - Int(MaxNum / 2))

        ' Slot writes are independent, so a failing slot is skipped by the empty Catch and the
        ' loop goes on.
        For i As Integer = 1 To MaxNum
            Try
                ' Comparing against MaxNum / 2 without Int gives the same split as the Int used in
                ' the averages: for 9 slots, i <= 4.5 selects slots 1 to 4.
                If i <= MaxNum / 2 Then
                    If Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                        SubConAssignment_ActualWork(i).Value = newFactAvrg
                    Else
                        SubConAssignment_ActualWork(i).Value = newFactAvrg
                    End If
                Else
                    ' Clearing actual work in the second half leaves those hours as remaining work
                    ' only.
                    SubConAssignment_ActualWork(i).Clear()
                    SubConAssignment_Work(i).Value = newWorkAvrg
                End If
            Catch ex As Exception

            End Try
        Next

        SubConAssignment_ActualWork = Nothing
        SubConAssignment_Work = Nothing

    End Sub

    ''' <summary>
    ''' Cleans up an assignment's daily planned work around its actual work, with a different repair
    ''' for assignments that are 100% complete and for those that are not.
    ''' </summary>
    Friend Shared Sub CorrectAssg_WorkTimephased(Assg As MSP.Assignment)

        ' Saved before the switch to fixed work and put back at the end, outside the Try, so it is
        ' restored even after a logged error.
        Dim WorkType As MSP.PjTaskFixedType = Assg.Task.Type
        If Not Assg.Task.Type.Equals(MSP.PjTaskFixedType.pjFixedWork) Then
            Assg.Task.Type = MSP.PjTaskFixedType.pjFixedWork
        End If

        Try

            ' Work and Finish are captured before any slot is changed, and they serve as the
            ' targets to compare against and restore.
            Dim Work As Double = CType(Assg.Work, Double)
            Dim Finish As DateTime = CType(Assg.Finish, DateTime)

            ' The span runs three days past Finish so that slots just after the finish are
            ' included and can be cleared.
            Dim SubConAssignment_ActualWork As MSP.TimeScaleValues = Assg.TimeScaleData(Assg.Start, DateAdd(DateInterval.Day, 3, CType(Assg.Finish, Date)), Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
            Dim SubConAssignment_Work As MSP.TimeScaleValues = Assg.TimeScaleData(Assg.Start, DateAdd(DateInterval.Day, 3, CType(Assg.Finish, Date)), Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)


            ' Runs only when ActualFinish holds a real Date and all work is reported complete.
            If TypeOf Assg.ActualFinish Is Date AndAlso Assg.PercentWorkComplete = 100 Then
                'Redistrabution workload in SubConAssignment_Work timphased
                For i = SubConAssignment_ActualWork.Count To 1 Step (-1)

                    ' Scanning backwards, every trailing day with zero actual but non-zero planned
                    ' work has its planned work cleared. The scan stops at the first day whose
                    ' actual value is a Double.
                    If DVal(SubConAssignment_ActualWork(i).Value).Equals(0) Then
                        If Not DVal(SubConAssignment_Work(i).Value).Equals(0) Then
                            SubConAssignment_Work(i).Clear()
                            Continue For
                        End If
                    End If

                    If TypeOf SubConAssignment_ActualWork(i).Value Is Double Then
                        Exit For
                    End If

                Next

                ' Totals only the slots whose Value is a Double, so non-numeric slots add nothing.
                Dim SumSubConAsg As Double = SubConAssignment_ActualWork.Cast(Of Object)().Select(Function(itm) CType(itm, MSP.TimeScaleValue)).Where(Function(itm) TypeOf itm.Value Is Double).Sum(Function(i) CType(i.Value, Double))

                ' When the actual total no longer matches the captured Work, ActualFinish is set
                ' back to the captured finish.
                If Math.Abs(Work - SumSubConAsg) > 0.00001 Then
                    Assg.ActualFinish = Finish
                End If
            Else

                ' Not complete: the scan finds the latest day whose non-zero actual differs from
                ' its planned work, and only that day is changed.
                Dim IsChanged As Boolean = False
                For i = SubConAssignment_Work.Count To 1 Step (-1)
                    Dim VAG = DVal(SubConAssignment_ActualWork(i).Value)

                    If Not VAG.Equals(0) AndAlso Not VAG.Equals(DVal(SubConAssignment_Work(i).Value)) Then

                        ' If that day plans 8 hours and has 6 actual, Difference is 2: the day is
                        ' set to 6 and the next day gets 2 more hours, so total planned work stays
                        ' the same.
                        Dim Difference As Double = CDbl(SubConAssignment_Work(i).Value - VAG)
                        SubConAssignment_Work(i).Value = VAG

                        ' On the last slot there is no i + 1, and the resulting error is
                        ' swallowed, so the difference is dropped.
                        Try
                            SubConAssignment_Work(i + 1).Value = DVal(SubConAssignment_Work(i + 1).Value) + Difference
                        Catch ex As Exception

                        End Try

                        IsChanged = True
                        Exit For
                    End If
                Next

                ' Remaining work is reset only if the shift actually changed the total. Material
                ' resources scale the figure by WorkScaler.
                If IsChanged = True AndAlso Math.Abs(Assg.Work - Work) > 0.0000001 Then
                    If Assg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then

                        Assg.RemainingWork = (Work - Assg.ActualWork) * DALREBEX_Constants.WorkScaler
                    Else
                        Assg.RemainingWork = (Work - Assg.ActualWork)
                    End If

                    ' The finish moves one day past the captured one so the day that received the
                    ' extra hours stays inside the assignment.
                    Assg.Finish = DateAdd(DateInterval.Day, 1, Finish)

                End If

            End If

        Catch ex As Exception
            ' Errors are logged at debug level and not rethrown, so the caller goes on as if the
            ' call succeeded.
            GlobalLogger.Log(String.Format("ERROR correcting assg timephased while recalculatiing, task '{0}' , resAssinged {1}, --> '{2}'", Assg.TaskID, Assg.ResourceName, ex.Message), String.Format("{0}.{1}", MethodBase.GetCurrentMethod().DeclaringType.ToString(), MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try

        If Not Assg.Task.Type.Equals(WorkType) Then
            Assg.Task.Type = WorkType
        End If

    End Sub

    ''' <summary>
    ''' Copies SubConAssignment's daily actual work into Assg_, scaled to Assg_'s size, then trims
    ''' and refills planned work until the assignment ends on tskFinish's day and keeps its original
    ''' Work. Assignments without Flag16, or with Flag20, are left alone.
    ''' </summary>
    Public Shared Sub AssgActualandRemaining_Calc(pj As MSP.Project, Assg_ As MSP.Assignment, tskStart As DateTime, tskFinish As DateTime, _
                                             SubConAssignment As MSP.Assignment, _
                                             Assg_TimeScaleWork As MSP.TimeScaleValues, _
                                             Assg_TimeScaleActualWork As MSP.TimeScaleValues, _
                                             SubCon_TimeScaleWork As MSP.TimeScaleValues, _
                                             SubCon_TimeScalActualWork As MSP.TimeScaleValues _
                                             )

        If Not Assg_.Flag16 OrElse Assg_.Flag20 Then Exit Sub

        Dim task As MSP.Task = Assg_.Task
        ' The restore below sits outside the Try, so it also runs after a logged error.
        Dim WorkType As MSP.PjTaskFixedType = task.Type

        Try

            Dim Work As Double = CType(Assg_.Work, Double)
            ' The scale factor is the ratio of total work. With 40 hours on Assg_ and 20 on
            ' SubConAssignment it is 2, so a SubCon day with 3 actual hours becomes 6 on Assg_.
            Dim ProjectToActualWorkKoeff As Double = CType(Assg_.Work / SubConAssignment.Work, Double)

            ' When the assignment starts before the task start and there is already actual work,
            ' the planned days before tskStart are cleared and the local work series is rebuilt
            ' from tskStart.
            If Assg_.Start < tskStart AndAlso SubConAssignment.ActualWork > 0 Then

                If Not task.Type.Equals(MSP.PjTaskFixedType.pjFixedWork) Then
                    task.Type = MSP.PjTaskFixedType.pjFixedWork
                End If

                Dim tscsSubCon As MSP.TimeScaleValues = Assg_.TimeScaleData(Assg_.Start, tskStart, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                For j As Integer = 1 To tscsSubCon.Count
                    tscsSubCon(j).Clear()
                Next

                Assg_TimeScaleWork = Assg_.TimeScaleData(tskStart, Assg_.Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)

            End If

            ' Needed even when the branch above was skipped, because the edits below depend on
            ' fixed work.
            If Not task.Type.Equals(MSP.PjTaskFixedType.pjFixedWork) Then
                task.Type = MSP.PjTaskFixedType.pjFixedWork
            End If

            ' Slots are matched by index, so the caller's SubCon and Assg_ actual series must
            ' cover the same days. Zero SubCon days are not copied, and values already within 1e-7
            ' are not rewritten.
            For i = 1 To SubCon_TimeScalActualWork.Count

                Dim dd_f As Double = DVal(SubCon_TimeScalActualWork(i).Value)

                'copy actualWork from SubCon
                If Not dd_f.Equals(0) AndAlso Math.Abs(DVal(Assg_TimeScaleActualWork(i).Value) - dd_f * ProjectToActualWorkKoeff) > 0.0000001 Then
                    Assg_TimeScaleActualWork(i).Value = dd_f * ProjectToActualWorkKoeff
                End If

            Next

            'Корректируем расчётную работу для случаев, когда Абс(проект.раб - (проект работа/фактическая работа * факт. раб в подлинейном плане)) - синхронно проектной и фактической
            If Math.Abs(Work - Assg_.Work) > 0.0000001 Then
                ' Only work resources get Work back unscaled. Every other type is multiplied by
                ' WorkScaler.
                If Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeWork Then
                    Assg_.Work = Math.Round(Work, 7)
                Else
                    Assg_.Work = Math.Round(Work * WorkScaler, 7)
                End If
            End If

            ' A recalculation is forced only when the task's constraint date falls inside tskStart
            ' to tskFinish.
            If TypeOf task.ConstraintDate Is Date AndAlso Not tskStart > task.ConstraintDate AndAlso Not tskFinish < task.ConstraintDate Then
                pj.Application.CalculateProject()
            End If

            ' The limit is 23:59 on tskFinish's date: a tskFinish at 17:00 still allows a finish
            ' up to 23:59 that day, but not the next morning.
            If Assg_.Finish > tskFinish.AddDays(1).Date.AddMinutes(-1) Then
                Assg_.Finish = tskFinish
                Dim Attempt As Short = 1
                ' Attempt starts at 1 and stops before 10, so there are at most nine rounds of
                ' zeroing remaining work, restoring Work and pinning Finish to tskFinish.
                While Math.Abs(Work - Assg_.Work) > 0.0000001 AndAlso Attempt < 10
                    Assg_.RemainingWork = 0.0
                    If Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeWork Then
                        Assg_.Work = Math.Round(Work, 6)
                    Else
                        Assg_.Work = Math.Round(Work * WorkScaler, 6)
                    End If
                    Attempt += 1S
                    Assg_.Finish = tskFinish
                End While
            End If

            ' Reached when pinning Finish did not hold, so the daily series is re-read over the
            ' assignment's current span.
            If Assg_.Finish > tskFinish.AddDays(1).Date.AddMinutes(-1) Then

                'Correct Workload value
                Assg_TimeScaleWork = Assg_.TimeScaleData(tskStart, Assg_.Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)

                ' n is how many days Assg_ runs past the SubCon series. With 7 days against 5, n =
                ' 2: i runs from 7 down to 3, and slots i - n, 5 down to 1, are matched to SubCon
                ' days 1 to 5.
                Dim n As Integer = Assg_TimeScaleWork.Count - SubCon_TimeScaleWork.Count

                'correct SubConAssignment_Work value
                For i As Integer = Assg_TimeScaleWork.Count To n + 1 Step (-1)

                    Dim dd_fa As Double = DVal(SubCon_TimeScalActualWork(i - n).Value)
                    Dim dd_f As Double = DVal(SubCon_TimeScaleWork(i - n).Value)

                    ' Only days with no SubCon actual are refilled: zero where SubCon plans
                    ' nothing, otherwise SubCon's planned work times the factor.
                    If dd_fa.Equals(0) Then
                        If dd_f.Equals(0) Then
                            If Not (DVal(Assg_TimeScaleWork(i - n).Value)).Equals(0) Then
                                Assg_TimeScaleWork(i - n).Value = 0
                            End If
                        Else
                            Assg_TimeScaleWork(i - n).Value = dd_f * ProjectToActualWorkKoeff
                        End If
                    End If

                    ' Slots past the end of SubCon's series are cleared unless their Value is a
                    ' String.
                    If i > SubCon_TimeScaleWork.Count Then
                        If Not TypeOf Assg_TimeScaleWork(i).Value Is String Then Assg_TimeScaleWork(i).Clear()
                    End If

                    pj.Application.CalculateProject()

                Next

                ' Unlike the check above, this limit keeps tskFinish's time of day: it is one
                ' minute short of a full day after tskFinish.
                If Assg_.Finish > tskFinish.AddDays(1).AddMinutes(-1) Then
                    For i = Assg_TimeScaleWork.Count To SubCon_TimeScaleWork.Count + 1 Step -1
                        If Not TypeOf Assg_TimeScaleWork(i).Value Is String Then Assg_TimeScaleWork(i).Clear()
                    Next
                End If

                pj.Application.CalculateProject()

                ' If Work still drifted, it is reassigned. Here only material resources are scaled
                ' by WorkScaler.
                If Math.Abs(Assg_.Work - Work) > 0.0000001 Then

                    If Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                        Assg_.Work = Work * DALREBEX_Constants.WorkScaler
                    Else
                        Assg_.Work = Work
                    End If

                    pj.Application.CalculateProject()

                    If Assg_.Finish > tskFinish.AddDays(1).AddMinutes(-1) Then

                        ' The last pass matches slots by direct index, not by i - n. Days with
                        ' SubCon actual get the scaled actual rewritten, and days without it get
                        ' planned work from SubCon.
                        For i = Assg_TimeScaleWork.Count To 1 Step (-1)

                            If i > SubCon_TimeScaleWork.Count Then
                                If Not TypeOf Assg_TimeScaleWork(i).Value Is String Then Assg_TimeScaleWork(i).Clear()
                            Else
                                Dim dd_fa As Double = DVal(SubCon_TimeScalActualWork(i).Value)
                                Dim dd_f As Double = DVal(SubCon_TimeScaleWork(i).Value)

                                If dd_fa.Equals(0) Then
                                    If dd_f.Equals(0) Then
                                        If Not (DVal(Assg_TimeScaleWork(i).Value)).Equals(0) Then
                                            Assg_TimeScaleWork(i).Value = 0
                                        End If
                                    Else
                                        Assg_TimeScaleWork(i).Value = dd_f * ProjectToActualWorkKoeff
                                    End If
                                Else
                                    Assg_TimeScaleActualWork(i).Value = dd_fa * ProjectToActualWorkKoeff
                                End If

                            End If

                            pj.Application.CalculateProject()

                        Next

                    End If
                End If
            End If

        Catch ex As Exception
            ' Failures are logged at debug level and swallowed, and execution continues to the
            ' Type restore.
            GlobalLogger.Log(String.Format("ERROR calculating assg actual and remaining, task '{0}', resource {1}, --> '{2}'", Assg_.TaskID, Assg_.ResourceName, ex.Message), String.Format("{0}.{1}", MethodBase.GetCurrentMethod().DeclaringType.ToString(), MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try

        If Not task.Type.Equals(WorkType) Then
            task.Type = WorkType
        End If

    End Sub

    ''' <summary>
    ''' Runs the same copy-and-trim passes as AssgActualandRemaining_Calc, but only when the
    ''' assignment ends after tskFinish's day or when days before tskStart were cleared. It returns
    ''' whether that work ran.
    ''' </summary>
    Public Shared Function AssignmentStartFinishChangedAndCorrected(pj As MSP.Project, Assg_ As MSP.Assignment, tskStart As DateTime, tskFinish As DateTime, _
                                             SubConAssignment As MSP.Assignment, _
                                             Assg_TimeScaleWork As MSP.TimeScaleValues, _
                                             Assg_TimeScaleActualWork As MSP.TimeScaleValues, _
                                             SubCon_TimeScaleWork As MSP.TimeScaleValues, _
                                             SubCon_TimeScalActualWork As MSP.TimeScaleValues _
                                             ) As Boolean

        ' Flag16 must be set and Flag20 must be clear, otherwise the function returns False
        ' without touching anything.
        If Not Assg_.Flag16 OrElse Assg_.Flag20 Then Return False

        '1. проверка на выход за рамки нового значения старта задачи-
        'проверка на выход фактических проектных трудозатрат за отредактированные проектные дни (Зап. ~10)-
        'коррекция проектных трудозатрат по фактическим проектным трудозатрам прямо в по вр.ряду.

        AssignmentStartFinishChangedAndCorrected = False   'changeded

        Dim task As MSP.Task = Assg_.Task
        ' The restore below sits outside the Try, so it also runs after a swallowed error.
        Dim WorkType As MSP.PjTaskFixedType = task.Type

        Try

            Dim Work As Double = CType(Assg_.Work, Double)
            Dim ProjectToActualWorkKoeff As Double = CType(Assg_.Work / SubConAssignment.Work, Double)
            ' QqFk records that pre-start days were cleared, which forces the correction block
            ' below even when the finish is in range.
            Dim QqFk As Boolean = False

            If Assg_.Start < tskStart AndAlso SubConAssignment.ActualWork > 0 Then


                If Not task.Type.Equals(MSP.PjTaskFixedType.pjFixedWork) Then
                    task.Type = MSP.PjTaskFixedType.pjFixedWork
                End If


                Dim tscsSubCon As MSP.TimeScaleValues = Assg_.TimeScaleData(Assg_.Start, tskStart, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                For j As Integer = 1 To tscsSubCon.Count
                    tscsSubCon(j).Clear()
                Next

                QqFk = True
                Assg_TimeScaleWork = Assg_.TimeScaleData(tskStart, Assg_.Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)

            End If


            ' The block that edits slots runs when the finish goes past 23:59 of tskFinish's date,
            ' or after the early-start cleanup.
            If Assg_.Finish > tskFinish.AddDays(1).Date.AddMinutes(-1) OrElse QqFk Then
                If Not task.Type.Equals(MSP.PjTaskFixedType.pjFixedWork) Then
                    task.Type = MSP.PjTaskFixedType.pjFixedWork
                End If

                'Проверка на сохранение рабочей по вр. ряду при проектном плане в случае его несведения
                'за счёт корректировки Finish по расчётной
                Dim n As Integer

                ' Each SubCon day with actual work is copied into the same index of Assg_, scaled
                ' by the factor. Values already within 1e-7 are left as they are.
                For i = 1 To SubCon_TimeScalActualWork.Count
                    Dim dd_f As Double = CDbl(DVal(SubCon_TimeScalActualWork(i).Value))
                    'copy actualWork from SubCon
                    If Not dd_f.Equals(0) AndAlso Math.Abs(DVal(Assg_TimeScaleActualWork(i).Value) - dd_f * ProjectToActualWorkKoeff) > 0.0000001 Then
                        Assg_TimeScaleActualWork(i).Value = dd_f * ProjectToActualWorkKoeff
                    End If
                Next

                'Correct Workload value
                Assg_TimeScaleWork = Assg_.TimeScaleData(tskStart, Assg_.Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)

                ' As in AssgActualandRemaining_Calc, n is the number of extra Assg_ days beyond
                ' the SubCon series.
                n = Assg_TimeScaleWork.Count - SubCon_TimeScaleWork.Count

                'correct SubConAssignment_Work value
                For i As Integer = Assg_TimeScaleWork.Count To n + 1 Step (-1)

                    Dim dd_fa As Double = CDbl(DVal(SubCon_TimeScalActualWork(i - n).Value))
                    Dim dd_f As Double = CDbl(DVal(SubCon_TimeScaleWork(i - n).Value))

                    ' Here the project is recalculated right after a zero-actual day is refilled,
                    ' and again at the end of every iteration.
                    If dd_fa.Equals(0) Then
                        If dd_f.Equals(0) Then
                            If Not (DVal(Assg_TimeScaleWork(i - n).Value)).Equals(0) Then
                                Assg_TimeScaleWork(i - n).Value = 0
                            End If
                        Else
                            Assg_TimeScaleWork(i - n).Value = dd_f * ProjectToActualWorkKoeff
                        End If

                        pj.Application.CalculateProject()
                    End If

                    If i > SubCon_TimeScaleWork.Count Then
                        If Not TypeOf Assg_TimeScaleWork(i).Value Is String Then Assg_TimeScaleWork(i).Clear()
                    End If

                    pj.Application.CalculateProject()

                Next

                ' Any trailing slots beyond SubCon's length that are still non-String are cleared
                ' if the finish is still too late.
                If Assg_.Finish > tskFinish.AddDays(1).AddMinutes(-1) Then
                    For i = Assg_TimeScaleWork.Count To SubCon_TimeScaleWork.Count + 1 Step -1
                        If Not TypeOf Assg_TimeScaleWork(i).Value Is String Then Assg_TimeScaleWork(i).Clear()

                    Next
                End If


                pj.Application.CalculateProject()

                ' The drift tolerance here is 1e-4, looser than the 1e-7 used in
                ' AssgActualandRemaining_Calc.
                If Math.Abs(Assg_.Work - Work) > 0.0001 Then

                    If Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                        Assg_.Work = Work * DALREBEX_Constants.WorkScaler
                    Else
                        Assg_.Work = CDbl(Work)
                    End If

                    pj.Application.CalculateProject()


                    If Assg_.Finish > tskFinish.AddDays(1).AddMinutes(-1) Then

                        ' A final pass by direct index refills planned work on days without SubCon
                        ' actual and rewrites scaled actual on the others.
                        For i = Assg_TimeScaleWork.Count To 1 Step (-1)

                            If i > SubCon_TimeScaleWork.Count Then
                                If Not TypeOf Assg_TimeScaleWork(i).Value Is String Then Assg_TimeScaleWork(i).Clear()
                            Else
                                Dim dd_fa As Double = CDbl(DVal(SubCon_TimeScalActualWork(i).Value))
                                Dim dd_f As Double = CDbl(DVal(SubCon_TimeScaleWork(i).Value))

                                If dd_fa.Equals(0) Then
                                    If dd_f.Equals(0) Then
                                        If Not (DVal(Assg_TimeScaleWork(i).Value)).Equals(0) Then
                                            Assg_TimeScaleWork(i).Value = 0
                                        End If
                                    Else
                                        Assg_TimeScaleWork(i).Value = dd_f * ProjectToActualWorkKoeff
                                    End If
                                Else
                                    Assg_TimeScaleActualWork(i).Value = dd_fa * ProjectToActualWorkKoeff
                                End If

                            End If

                            pj.Application.CalculateProject()

                        Next

                    End If
                End If

                ' True is set only when the whole block finishes. An exception caught by the empty
                ' Catch leaves the result False, with no log entry.
                AssignmentStartFinishChangedAndCorrected = True   'changeded

            End If

        Catch ex As Exception

        End Try

        If Not task.Type.Equals(WorkType) Then
            task.Type = WorkType
        End If

    End Function


#End Region




End Class
