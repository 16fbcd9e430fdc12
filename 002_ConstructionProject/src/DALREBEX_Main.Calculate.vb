' Recalculates a Microsoft Project plan's earned-value figures. It writes calculated costs and
' work into whichever of baseline slots 4 to 10 UsedBaselines marks as free, and writes the task
' sums into Cost4 to Cost10. CP_Calculate runs in a fixed order: guard checks, preparation and a
' clear-and-save of the free slots, a leaf-task pass over assignments that also recurses into
' inserted subprojects, a resource pass that copies assignment fields and sums costs, and a
' reverse pass that rolls children's day-by-day values up into summary tasks. The roll-up depends
' on the earlier passes having finished, and SubPrjSumTasksList carries subproject summary tasks
' from the recursion to it. Application settings changed along the way are restored in the Finally
' block.
Imports System.Windows.Forms
Imports MSP = Microsoft.Office.Interop.MSProject


Partial Public NotInheritable Class DALREBEX_Main


    ''' <summary>
    ''' Пересчет освоения проекта
    ''' </summary>
    ''' <param name="pj"></param>
    ''' <param name="ct"></param>
    ''' <param name="ShPrg">переменная, в которую передается прогресс расчета</param>
    Public Shared Sub CP_Calculate(ByVal pj As MSP.Project, Optional ByVal ct As Threading.CancellationToken = Nothing, Optional ByVal ShPrg As ShowProgress = Nothing)

        ' Each guard ends the run before any application setting is changed, so these exits need
        ' none of the Finally block's restores. CheckPjIsNotBroken and the look-up table check
        ' must return True to continue, while CheckPjIsTooLong must return False.
        If CheckPjIsNotBroken(pj) = False Then Exit Sub
        If CheckIfSMRLookUpTableBroken(pj, False) = False Then Exit Sub

        If CheckPjIsTooLong(pj) = True Then Exit Sub

        ' Flag18 on the project summary task gates the whole calculation: when it is False the
        ' user only sees the Main_FactCalc message and nothing is recalculated or written.
        If pj.ProjectSummaryTask.Flag18 = False Then
            MsgBox(My.Resources.DALREBEXLoc_messages.Main_FactCalc, MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Cancellation and progress are tied together: ct is checked only inside blocks guarded by
        ' this flag, so a token passed without ShPrg is never checked. With the default token
        ' ThrowIfCancellationRequested never throws.
        Dim cancellationPossible As Boolean = ShPrg IsNot Nothing
        ' The project is recalculated before IsWorkUnitsCorrect so the check sees current values;
        ' a False result ends the run here, still before any setting has been changed.
        pj.Application.CalculateProject()
        If IsWorkUnitsCorrect(pj) = False Then Exit Sub
        ' The view is captured before anything can replace it, so the Finally block can put it
        ' back when needUpdateView is set.
        Dim BackupView As String = pj.CurrentView
        Dim needUpdateView As Boolean = False
        pj.Application.ScreenUpdating = False

        ' An empty CurrentTable means the active view shows no table; the default view is applied
        ' and needUpdateView records that BackupView must be reapplied at the end.
        If String.IsNullOrEmpty(pj.CurrentTable) = True Then
            pj.Application.ViewApplyEx(pj.Application.DefaultView, True) 'Применяет вид по умолчанию, отображающий только саму задачу
            needUpdateView = True
        End If

        ' tp counts tasks as they are visited and tlc holds pj.Tasks.Count; together they give the
        ' progress percentage in the leaf-task pass and again, after tp is reset, in the summary
        ' pass, where tlc is also the first index of the reverse loop.
        Dim tp As Integer
        Dim tlc As Integer

        ' percentComplete_old keeps progress reports rising: ProgressChanged is called only when
        ' the newly computed percentage is higher than the last one reported. SByte is wide
        ' enough, since every formula below tops out at 100.
        Dim percentComplete As SByte = 0
        Dim percentComplete_old As SByte = 0


        Dim t As Long
        Dim t2 As Long

        ' Time-phased value collections: the tr ones are read from the task or summary task being
        ' written, the atr ones from cost-resource assignments, and the ts4tr ones from a summary
        ' task's children during the roll-up.
        Dim tr1 As MSP.TimeScaleValues = Nothing
        Dim tr5 As MSP.TimeScaleValues = Nothing
        Dim tr4 As MSP.TimeScaleValues = Nothing
        Dim tr8 As MSP.TimeScaleValues = Nothing
        Dim tr7 As MSP.TimeScaleValues = Nothing
        Dim tr9 As MSP.TimeScaleValues = Nothing
        Dim tr10 As MSP.TimeScaleValues = Nothing
        Dim tr6 As MSP.TimeScaleValues = Nothing
        Dim atr5 As MSP.TimeScaleValues = Nothing
        Dim atr4 As MSP.TimeScaleValues = Nothing
        Dim atr7 As MSP.TimeScaleValues = Nothing
        Dim atr8 As MSP.TimeScaleValues = Nothing
        Dim atr9 As MSP.TimeScaleValues = Nothing
        Dim atr10 As MSP.TimeScaleValues = Nothing
        Dim ts4tr5 As MSP.TimeScaleValues = Nothing
        Dim ts4tr4 As MSP.TimeScaleValues = Nothing
        Dim ts4tr7 As MSP.TimeScaleValues = Nothing
        Dim ts4tr8 As MSP.TimeScaleValues = Nothing
        Dim ts4tr9 As MSP.TimeScaleValues = Nothing
        Dim ts4tr10 As MSP.TimeScaleValues = Nothing
        Dim ts4tr6 As MSP.TimeScaleValues = Nothing

        Dim ta As MSP.Task
        Dim trs As MSP.Resources
        Dim ars As MSP.Resource
        Dim asg As MSP.Assignment
        Dim a1 As MSP.Assignment
        ' Holds the calculation mode in force on entry. The run switches between manual and
        ' automatic several times, and the Finally block puts this value back.
        Dim manualCalculation As Long = pj.Application.Calculation
        ' Every TimeScaleData read in this method uses days, so one timescale value equals one
        ' day; the summary roll-up depends on this when it maps a child's day to an array index
        ' through a day difference.
        Dim timeScaleUnit As MSP.PjTimescaleUnit = MSP.PjTimescaleUnit.pjTimescaleDays

        Dim workScale As Long
        Dim actualCostAssgIN As Double
        Dim tbs4work As Double
        Dim asgBs4Cost As Double
        Dim asgBs5Cost As Double
        Dim asgBs7Cost As Double
        Dim asgBs8Cost As Double
        Dim asgBs9Cost As Double
        Dim asgBs10Cost As Double
        Dim calcBs5 As Double
        Dim calcBs8 As Double
        Dim calcBs10 As Double
        Dim calcBs9 As Double
        Dim calcBs4 As Double
        Dim calcBs7 As Double
        Dim bs4arvr As Double
        Dim bs7arvr As Double

        ' Counts the non-budget resources processed so far, for the 80 to 95 percent progress
        ' band.
        Dim resCount As Integer

        ' These flags stay cleared for the whole run and are set back at the end of the method.
        ' A nested call for an inserted subproject (a project other than CurPj, which the outer
        ' call runs) leaves them to the parent, which goes on writing after it.
        Dim outerRun As Boolean = CurPj Is Nothing OrElse pj.ID = CurPj.ID
        DALREBEX_Handlers.ResBeforeChangeEventAllow = False
        DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        ' SM.SilenceMode follows the same rule as the handler flags above: every run sets it here,
        ' and the Finally block clears it only when outerRun is True.
        SM.SilenceMode = True

        Dim tas As MSP.Task
        Dim tks As MSP.Tasks

        ' Everything from here on runs inside Try...Finally, so an early Return, a cancellation or
        ' any exception still restores calculation mode, screen updating, alerts, the status bar
        ' and the view.
        Try
            pj.Application.ScreenUpdating = False
            ' Alerts are switched off so application dialogs do not interrupt the batch of field
            ' writes; the Finally block sets DisplayAlerts back to True.
            pj.Application.DisplayAlerts = False

            CheckCalendarExceptions(pj)

            ShowProgress(My.Resources.DALREBEXLoc_messages.MainProgress_prep)

            ' ShPrg.pjIndex is set to this project's ID before the first report, and each nested
            ' subproject run sets it to its own ID in the same place. The start is reported as 1
            ' percent, and DoEvents lets the Windows Forms message loop repaint the progress
            ' display.
            If cancellationPossible Then
                ct.ThrowIfCancellationRequested()
                ShPrg.pjIndex = pj.ID
                ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_Start, 1)
                System.Windows.Forms.Application.DoEvents()
            End If

            ' Calculation stays manual during the preparation calls so the field writes do not
            ' each trigger a recalculation; it becomes automatic for the baseline clear and save,
            ' then manual again for the main passes.
            pj.Application.Calculation = MSP.PjCalculation.pjManual


            ' Sets the Text28 task custom field to no special attribute and no summary calculation
            ' (pjCalcNone), so summary rows do not roll it up from their children.
            pj.Application.CustomFieldPropertiesEx(MSP.PjCustomField.pjCustomTaskText28, MSP.PjCustomFieldAttribute.pjFieldAttributeNone, MSP.PjSummaryCalc.pjCalcNone, , False, True)
            ' Only the percent-complete method is switched to physical percent complete; any other
            ' default earned value method is left as it is.
            If pj.DefaultEarnedValueMethod = MSP.PjEarnedValueMethod.pjPercentComplete Then
                pj.DefaultEarnedValueMethod = MSP.PjEarnedValueMethod.pjPhysicalPercentComplete
            End If

            Set_OCLookUpTables(pj)

            Dim resAssgs, assgs As MSP.Assignments
            Dim start1, Finish1 As Date
            Dim Bs4CostAmIN, Bs5CostAmIN, Bs6CostAmIN, Bs7CostAmIN, Bs8CostAmIN, Bs9CostAmIN, Bs10CostAmIN As Double

            Dim is4Server As Boolean = False
            ' is4Server is True for enterprise projects that are checked out or opened read-only.
            ' It turns on the DALREBEX_PjServer enterprise-field calls for tasks, assignments and
            ' summary tasks, and it turns off FixResourceOutlineCodesBugs in the resource pass.
            If pj.Type = MSP.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = MSP.PjProjectType.pjProjectTypeEnterpriseReadOnly Then is4Server = True

            ProratedActualCalc(pj) 'Расчет фактических показателей
            ' UsedBaselines is indexed by baseline number, and the code reads indices 4 to 10; the
            ' declared array is replaced by the one GetUsedBaselines returns. A True entry means
            ' that slot is left alone everywhere below: it is not cleared, not saved and not
            ' written. Only slots marked False receive calculated values.
            Dim UsedBaselines(10) As Boolean
            UsedBaselines = GetUsedBaselines(pj)


            DALREBEX_Grid_Payments_LoadRefresh.CostIN_PaymentsOUT_Sync(pj) 'Синхронизация входящих итоговых затрат по заданиям и исходящих поступлений оплаты
            ' Automatic calculation is on while the baseline slots are cleared and saved, so each
            ' step works on a current schedule.
            pj.Application.Calculation = MSP.PjCalculation.pjAutomatic

            If cancellationPossible Then
                ct.ThrowIfCancellationRequested()
                ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_PreProcessing, 5)
                System.Windows.Forms.Application.DoEvents()
            End If

            ' Clear and save run in their own Try. Any failure here shows a critical message and
            ' returns, which skips every calculation pass, while the outer Finally still restores
            ' the application state.
            Try

                Dim m1 As Short
                ' Each free slot from 4 to 10 is cleared, and m1 + 10 is passed as BaselineClear's
                ' target argument. The progress text numbers the step as m1 - 3 (1 to 7). Because
                ' \ is applied after the multiplication, the percentage 5 + 5 * (m1 - 3) \ 7 moves
                ' from 5 to 10: m1 = 4 gives 5 + 5 \ 7 = 5, and m1 = 10 gives 5 + 35 \ 7 = 10.
                For m1 = 4 To 10 Step 1
                    If UsedBaselines(m1) = False Then pj.Application.BaselineClear(, m1 + 10)
                    ShowProgress(My.Resources.DALREBEXLoc_messages.MainProgress_clr & " ..." & m1 - 3 & " - 13")
                    If cancellationPossible Then
                        ct.ThrowIfCancellationRequested()
                        percentComplete = 5 + 5 * (m1 - 3) \ 7
                        If percentComplete > percentComplete_old Then
                            percentComplete_old = percentComplete
                            ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_BSclearing, percentComplete)
                        End If
                        System.Windows.Forms.Application.DoEvents()
                    End If
                Next m1

                pj.Application.CalculateProject()
                Dim m2 As Short
                ' After one recalculation, each free slot is saved again from the current
                ' schedule, so the passes below start from a fresh copy rather than from earlier
                ' calculated values. The step number continues as m2 + 4 (8 for slot 4), and the
                ' percentage 10 + 5 * (m2 - 3) \ 7 runs from 10 to 15.
                For m2 = 4 To 10 Step 1
                    If UsedBaselines(m2) = False Then
                        pj.Application.BaselineSave(, , m2 + 10)
                    End If

                    ShowProgress(My.Resources.DALREBEXLoc_messages.MainProgress_clr & " ..." & m2 + 4 & " - 13")
                    System.Windows.Forms.Application.DoEvents()

                    If cancellationPossible Then
                        ct.ThrowIfCancellationRequested()
                        percentComplete = 10 + 5 * (m2 - 3) \ 7
                        If percentComplete > percentComplete_old Then
                            percentComplete_old = percentComplete
                            ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_BSsaving, percentComplete)
                        End If

                        System.Windows.Forms.Application.DoEvents()
                    End If
                Next m2
                ' Manual calculation for the main passes keeps the many field writes below from
                ' each triggering a recalculation; the Finally block recalculates once and then
                ' restores the entry mode.
                pj.Application.Calculation = MSP.PjCalculation.pjManual
            Catch ex As Exception
                MsgBox(My.Resources.DALREBEXLoc_messages.MainFactCalc_BSsave_CriticalError, MsgBoxStyle.Critical, My.Resources.DALREBEXLoc_messages.MainFactCalc_BSsave_CriticalError_title)
                Return
            End Try

            ' tlc is a local taken once here, so nested calls for inserted projects do not alter
            ' it. It bounds both the progress ratio and the reverse summary loop.
            tlc = pj.Tasks.Count
            tp = 0
            tks = pj.Tasks


            ' Leaf-task pass. Inserted subprojects are recalculated recursively. Other tasks of
            ' this project that are neither summary tasks nor manually scheduled get their
            ' assignments recalculated and their task totals written. Summary tasks wait for the
            ' reverse pass.
            For Each ta In tks
                ' Nothing entries (blank rows in the task list) and inactive tasks are skipped
                ' without counting toward tp.
                If ta Is Nothing = False Then
                    If ta.Active = True Then
                        '---------------------РАСЧЕТ ЗАДАНИЙ---------------------------
                        If String.IsNullOrEmpty(ta.Subproject) = False Then

                            ' A task with a Subproject path stands for an inserted project; the
                            ' path is used to find the matching Subproject link in pj.Subprojects,
                            ' and it is shown in the progress text.
                            Dim subProjectPath As String = ta.Subproject

                            ShowProgress(String.Format("{0} : {1}", My.Resources.DALREBEXLoc_messages.MainProgress_subprj, subProjectPath))

                            pj.Application.ScreenUpdating = False

                            Try
                                ' programmaticallySaving is raised for the whole
                                ' recalculate-and-save of the inserted project and lowered on both
                                ' the normal path and the error path.
                                SyneVik.programmaticallySaving = True
                                ' Only the first link whose Path equals the task's Subproject text
                                ' is processed, because Exit For stops after it. When no link
                                ' matches, nothing is recalculated for this task and no summary
                                ' task is added to the list.
                                For Each spLink As MSP.Subproject In pj.Subprojects
                                    If spLink IsNot Nothing Then
                                        If spLink.Path = subProjectPath Then
                                            ' The list is created on first use and shared with
                                            ' nested calls. It is set back to Nothing only by a
                                            ' run whose pj has CurPj's ID, so summary tasks from
                                            ' every inserted project, however deeply nested, stay
                                            ' available to the outer roll-up.
                                            If SubPrjSumTasksList Is Nothing Then SubPrjSumTasksList = New List(Of MSP.Task)
                                            ' Recursive call for the inserted project with the
                                            ' same token and progress object. The nested run works
                                            ' on a project other than CurPj, so its Finally leaves
                                            ' the handler flags to this run. Its summary task is
                                            ' added only after the call returns, so the roll-up
                                            ' reads the finished totals.
                                            CP_Calculate(spLink.SourceProject, ct, ShPrg)
                                            SubPrjSumTasksList.Add(spLink.SourceProject.ProjectSummaryTask)
                                            ' Flag18 is copied upward: when the inserted project
                                            ' has it set and the parent does not, the parent's
                                            ' summary task gets it too.
                                            If Not pj.ProjectSummaryTask.Flag18 AndAlso spLink.SourceProject.ProjectSummaryTask.Flag18 Then pj.ProjectSummaryTask.Flag18 = True
                                            ' Activating the inserted project makes it the target
                                            ' of CalculateAll and of FileCloseEx, which closes it
                                            ' with pjSave. Any failure in these three steps is
                                            ' ignored, and the search loop still stops.
                                            Try
                                                spLink.SourceProject.Activate()
                                                pj.Application.CalculateAll()
                                                pj.Application.FileCloseEx(MSP.PjSaveType.pjSave, , True)
                                            Catch ex As Exception

                                            End Try
                                            Exit For
                                        End If
                                    End If
                                Next
                                ' pj is activated again so the rest of the run works with the
                                ' parent as the active project.
                                pj.Activate()

                                SyneVik.programmaticallySaving = False
                            Catch ex As Exception
                                ' Errors while finding or recalculating the inserted project are
                                ' logged at Debug level, and the pass moves on to the next task.
                                GlobalLogger.Log($"ERROR while recalculating subprojects inside '{pj.Name}' --> {ex.Message}", $"{Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                                SyneVik.programmaticallySaving = False
                            End Try

                            ' Screen updating is switched back on after each inserted project has
                            ' been handled.
                            pj.Application.ScreenUpdating = True

                        ElseIf ta.Parent IsNot Nothing AndAlso ta.Parent.id = pj.ID AndAlso Not ta.ExternalTask Then
                            'Пересчет заданий
                            tp = tp + 1
                            ' This branch is limited to tasks whose Parent reports pj's ID and
                            ' that are not external, so tasks of inserted projects are left to
                            ' their own run. Summary tasks are left for the reverse pass and
                            ' manually scheduled tasks are not recalculated, although tp,
                            ' incremented just above, still counts them.
                            If Not ta.Summary AndAlso Not ta.Manual Then
                                FixTaskOutlineCodesBugs(ta)

                                ShowProgress(String.Format(My.Resources.DALREBEXLoc_messages.MainProgress_task, CStr(tp), CStr(tlc)))

                                If cancellationPossible Then
                                    ct.ThrowIfCancellationRequested()
                                    ' Leaf tasks fill the 15 to 80 percent band as 15 + 65 * tp \
                                    ' tlc. With tlc = 40 and tp = 10, 650 \ 40 = 16, giving 31
                                    ' percent.
                                    percentComplete = 15 + (55 + 10) * tp \ tlc
                                    If percentComplete > percentComplete_old Then
                                        percentComplete_old = percentComplete
                                        ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_TaskProc, percentComplete)
                                    End If

                                    System.Windows.Forms.Application.DoEvents()
                                End If

                                ' Once a task reaches 100 percent complete, Flag19 is set. Nothing
                                ' here clears it, so it stays True even if the percentage later
                                ' drops.
                                If ta.PercentComplete = 100 AndAlso ta.Flag19 = False Then
                                    ta.Flag19 = True
                                End If

                                ' The task-level sums restart at zero for every task. Only
                                ' assignments that take the Flag20 branch below add to them, and
                                ' the totals are written to the task after the assignment loop.
                                Bs4CostAmIN = 0
                                Bs5CostAmIN = 0
                                Bs7CostAmIN = 0
                                Bs8CostAmIN = 0
                                Bs9CostAmIN = 0
                                Bs10CostAmIN = 0

                                ' The task's own Start and Finish bound every time-phased read for
                                ' the task and its assignments; Finish1 also closes the last
                                ' interval of each assignment.
                                start1 = CDate(ta.Start)
                                Finish1 = CDate(ta.Finish)

                                tr1 = ta.TimeScaleData(start1, Finish1, MSP.PjTaskTimescaledData.pjTaskTimescaledWork, timeScaleUnit, 1)
                                If UsedBaselines(5) = False Then
                                    tr5 = ta.TimeScaleData(start1, Finish1, MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, timeScaleUnit, 1)
                                End If
                                If UsedBaselines(4) = False Then
                                    tr4 = ta.TimeScaleData(start1, Finish1, MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, timeScaleUnit, 1)
                                End If
                                If UsedBaselines(8) = False Then
                                    tr8 = ta.TimeScaleData(start1, Finish1, MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, timeScaleUnit, 1)
                                End If
                                If UsedBaselines(9) = False Then
                                    tr9 = ta.TimeScaleData(start1, Finish1, MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline9Cost, timeScaleUnit, 1)
                                End If
                                If UsedBaselines(10) = False Then
                                    tr10 = ta.TimeScaleData(start1, Finish1, MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline10Cost, timeScaleUnit, 1)
                                End If
                                If UsedBaselines(7) = False Then
                                    tr7 = ta.TimeScaleData(start1, Finish1, MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, timeScaleUnit, 1)
                                End If

                                ' brc_bs6_task ends up holding the ResourceName of the last
                                ' assignment with Flag20 set. When it stays empty, no such
                                ' assignment exists and no BS6 data are rebuilt for the task.
                                Dim brc_bs6_task As String = String.Empty
                                assgs = ta.Assignments
                                RateTableChangesCheckAndUpdate(ta)

                                DALREBEX_Grid_SMR_LoadRefresh.AssgPerformanceSync(ta)

                                For Each asg In assgs

                                    ClearBS6_Assg(asg) 'удаление BS6 значений для назначений помеченных как исключения из расчетов


                                    ' Each key of this list opens an interval that runs to the
                                    ' next key. Only these dates are used below, to choose how
                                    ' each interval is split into day, week and month calls.
                                    Dim actualTSwork_timescaledIN As List(Of KeyValuePair(Of Date, Double)) = GetAsgTS_work(asg, start1, Finish1)
                                    If asg.Flag20 Then
                                        brc_bs6_task = asg.ResourceName
                                    End If
                                    ' Nothing else in this method assigns workScale, tbs4work or
                                    ' the asgBs*Cost values, so the later per-unit rates and
                                    ' baseline writes use whatever this call leaves in them.
                                    TaskCalc.ConstructionAssignmentUpdate(asg, workScale, is4Server, actualCostAssgIN, tbs4work, asgBs4Cost, asgBs5Cost, asgBs7Cost, asgBs8Cost, asgBs9Cost, asgBs10Cost)

                                    ' Work and material assignments get interval calculations and
                                    ' baseline writes. Cost-resource assignments take the Else
                                    ' branch, where their baseline values are zeroed instead.
                                    If asg.ResourceType <> MSP.PjResourceTypes.pjResourceTypeCost Then
                                        '----------Расчет выполненных объемов и стоимости по назначению--------------------
                                        Dim result_bs5 As Double = asgBs5Cost / asg.Work
                                        ' Costs per unit of work for BS5, BS8, BS10 and BS9 are
                                        ' passed to every interval call. These are Double
                                        ' divisions, so a zero Work gives Infinity or NaN rather
                                        ' than an exception.
                                        Dim result_bs8 As Double = asgBs8Cost / asg.Work
                                        Dim result_bs10 As Double = asgBs10Cost / asg.Work
                                        Dim result_bs9 As Double = asgBs9Cost / asg.Work
                                        Dim prevWorkTTL As Double = 0
                                        Dim prevTaskWork As Double = 0
                                        ' The task and assignment flags are read once into locals
                                        ' and passed to every interval call, so all intervals of
                                        ' one assignment see the same values.
                                        Dim flag20_canbe_used As Boolean = asg.Flag20
                                        Dim flag_konsolidacia As Boolean = ta.Flag14
                                        Dim flag_vir_agg_yslygi As Boolean = ta.Flag15
                                        Dim flag14asg As Boolean = asg.Flag14

                                        ' The BS4 and BS7 rates are per unit of actual work and
                                        ' are recomputed only when ActualWork is nonzero, which
                                        ' avoids a division by zero.
                                        If asg.ActualWork <> 0 Then
                                            bs4arvr = asgBs4Cost / asg.ActualWork
                                            bs7arvr = asgBs7Cost / asg.ActualWork
                                        End If

                                        ' Each interval is handled at the coarsest fitting grain.
                                        ' An interval under 7 days goes by days, and one shorter
                                        ' than its start month goes by weeks. A longer interval is
                                        ' split into a head up to the end of the start month,
                                        ' whole months in between, and a tail from the first day
                                        ' of the end month.
                                        For t = 0 To (actualTSwork_timescaledIN.Count - 1) Step 1
                                            Dim kvp1 As KeyValuePair(Of Date, Double) = actualTSwork_timescaledIN(CInt(t))
                                            Dim start2 As Date = kvp1.Key
                                            Dim end2 As Date
                                            Dim intervalDays As Short
                                            If t < (actualTSwork_timescaledIN.Count - 1) Then
                                                kvp1 = actualTSwork_timescaledIN(CInt(t + 1))
                                                end2 = kvp1.Key
                                                intervalDays = CShort((end2 - start2).Days)
                                            Else
                                                ' For the last entry, the end is the day after
                                                ' Finish1's date, so the finish day itself falls
                                                ' inside the interval.
                                                end2 = Finish1.Date.AddDays(1)
                                                intervalDays = CShort((end2 - start2).Days)
                                            End If

                                            ' daysInMonth applies to start2's month only. An
                                            ' interval of that many days or more takes the split
                                            ' branch even when it ends in the very next month.
                                            Dim daysInMonth As Short = Date.DaysInMonth(start2.Year, start2.Month)

                                            If intervalDays < 7 Then
                                                AssgCalc(asg, start2, end2, MSP.PjTimescaleUnit.pjTimescaleDays, prevWorkTTL, prevTaskWork, flag20_canbe_used, flag_konsolidacia, flag_vir_agg_yslygi, flag14asg, calcBs5, result_bs5, calcBs8, result_bs8, calcBs10, result_bs10, calcBs9, result_bs9, calcBs4, bs4arvr, calcBs7, bs7arvr, UsedBaselines)

                                            ElseIf intervalDays < daysInMonth Then
                                                WeeksTS_Calc(asg, start2, end2, prevWorkTTL, prevTaskWork, flag20_canbe_used, flag_konsolidacia, flag_vir_agg_yslygi, flag14asg, calcBs5, result_bs5, calcBs8, result_bs8, calcBs10, result_bs10, calcBs9, result_bs9, calcBs4, bs4arvr, calcBs7, bs7arvr, UsedBaselines)
                                            Else
                                                ' Worked example: start2 is day 10 of a 31-day month
                                                ' and end2 is day 20 two months later. monthInterval
                                                ' is day 31, 21 days after start2, so WeeksTS_Calc
                                                ' covers day 10 up to the first of the next month.
                                                ' currentMonthStart is 31 days after monthInterval,
                                                ' so one monthly AssgCalc covers the middle month.
                                                ' The tail is 19 days, over 6, so it also goes to
                                                ' WeeksTS_Calc.
                                                Dim currentMonthEnd As Date = New Date(start2.Year, start2.Month, 1)
                                                currentMonthEnd = currentMonthEnd.AddMonths(1)
                                                Dim monthInterval As Date = currentMonthEnd.AddDays(-1)
                                                Dim timeSpan1 As TimeSpan = monthInterval - start2
                                                ' timeSpan1 counts days from start2 to the month's
                                                ' last day, one fewer than the head's length, so a
                                                ' head of 8 days or more goes by weeks and a shorter
                                                ' one by days. Both calls end at the first day of
                                                ' the next month.
                                                If CInt(timeSpan1.Days) > 6 Then
                                                    WeeksTS_Calc(asg, start2, monthInterval.AddDays(1), prevWorkTTL, prevTaskWork, flag20_canbe_used, flag_konsolidacia, flag_vir_agg_yslygi, flag14asg, calcBs5, result_bs5, calcBs8, result_bs8, calcBs10, result_bs10, calcBs9, result_bs9, calcBs4, bs4arvr, calcBs7, bs7arvr, UsedBaselines)
                                                Else
                                                    AssgCalc(asg, start2, monthInterval.AddDays(1), MSP.PjTimescaleUnit.pjTimescaleDays, prevWorkTTL, prevTaskWork, flag20_canbe_used, flag_konsolidacia, flag_vir_agg_yslygi, flag14asg, calcBs5, result_bs5, calcBs8, result_bs8, calcBs10, result_bs10, calcBs9, result_bs9, calcBs4, bs4arvr, calcBs7, bs7arvr, UsedBaselines)
                                                End If
                                                Dim currentMonthStart As Date = New Date(end2.Year, end2.Month, 1)
                                                timeSpan1 = currentMonthStart - monthInterval
                                                ' The gap from the start month's last day to the
                                                ' first of end2's month is over 1 day only when at
                                                ' least one whole month lies between. Example:
                                                ' start2 on the first of a month and end2 on the
                                                ' first of the next gives a full-month head by
                                                ' weeks, a gap of exactly 1 and a zero-day tail, so
                                                ' nothing else runs.
                                                If CInt(timeSpan1.Days) > 1 Then
                                                    AssgCalc(asg, monthInterval.AddDays(1), currentMonthStart, MSP.PjTimescaleUnit.pjTimescaleMonths, prevWorkTTL, prevTaskWork, flag20_canbe_used, flag_konsolidacia, flag_vir_agg_yslygi, flag14asg, calcBs5, result_bs5, calcBs8, result_bs8, calcBs10, result_bs10, calcBs9, result_bs9, calcBs4, bs4arvr, calcBs7, bs7arvr, UsedBaselines)
                                                End If
                                                timeSpan1 = end2 - currentMonthStart
                                                Dim daysIN As Short = CShort(timeSpan1.Days)
                                                ' The tail runs from the first of end2's month to
                                                ' end2. It goes by weeks for more than 6 days and by
                                                ' days for 1 to 6, and nothing runs when end2 is
                                                ' itself the first of a month.
                                                If daysIN > 6 Then
                                                    WeeksTS_Calc(asg, currentMonthStart, end2, prevWorkTTL, prevTaskWork, flag20_canbe_used, flag_konsolidacia, flag_vir_agg_yslygi, flag14asg, calcBs5, result_bs5, calcBs8, result_bs8, calcBs10, result_bs10, calcBs9, result_bs9, calcBs4, bs4arvr, calcBs7, bs7arvr, UsedBaselines)
                                                ElseIf daysIN > 0 Then
                                                    AssgCalc(asg, currentMonthStart, end2, MSP.PjTimescaleUnit.pjTimescaleDays, prevWorkTTL, prevTaskWork, flag20_canbe_used, flag_konsolidacia, flag_vir_agg_yslygi, flag14asg, calcBs5, result_bs5, calcBs8, result_bs8, calcBs10, result_bs10, calcBs9, result_bs9, calcBs4, bs4arvr, calcBs7, bs7arvr, UsedBaselines)
                                                End If
                                            End If
                                        Next t

                                        ' Four cases decide what this assignment's cost baselines
                                        ' receive. With Flag20, or with task Flag14 and Flag15
                                        ' together, BS4, BS5, BS7 and BS8 get the computed costs;
                                        ' only Flag20 adds them to the task sums and writes BS9
                                        ' and BS10, which are otherwise zeroed. Task or assignment
                                        ' Flag14 alone keeps BS4 and BS5. Task Flag15 alone keeps
                                        ' BS7 and BS8. Otherwise every cost slot is zeroed.
                                        If flag20_canbe_used OrElse (flag_konsolidacia AndAlso flag_vir_agg_yslygi) Then
                                            If flag20_canbe_used Then
                                                Bs4CostAmIN += asgBs4Cost
                                                Bs5CostAmIN += asgBs5Cost
                                                Bs7CostAmIN += asgBs7Cost
                                                Bs8CostAmIN += asgBs8Cost
                                                Bs9CostAmIN += asgBs9Cost
                                                Bs10CostAmIN += asgBs10Cost

                                                ' Baseline writes here are guarded twice: the slot
                                                ' must be free in UsedBaselines, and the stored
                                                ' value must differ from the new one, so unchanged
                                                ' fields are not rewritten.
                                                If UsedBaselines(9) = False AndAlso asg.Baseline9Cost.Equals(asgBs9Cost) = False Then
                                                    asg.Baseline9Cost = asgBs9Cost
                                                End If

                                                If UsedBaselines(10) = False AndAlso asg.Baseline10Cost.Equals(asgBs10Cost) = False Then
                                                    asg.Baseline10Cost = asgBs10Cost
                                                End If

                                                ' For material assignments on tasks whose Text29
                                                ' passes the CheckInStr test against this list,
                                                ' Number15 and Number9 are copied from the task,
                                                ' each only when the task value is numeric and
                                                ' differs.
                                                If CheckInStr("CON,СМР,БМР", ta.Text29) = True AndAlso asg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                                                    If IsNumeric(ta.Number15) = True Then
                                                        If asg.Number15.Equals(ta.Number15) = False Then asg.Number15 = ta.Number15
                                                    End If
                                                    If IsNumeric(ta.Number9) = True Then
                                                        If asg.Number9.Equals(ta.Number9) = False Then asg.Number9 = ta.Number9
                                                    End If
                                                End If
                                            Else
                                                If UsedBaselines(9) = False AndAlso asg.Baseline9Cost.Equals(0.0) = False Then asg.Baseline9Cost = 0
                                                If UsedBaselines(10) = False AndAlso asg.Baseline10Cost.Equals(0.0) = False Then asg.Baseline10Cost = 0
                                            End If

                                            If UsedBaselines(4) = False AndAlso asg.Baseline4Cost.Equals(asgBs4Cost) = False Then asg.Baseline4Cost = asgBs4Cost
                                            If UsedBaselines(5) = False AndAlso asg.Baseline5Cost.Equals(asgBs5Cost) = False Then asg.Baseline5Cost = asgBs5Cost
                                            If UsedBaselines(7) = False AndAlso asg.Baseline7Cost.Equals(asgBs7Cost) = False Then asg.Baseline7Cost = asgBs7Cost
                                            If UsedBaselines(8) = False AndAlso asg.Baseline8Cost.Equals(asgBs8Cost) = False Then asg.Baseline8Cost = asgBs8Cost

                                            ' Baseline4Work and Baseline7Work both take tbs4work,
                                            ' multiplied by WorkScaler for material resources. The
                                            ' same rule repeats in the next two branches.
                                            If UsedBaselines(4) = False AndAlso asg.Baseline4Work.Equals(tbs4work) = False Then
                                                If asg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                                                    asg.Baseline4Work = WorkScaler * tbs4work
                                                Else
                                                    asg.Baseline4Work = tbs4work
                                                End If
                                            End If
                                            If UsedBaselines(7) = False AndAlso asg.Baseline7Work.Equals(tbs4work) = False Then
                                                If asg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                                                    asg.Baseline7Work = WorkScaler * tbs4work
                                                Else
                                                    asg.Baseline7Work = tbs4work
                                                End If
                                            End If
                                        ElseIf flag_konsolidacia OrElse flag14asg Then
                                            ' flag_konsolidacia without flag_vir_agg_yslygi, or
                                            ' assignment Flag14: only the BS4 and BS5 costs are
                                            ' kept, BS7 to BS10 costs are zeroed, and baseline
                                            ' work is set by the same rule as above.
                                            If UsedBaselines(9) = False AndAlso asg.Baseline9Cost.Equals(0.0) = False Then asg.Baseline9Cost = 0
                                            If UsedBaselines(10) = False AndAlso asg.Baseline10Cost.Equals(0.0) = False Then asg.Baseline10Cost = 0
                                            If UsedBaselines(4) = False AndAlso asg.Baseline4Cost.Equals(asgBs4Cost) = False Then asg.Baseline4Cost = asgBs4Cost
                                            If UsedBaselines(5) = False AndAlso asg.Baseline5Cost.Equals(asgBs5Cost) = False Then asg.Baseline5Cost = asgBs5Cost
                                            If UsedBaselines(7) = False AndAlso asg.Baseline7Cost.Equals(0.0) = False Then asg.Baseline7Cost = 0
                                            If UsedBaselines(8) = False AndAlso asg.Baseline8Cost.Equals(0.0) = False Then asg.Baseline8Cost = 0

                                            If UsedBaselines(4) = False AndAlso asg.Baseline4Work.Equals(tbs4work) = False Then
                                                If asg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                                                    asg.Baseline4Work = WorkScaler * tbs4work
                                                Else
                                                    asg.Baseline4Work = tbs4work
                                                End If
                                            End If
                                            If UsedBaselines(7) = False AndAlso asg.Baseline7Work.Equals(tbs4work) = False Then
                                                If asg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                                                    asg.Baseline7Work = WorkScaler * tbs4work
                                                Else
                                                    asg.Baseline7Work = tbs4work
                                                End If
                                            End If

                                        ElseIf flag_vir_agg_yslygi Then
                                            ' flag_vir_agg_yslygi alone keeps only the BS7 and BS8
                                            ' costs, zeroes BS4, BS5, BS9 and BS10, and sets
                                            ' baseline work by the same rule.
                                            If UsedBaselines(9) = False AndAlso asg.Baseline9Cost.Equals(0.0) = False Then asg.Baseline9Cost = 0
                                            If UsedBaselines(10) = False AndAlso asg.Baseline10Cost.Equals(0.0) = False Then asg.Baseline10Cost = 0
                                            If UsedBaselines(4) = False AndAlso asg.Baseline4Cost.Equals(0.0) = False Then asg.Baseline4Cost = 0
                                            If UsedBaselines(5) = False AndAlso asg.Baseline5Cost.Equals(0.0) = False Then asg.Baseline5Cost = 0
                                            If UsedBaselines(7) = False AndAlso asg.Baseline7Cost.Equals(asgBs7Cost) = False Then asg.Baseline7Cost = asgBs7Cost 'bcwp
                                            If UsedBaselines(8) = False AndAlso asg.Baseline8Cost.Equals(asgBs8Cost) = False Then asg.Baseline8Cost = asgBs8Cost 'acwp
                                            If UsedBaselines(4) = False AndAlso asg.Baseline4Work.Equals(tbs4work) = False Then
                                                If asg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                                                    asg.Baseline4Work = WorkScaler * tbs4work
                                                Else
                                                    asg.Baseline4Work = tbs4work
                                                End If
                                            End If
                                            If UsedBaselines(7) = False AndAlso asg.Baseline7Work.Equals(tbs4work) = False Then
                                                If asg.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                                                    asg.Baseline7Work = WorkScaler * tbs4work
                                                Else
                                                    asg.Baseline7Work = tbs4work
                                                End If
                                            End If
                                        Else
                                            ' With none of the flags set, every cost slot from 4
                                            ' to 10 except 6 is zeroed, and baseline work is left
                                            ' as it is.
                                            If UsedBaselines(9) = False AndAlso asg.Baseline9Cost.Equals(0.0) = False Then asg.Baseline9Cost = 0
                                            If UsedBaselines(10) = False AndAlso asg.Baseline10Cost.Equals(0.0) = False Then asg.Baseline10Cost = 0
                                            If UsedBaselines(4) = False AndAlso asg.Baseline4Cost.Equals(0.0) = False Then asg.Baseline4Cost = 0
                                            If UsedBaselines(5) = False AndAlso asg.Baseline5Cost.Equals(0.0) = False Then asg.Baseline5Cost = 0
                                            If UsedBaselines(7) = False AndAlso asg.Baseline7Cost.Equals(0.0) = False Then asg.Baseline7Cost = 0
                                            If UsedBaselines(8) = False AndAlso asg.Baseline8Cost.Equals(0.0) = False Then asg.Baseline8Cost = 0
                                        End If

                                    Else
                                        '-------------ЗАТРАТНЫЕ РЕСУРСЫ----------
                                        atr4 = asg.TimeScaleData(start1, Finish1, MSP.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, timeScaleUnit, 1)
                                        ' Cost-resource assignments: day values for BS4, BS5, BS7,
                                        ' BS8, BS9 and BS10 are read across the task range, and
                                        ' every nonzero numeric value in a free slot is set to 0.
                                        ' The assignment totals are zeroed afterwards. All six
                                        ' collections are read over the same range and unit, and
                                        ' the loop indexes them all by atr5's count.
                                        atr5 = asg.TimeScaleData(start1, Finish1, MSP.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, timeScaleUnit, 1)
                                        atr8 = asg.TimeScaleData(start1, Finish1, MSP.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, timeScaleUnit, 1)
                                        atr9 = asg.TimeScaleData(start1, Finish1, MSP.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Cost, timeScaleUnit, 1)
                                        atr10 = asg.TimeScaleData(start1, Finish1, MSP.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Cost, timeScaleUnit, 1)

                                        atr7 = asg.TimeScaleData(start1, Finish1, MSP.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, timeScaleUnit, 1)

                                        ' Timescale collections are 1-based. IsNumeric skips empty
                                        ' day values, which are left empty rather than being
                                        ' turned into 0.
                                        For t = 1 To atr5.Count Step 1
                                            If UsedBaselines(4) = False AndAlso IsNumeric(atr4(CInt(t)).Value) Then
                                                If atr4(CInt(t)).Value.Equals(0.0) = False Then
                                                    atr4(CInt(t)).Value = 0.0
                                                End If
                                            End If
                                            If UsedBaselines(5) = False AndAlso IsNumeric(atr5(CInt(t)).Value) Then
                                                If atr5(CInt(t)).Value.Equals(0.0) = False Then
                                                    atr5(CInt(t)).Value = 0.0
                                                End If
                                            End If
                                            If UsedBaselines(8) = False AndAlso IsNumeric(atr8(CInt(t)).Value) Then
                                                If atr8(CInt(t)).Value.Equals(0.0) = False Then
                                                    atr8(CInt(t)).Value = 0.0
                                                End If
                                            End If
                                            If UsedBaselines(9) = False AndAlso IsNumeric(atr9(CInt(t)).Value) Then
                                                If atr9(CInt(t)).Value.Equals(0.0) = False Then
                                                    atr9(CInt(t)).Value = 0.0
                                                End If
                                            End If
                                            If UsedBaselines(10) = False AndAlso IsNumeric(atr10(CInt(t)).Value) Then
                                                If atr10(CInt(t)).Value.Equals(0.0) = False Then
                                                    atr10(CInt(t)).Value = 0.0
                                                End If
                                            End If
                                            If UsedBaselines(7) = False AndAlso IsNumeric(atr7(CInt(t)).Value) Then
                                                If atr7(CInt(t)).Value.Equals(0.0) = False Then
                                                    atr7(CInt(t)).Value = 0.0
                                                End If
                                            End If
                                        Next
                                        If UsedBaselines(9) = False AndAlso asg.Baseline9Cost.Equals(0.0) = False Then asg.Baseline9Cost = 0.0
                                        If UsedBaselines(10) = False AndAlso asg.Baseline10Cost.Equals(0.0) = False Then asg.Baseline10Cost = 0.0
                                        If UsedBaselines(4) = False AndAlso asg.Baseline4Cost.Equals(0.0) = False Then asg.Baseline4Cost = 0.0
                                        If UsedBaselines(5) = False AndAlso asg.Baseline5Cost.Equals(0.0) = False Then asg.Baseline5Cost = 0.0
                                        If UsedBaselines(7) = False AndAlso asg.Baseline7Cost.Equals(0.0) = False Then asg.Baseline7Cost = 0.0
                                        If UsedBaselines(8) = False AndAlso asg.Baseline8Cost.Equals(0.0) = False Then asg.Baseline8Cost = 0.0
                                    End If
                                Next asg

                                ' Task custom cost fields Cost4 to Cost10, except Cost6, always
                                ' receive the Flag20 sums whatever UsedBaselines says; the
                                ' matching task baselines are written only for free slots.
                                If ta.Cost10.Equals(Bs10CostAmIN) = False Then ta.Cost10 = Bs10CostAmIN
                                If ta.Cost9.Equals(Bs9CostAmIN) = False Then ta.Cost9 = Bs9CostAmIN
                                If ta.Cost8.Equals(Bs8CostAmIN) = False Then ta.Cost8 = Bs8CostAmIN
                                If ta.Cost7.Equals(Bs7CostAmIN) = False Then ta.Cost7 = Bs7CostAmIN
                                If ta.Cost5.Equals(Bs5CostAmIN) = False Then ta.Cost5 = Bs5CostAmIN
                                If ta.Cost4.Equals(Bs4CostAmIN) = False Then ta.Cost4 = Bs4CostAmIN

                                If UsedBaselines(10) = False AndAlso ta.Baseline10Cost.Equals(Bs10CostAmIN) = False Then ta.Baseline10Cost = Bs10CostAmIN
                                If UsedBaselines(9) = False AndAlso ta.Baseline9Cost.Equals(Bs9CostAmIN) = False Then ta.Baseline9Cost = Bs9CostAmIN
                                If UsedBaselines(8) = False AndAlso ta.Baseline8Cost.Equals(Bs8CostAmIN) = False Then ta.Baseline8Cost = Bs8CostAmIN
                                If UsedBaselines(7) = False AndAlso ta.Baseline7Cost.Equals(Bs7CostAmIN) = False Then ta.Baseline7Cost = Bs7CostAmIN

                                If UsedBaselines(5) = False AndAlso ta.Baseline5Cost.Equals(Bs5CostAmIN) = False Then ta.Baseline5Cost = Bs5CostAmIN

                                If UsedBaselines(4) = False AndAlso ta.Baseline4Cost.Equals(Bs4CostAmIN) = False Then ta.Baseline4Cost = Bs4CostAmIN


                                '----------------------------------------------------------------------------------------------------
                                If UsedBaselines(4) = False AndAlso ta.Baseline4Work.Equals(ta.ActualWork) = False Then ta.Baseline4Work = ta.ActualWork

                                ' Task baseline work for BS4 and BS7 mirrors the task's
                                ' ActualWork, without the WorkScaler factor used on material
                                ' assignments.
                                If UsedBaselines(7) = False AndAlso ta.Baseline7Work.Equals(ta.ActualWork) = False Then ta.Baseline7Work = ta.ActualWork

                                ' BS6 data on the task are cleared first. They are rebuilt only
                                ' when a Flag20 assignment was found and slot 6 is free, and
                                ' OutlineCode8 then takes that assignment's resource name. A
                                ' failure here is logged, and the task still gets its enterprise
                                ' fields.
                                TaskCalc.ClearBS6_Task(ta)
                                Try
                                    If String.IsNullOrEmpty(brc_bs6_task) = False Then
                                        If UsedBaselines(6) = False Then CreateActedTaskTimesphased_BS6data(ta)
                                        If ta.OutlineCode8.Equals(brc_bs6_task) = False Then ta.OutlineCode8 = brc_bs6_task
                                    End If
                                Catch ex As Exception
                                    GlobalLogger.Log($"ERROR setting BS6 for task '{ta.ID}', --> '{ex.Message}'", $"{Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                                End Try

                                ' Enterprise fields are set last, after all of the task's values
                                ' have been written.
                                If is4Server = True Then DALREBEX_PjServer.SetTaskEntFields(ta)
                            End If
                        End If


                    End If
                End If

            Next

            'Пересчет ресурсов
            trs = pj.Resources
            ' Resource pass, run after the leaf-task pass so assignment values are current. For
            ' each non-budget resource it sums the baseline costs of its assignments on active
            ' tasks and copies custom fields from the matching task-side assignment onto the
            ' resource-side object. It then writes resource baselines for free slots.
            For Each ars In trs
                If ars IsNot Nothing AndAlso ars.Budget = False Then
                    ShowProgress(My.Resources.DALREBEXLoc_messages.MainProgress_res)
                    resCount += 1
                    If cancellationPossible Then
                        ct.ThrowIfCancellationRequested()
                        ' Resources fill 80 to 95 percent as 80 + 15 * resCount \ trs.Count. With
                        ' 20 resources, the 10th gives 80 + 150 \ 20 = 87. trs.Count includes
                        ' budget resources, which resCount does not count.
                        percentComplete = ((80 + 15 * (resCount) \ trs.Count))
                        If percentComplete > percentComplete_old Then
                            percentComplete_old = percentComplete

                            ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_ResProc, percentComplete)
                        End If

                        System.Windows.Forms.Application.DoEvents()
                    End If
                    ' Resource sums restart at zero for each resource. Unlike the task pass, BS6
                    ' is summed here too, and every matching assignment contributes whatever its
                    ' flags.
                    Bs4CostAmIN = 0
                    Bs5CostAmIN = 0
                    Bs6CostAmIN = 0
                    Bs7CostAmIN = 0
                    Bs8CostAmIN = 0
                    Bs9CostAmIN = 0
                    Bs10CostAmIN = 0

                    ' Outline-code fixes for the resource are skipped for enterprise projects.
                    If is4Server = False Then FixResourceOutlineCodesBugs(ars)

                    resAssgs = ars.Assignments
                    For Each a1 In resAssgs
                        ' Assignments on inactive tasks are skipped before any lookup.
                        If Not a1.Task.Active Then Continue For
                        Try
                            ' A TaskID of 0 or less is skipped. Otherwise the task is looked up in
                            ' tks by TaskID, and any exception while handling this assignment is
                            ' logged so the loop can go on with the next one.
                            If a1.TaskID > 0 Then
                                assgs = tks.Item(a1.TaskID).Assignments

                                For Each asg In assgs

                                    ' The task-side assignment is the one with the same Guid,
                                    ' compared case-insensitively, and the scan stops at the first
                                    ' match.
                                    If a1.Guid.Equals(asg.Guid, StringComparison.InvariantCultureIgnoreCase) = True Then
                                        '----------------
                                        Bs4CostAmIN += DVal(asg.Baseline4Cost)
                                        Bs5CostAmIN += DVal(asg.Baseline5Cost)
                                        Bs6CostAmIN += DVal(asg.Baseline6Cost)
                                        Bs7CostAmIN += DVal(asg.Baseline7Cost)
                                        Bs8CostAmIN += DVal(asg.Baseline8Cost)
                                        Bs9CostAmIN += DVal(asg.Baseline9Cost)
                                        Bs10CostAmIN += DVal(asg.Baseline10Cost)


                                        ' Values are copied from the task-side asg to the
                                        ' resource-side a1 field by field, each only when
                                        ' different, so unchanged fields are not rewritten.
                                        If a1.Cost2.Equals(asg.Cost2) = False Then a1.Cost2 = asg.Cost2
                                        If a1.Cost3.Equals(asg.Cost3) = False Then a1.Cost3 = asg.Cost3
                                        If a1.Cost4.Equals(asg.Cost4) = False Then a1.Cost4 = asg.Cost4
                                        If a1.Cost5.Equals(asg.Cost5) = False Then a1.Cost5 = asg.Cost5

                                        If a1.Cost6.Equals(asg.Cost6) = False Then a1.Cost6 = asg.Cost6
                                        If a1.Cost7.Equals(asg.Cost7) = False Then a1.Cost7 = asg.Cost7
                                        If a1.Cost8.Equals(asg.Cost8) = False Then a1.Cost8 = asg.Cost8
                                        If a1.Cost9.Equals(asg.Cost9) = False Then a1.Cost9 = asg.Cost9
                                        If a1.Cost10.Equals(asg.Cost10) = False Then a1.Cost10 = asg.Cost10

                                        If a1.Text30.Equals(asg.Text30) = False Then a1.Text30 = asg.Text30
                                        If a1.Text28.Equals(asg.Text28) = False Then a1.Text28 = asg.Text28
                                        If a1.Text29.Equals(asg.Text29) = False Then a1.Text29 = asg.Text29
                                        If a1.Text23.Equals(asg.Text23) = False Then a1.Text23 = asg.Text23
                                        If a1.Text25.Equals(asg.Text25) = False Then a1.Text25 = asg.Text25
                                        If a1.Text20.Equals(asg.Text20) = False Then a1.Text20 = asg.Text20


                                        If a1.Number9.Equals(asg.Number9) = False Then a1.Number9 = asg.Number9
                                        If a1.Number15.Equals(asg.Number15) = False Then a1.Number15 = asg.Number15

                                        If a1.Text10.Equals(asg.Text10) = False Then a1.Text10 = asg.Text10
                                        If a1.Text11.Equals(asg.Text11) = False Then a1.Text11 = asg.Text11
                                        If a1.Text12.Equals(asg.Text12) = False Then a1.Text12 = asg.Text12
                                        If a1.Text13.Equals(asg.Text13) = False Then a1.Text13 = asg.Text13
                                        If a1.Text14.Equals(asg.Text14) = False Then a1.Text14 = asg.Text14
                                        If a1.Text15.Equals(asg.Text15) = False Then a1.Text15 = asg.Text15
                                        Try
                                            ' Text21 on the task-side assignment takes the
                                            ' resource's OutlineCode1 when that is non-empty, and
                                            ' a1 then copies Text21. Any failure in these two
                                            ' steps is ignored, and the remaining copies still
                                            ' run.
                                            Dim asgbs1 As String = ars.OutlineCode1
                                            If String.IsNullOrEmpty(asgbs1) = False AndAlso asg.Text21.Equals(asgbs1) = False Then asg.Text21 = asgbs1
                                            If a1.Text21.Equals(asg.Text21) = False Then a1.Text21 = asg.Text21
                                        Catch

                                        End Try


                                        If a1.Number20.Equals(asg.Number20) = False Then a1.Number20 = asg.Number20
                                        If a1.Number19.Equals(asg.Number19) = False Then a1.Number19 = asg.Number19
                                        If a1.Number18.Equals(asg.Number18) = False Then a1.Number18 = asg.Number18
                                        If a1.Number17.Equals(asg.Number17) = False Then a1.Number17 = asg.Number17
                                        If a1.Number16.Equals(asg.Number16) = False Then a1.Number16 = asg.Number16

                                        If a1.Number15.Equals(asg.Number15) = False Then a1.Number15 = asg.Number15
                                        If a1.Number14.Equals(asg.Number14) = False Then a1.Number14 = asg.Number14
                                        If a1.Number13.Equals(asg.Number13) = False Then a1.Number13 = asg.Number13
                                        If a1.Number12.Equals(asg.Number12) = False Then a1.Number12 = asg.Number12

                                        If a1.Flag20.Equals(asg.Flag20) = False Then a1.Flag20 = asg.Flag20
                                        If a1.Flag19.Equals(asg.Flag19) = False Then a1.Flag19 = asg.Flag19
                                        If a1.Flag16.Equals(asg.Flag16) = False Then a1.Flag16 = asg.Flag16


                                        ' For enterprise projects, enterprise fields are set from
                                        ' both views of the assignment before the scan stops.
                                        If is4Server = True Then DALREBEX_PjServer.SetAssgEntFields(a1, asg)
                                        Exit For
                                    End If
                                Next asg
                            End If
                        Catch ex As Exception
                            GlobalLogger.Log($"ERROR recalculating resource '{a1.ResourceName}', taskID {a1.TaskID},  --> '{ex.Message}'", $"{Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                        End Try
                    Next a1

                    ' Resource baselines BS4 to BS10 receive the sums for free slots, each only
                    ' when it differs.
                    If UsedBaselines(10) = False AndAlso ars.Baseline10Cost.Equals(Bs10CostAmIN) = False Then ars.Baseline10Cost = Bs10CostAmIN
                    If UsedBaselines(9) = False AndAlso ars.Baseline9Cost.Equals(Bs9CostAmIN) = False Then ars.Baseline9Cost = Bs9CostAmIN
                    If UsedBaselines(8) = False AndAlso ars.Baseline8Cost.Equals(Bs8CostAmIN) = False Then ars.Baseline8Cost = Bs8CostAmIN
                    If UsedBaselines(7) = False AndAlso ars.Baseline7Cost.Equals(Bs7CostAmIN) = False Then ars.Baseline7Cost = Bs7CostAmIN
                    If UsedBaselines(6) = False AndAlso ars.Baseline6Cost.Equals(Bs6CostAmIN) = False Then ars.Baseline6Cost = Bs6CostAmIN

                    If UsedBaselines(5) = False AndAlso ars.Baseline5Cost.Equals(Bs5CostAmIN) = False Then ars.Baseline5Cost = Bs5CostAmIN

                    If UsedBaselines(4) = False AndAlso ars.Baseline4Cost.Equals(Bs4CostAmIN) = False Then ars.Baseline4Cost = Bs4CostAmIN
                    ' Resource baseline work for BS4 and BS7 mirrors the resource's ActualWork,
                    ' multiplied by WorkScaler for material resources.
                    If UsedBaselines(4) = False AndAlso ars.Baseline4Work.Equals(ars.ActualWork) = False Then
                        If ars.Type = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                            ars.Baseline4Work = WorkScaler * ars.ActualWork
                        Else
                            ars.Baseline4Work = ars.ActualWork
                        End If
                    End If

                    If UsedBaselines(7) = False AndAlso ars.Baseline7Work.Equals(ars.ActualWork) = False Then
                        If ars.Type = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                            ars.Baseline7Work = WorkScaler * ars.ActualWork
                        Else
                            ars.Baseline7Work = ars.ActualWork
                        End If
                    End If
                End If
            Next
            ars = Nothing
            a1 = Nothing

            assgs = Nothing
            resAssgs = Nothing

            t = pj.Tasks.Count

            tp = 0

            'Calculating Summary Tasks

            For t = tlc To 0 Step -1

                ' The summary pass runs from the highest task index down to 0, where 0 stands for
                ' the project summary task. Children follow their summary in the task list, so
                ' lower-level summaries are totalled before the summaries that contain them, and
                ' the project summary comes last. tp counts every index visited, so progress runs
                ' over tlc + 1 steps.
                tp = tp + 1


                ' Index 0 is not part of the Tasks collection, so the project summary task is
                ' fetched separately.
                If t = 0 Then tas = pj.ProjectSummaryTask Else tas = tks.Item(t)

                If tas Is Nothing = False Then
                    ' Only active summary tasks are handled. A manually scheduled one is not
                    ' totalled and only produces an information message with its ID and name.
                    If tas.Summary AndAlso tas.Active Then

                        If Not tas.Manual Then

                            ShowProgress(String.Format(My.Resources.DALREBEXLoc_messages.MainProgress_sumtask, CStr(tp), CStr(tlc + 1)))

                            If cancellationPossible Then
                                ct.ThrowIfCancellationRequested()
                                ' The last 5 percent is 95 + 5 * tp \ (tlc + 1), which reaches 100
                                ' at the final index.
                                percentComplete = 95 + 5 * tp \ (tlc + 1)
                                If percentComplete > percentComplete_old Then
                                    percentComplete_old = percentComplete
                                    ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_Totalization, percentComplete)
                                End If

                                System.Windows.Forms.Application.DoEvents()
                            End If

                            ' A summary that is itself an inserted project is not totalled here.
                            ' Its baseline costs are set while its parent summary is totalled,
                            ' from the matching entry in SubPrjSumTasksList.
                            If String.IsNullOrEmpty(tas.Subproject) = True Then
                                ' With Flag20 set and a nonzero Number20, Cost2 and Cost3 are
                                ' Cost5 and Cost8 divided by Number20. For example, Cost5 = 1000
                                ' and Number20 = 4 give Cost2 = 250.
                                If tas.Flag20 And tas.Number20 <> 0 Then
                                    tas.Cost2 = tas.Cost5 / tas.Number20
                                    tas.Cost3 = tas.Cost8 / tas.Number20
                                End If

                                Bs10CostAmIN = 0
                                Bs9CostAmIN = 0
                                Bs8CostAmIN = 0
                                Bs7CostAmIN = 0
                                Bs6CostAmIN = 0
                                Bs5CostAmIN = 0
                                Bs4CostAmIN = 0
                                start1 = CDate(tas.Start)
                                Finish1 = CDate(tas.Finish)
                                ' tranga_start anchors the summary's day grid: index 0 of every
                                ' array is the summary's first day.
                                Dim tranga_start As Date = start1

                                tr1 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledWork, timeScaleUnit, 1)

                                If UsedBaselines(4) = False Then
                                    tr4 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, timeScaleUnit, 1)
                                End If


                                If UsedBaselines(5) = False Then
                                    tr5 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, timeScaleUnit, 1)
                                End If

                                If UsedBaselines(8) = False Then
                                    tr8 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, timeScaleUnit, 1)
                                End If

                                If UsedBaselines(9) = False Then
                                    tr9 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline9Cost, timeScaleUnit, 1)
                                End If
                                If UsedBaselines(10) = False Then
                                    tr10 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline10Cost, timeScaleUnit, 1)
                                End If
                                If UsedBaselines(6) = False Then
                                    tr6 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline6Cost, timeScaleUnit, 1)
                                End If


                                If UsedBaselines(7) = False Then
                                    tr7 = tas.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, timeScaleUnit, 1)
                                End If


                                ' n is the number of day values in the summary's range. Dim x(n)
                                ' creates n + 1 elements (0 to n), and index t2 - 1 holds the sum
                                ' for timescale value t2.
                                Dim n As Integer = tr1.Count

                                Dim array_bs4(n) As Double
                                Dim array_bs5(n) As Double
                                Dim array_bs6(n) As Double
                                Dim array_bs7(n) As Double
                                Dim array_bs8(n) As Double
                                Dim array_bs9(n) As Double
                                Dim array_bs10(n) As Double

                                ' Children are totalled directly rather than recursively. This
                                ' works because child summaries were already totalled earlier in
                                ' this reverse pass. Inactive and external children are skipped.
                                For Each ta In tas.OutlineChildren
                                    If ta.ExternalTask = False AndAlso ta.Active = True Then

                                        If String.IsNullOrEmpty(ta.Subproject) = False Then
                                            For Each obj As MSP.Task In SubPrjSumTasksList
                                                ' An inserted-project child is matched to a
                                                ' subproject summary task when its Subproject path
                                                ' contains a backslash, that project's name and .mp.
                                                ' The child's baseline costs for free slots are
                                                ' copied from that summary, with errors ignored.
                                                If ta.Subproject.Contains($"\{obj.Project}.mp") = True Then
                                                    Try
                                                        If UsedBaselines(10) = False Then ta.Baseline10Cost = obj.Baseline10Cost
                                                        If UsedBaselines(9) = False Then ta.Baseline9Cost = obj.Baseline9Cost
                                                        If UsedBaselines(8) = False Then ta.Baseline8Cost = obj.Baseline8Cost
                                                        If UsedBaselines(7) = False Then ta.Baseline7Cost = obj.Baseline7Cost
                                                        If UsedBaselines(6) = False Then ta.Baseline6Cost = obj.Baseline6Cost
                                                        If UsedBaselines(5) = False Then ta.Baseline5Cost = obj.Baseline5Cost
                                                        If UsedBaselines(4) = False Then ta.Baseline4Cost = obj.Baseline4Cost
                                                    Catch

                                                    End Try

                                                    ' ta is replaced by the subproject's summary task,
                                                    ' so the sums and day values below are read from it
                                                    ' rather than from the inserted task row.
                                                    ta = obj
                                                    Exit For
                                                End If
                                            Next

                                        End If

                                        ' Each child's baseline totals are added as they stand, so
                                        ' the summary totals are plain sums of its direct
                                        ' children.
                                        If IsNumeric(ta.Baseline4Cost) = True Then Bs4CostAmIN += ta.Baseline4Cost
                                        If IsNumeric(ta.Baseline5Cost) = True Then Bs5CostAmIN += ta.Baseline5Cost

                                        If IsNumeric(ta.Baseline10Cost) = True Then Bs10CostAmIN += ta.Baseline10Cost
                                        If IsNumeric(ta.Baseline9Cost) = True Then Bs9CostAmIN += ta.Baseline9Cost
                                        If IsNumeric(ta.Baseline8Cost) = True Then Bs8CostAmIN += ta.Baseline8Cost
                                        If IsNumeric(ta.Baseline7Cost) = True Then Bs7CostAmIN += ta.Baseline7Cost
                                        If IsNumeric(ta.Baseline6Cost) = True Then Bs6CostAmIN += ta.Baseline6Cost


                                        ' A child that starts before the summary is read from the
                                        ' summary's start onward, so its values line up with the
                                        ' summary's grid.
                                        start1 = CDate(IIf(ta.Start < tranga_start, tranga_start, ta.Start))
                                        Finish1 = CDate(ta.Finish)
                                        Dim shift As Integer

                                        ' shift is the child's offset in days from the summary
                                        ' start. Example: the summary starts on day 0 and a child
                                        ' on day 3, so shift = 3, and the child's first value (t2
                                        ' = 1) goes to index 1 + 3 - 1 = 3, the summary's fourth
                                        ' day.
                                        shift = CType(DateDiff(DateInterval.Day, tranga_start, start1), Integer)


                                        ' BS4 day values are always read because their count
                                        ' drives the loop below, even when slot 4 is in use; the
                                        ' other slots are read only when free.
                                        ts4tr4 = ta.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline4Cost, timeScaleUnit, 1)

                                        If UsedBaselines(5) = False Then
                                            ts4tr5 = ta.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline5Cost, timeScaleUnit, 1)
                                        End If
                                        If UsedBaselines(6) = False Then
                                            ts4tr6 = ta.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline6Cost, timeScaleUnit, 1)
                                        End If

                                        If UsedBaselines(7) = False Then
                                            ts4tr7 = ta.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline7Cost, timeScaleUnit, 1)
                                        End If

                                        If UsedBaselines(8) = False Then
                                            ts4tr8 = ta.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline8Cost, timeScaleUnit, 1)
                                        End If

                                        If UsedBaselines(9) = False Then
                                            ts4tr9 = ta.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline9Cost, timeScaleUnit, 1)
                                        End If
                                        If UsedBaselines(10) = False Then
                                            ts4tr10 = ta.TimeScaleData(CDate(start1), CDate(Finish1), MSP.PjTaskTimescaledData.pjTaskTimescaledBaseline10Cost, timeScaleUnit, 1)
                                        End If

                                        ' An exception on one day is logged with the child's ID.
                                        ' For that day, the slots after the failing one receive
                                        ' nothing, and the loop goes on with the next day.
                                        For t2 = 1 To ts4tr4.Count Step 1
                                            Try
                                                If UsedBaselines(4) = False Then array_bs4(CInt(t2 + shift - 1)) += DVal(ts4tr4(CInt(t2)).Value)
                                                If UsedBaselines(5) = False Then array_bs5(CInt(t2 + shift - 1)) += DVal(ts4tr5(CInt(t2)).Value)
                                                If UsedBaselines(8) = False Then array_bs8(CInt(t2 + shift - 1)) += DVal(ts4tr8(CInt(t2)).Value)
                                                If UsedBaselines(9) = False Then array_bs9(CInt(t2 + shift - 1)) += DVal(ts4tr9(CInt(t2)).Value)
                                                If UsedBaselines(10) = False Then array_bs10(CInt(t2 + shift - 1)) += DVal(ts4tr10(CInt(t2)).Value)

                                                If UsedBaselines(6) = False Then array_bs6(CInt(t2 + shift - 1)) += DVal(ts4tr6(CInt(t2)).Value)
                                                If UsedBaselines(7) = False Then array_bs7(CInt(t2 + shift - 1)) += DVal(ts4tr7(CInt(t2)).Value)

                                            Catch ex As Exception
                                                GlobalLogger.Log($"ERROR, Failed to save baseline summary actual (BS4) data for interval '{t2}', child taskid '{ta.ID}' , --> '{ex.Message}'", $"{Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                                            End Try
                                        Next
                                    End If
                                Next ta

                                ' The day sums are written to the summary's own timescale values,
                                ' only for free slots and only where the stored value differs.
                                For t2 = 1 To tr1.Count Step 1
                                    Try
                                        If UsedBaselines(5) = False AndAlso tr5(CInt(t2)).Value.Equals(array_bs5(CInt(t2 - 1))) = False Then tr5(CInt(t2)).Value = array_bs5(CInt(t2 - 1))
                                        If UsedBaselines(8) = False AndAlso tr8(CInt(t2)).Value.Equals(array_bs8(CInt(t2 - 1))) = False Then tr8(CInt(t2)).Value = array_bs8(CInt(t2 - 1))


                                        If UsedBaselines(4) = False AndAlso tr4(CInt(t2)).Value.Equals(array_bs4(CInt(t2 - 1))) = False Then tr4(CInt(t2)).Value = array_bs4(CInt(t2 - 1))
                                        If UsedBaselines(10) = False AndAlso tr10(CInt(t2)).Value.Equals(array_bs10(CInt(t2 - 1))) = False Then tr10(CInt(t2)).Value = array_bs10(CInt(t2 - 1))

                                        If UsedBaselines(6) = False AndAlso tr6(CInt(t2)).Value.Equals(array_bs6(CInt(t2 - 1))) = False Then tr6(CInt(t2)).Value = array_bs6(CInt(t2 - 1))

                                        If UsedBaselines(7) = False AndAlso tr7(CInt(t2)).Value.Equals(array_bs7(CInt(t2 - 1))) = False Then tr7(CInt(t2)).Value = array_bs7(CInt(t2 - 1))


                                        If UsedBaselines(9) = False AndAlso tr9(CInt(t2)).Value.Equals(array_bs9(CInt(t2 - 1))) = False Then tr9(CInt(t2)).Value = array_bs9(CInt(t2 - 1))
                                    Catch ex As Exception
                                        GlobalLogger.Log($"ERROR, Failed to save baseline summary task work data for interval '{t2}', taskid '{tas.ID}' , --> '{ex.Message}'", $"{Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                                    End Try
                                Next

                                array_bs5 = Nothing
                                array_bs8 = Nothing
                                array_bs10 = Nothing
                                array_bs6 = Nothing
                                array_bs7 = Nothing
                                array_bs9 = Nothing

                                ' Summary baselines BS4 to BS10 take the plain sums of the
                                ' children's baseline totals, independently of the day-by-day
                                ' values written above.
                                If UsedBaselines(10) = False AndAlso tas.Baseline10Cost.Equals(Bs10CostAmIN) = False Then tas.Baseline10Cost = Bs10CostAmIN
                                If UsedBaselines(9) = False AndAlso tas.Baseline9Cost.Equals(Bs9CostAmIN) = False Then tas.Baseline9Cost = Bs9CostAmIN
                                If UsedBaselines(8) = False AndAlso tas.Baseline8Cost.Equals(Bs8CostAmIN) = False Then tas.Baseline8Cost = Bs8CostAmIN
                                If UsedBaselines(7) = False AndAlso tas.Baseline7Cost.Equals(Bs7CostAmIN) = False Then tas.Baseline7Cost = Bs7CostAmIN
                                If UsedBaselines(6) = False AndAlso tas.Baseline6Cost.Equals(Bs6CostAmIN) = False Then tas.Baseline6Cost = Bs6CostAmIN

                                If UsedBaselines(5) = False AndAlso tas.Baseline5Cost.Equals(Bs5CostAmIN) = False Then tas.Baseline5Cost = Bs5CostAmIN

                                If UsedBaselines(4) = False AndAlso tas.Baseline4Cost.Equals(Bs4CostAmIN) = False Then tas.Baseline4Cost = Bs4CostAmIN
                            End If
                        Else
                            ' The message is built from the summary's ID and name, with a line
                            ' break, and the manually scheduled summary keeps its values.
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Main_FactCalc_manual, tas.ID, tas.Name, vbCrLf), MsgBoxStyle.Information)
                        End If

                        ' Enterprise summary fields are set for every active summary, including
                        ' manually scheduled ones and those standing for inserted projects.
                        If is4Server = True Then DALREBEX_PjServer.SetSumTaskEntFields(tas)
                    End If
                End If 'tas is not nothing
            Next
        Catch ex As OperationCanceledException
            ' Cancellation is rethrown as a new OperationCanceledException carrying ct, so a
            ' cancel inside a nested run travels up through every parent. The Finally block still
            ' restores the application state.
            Throw New OperationCanceledException(ct)
        Catch ex As Exception
            ' Any other error ends the run: it is logged at Debug level and shown with
            ' Misc.ShowException, but not passed to the caller. In a nested subproject run, the
            ' parent therefore goes on with its next task.
            GlobalLogger.Log($"ERROR recalculate project '{pj.Name}', --> '{ex.Message}'", $"{Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString}.{Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.Main_FactCalc_ex)
        Finally
            ' The Finally block recalculates once under the current mode, then restores the entry
            ' calculation mode, screen updating, status bar and alerts. It reapplies BackupView
            ' only when the default view was applied at the start, and ignores a failure to do so.
            pj.Application.CalculateProject()
            pj.Application.Calculation = manualCalculation

            pj.Application.ScreenUpdating = True
            pj.Application.StatusBar = False
            pj.Application.DisplayAlerts = True

            If needUpdateView = True Then
                Try
                    pj.Application.ViewApply(BackupView)
                Catch

                End Try
            End If

            tr1 = Nothing
            tr8 = Nothing
            tr10 = Nothing
            tr6 = Nothing
            tr4 = Nothing
            tr7 = Nothing
            atr7 = Nothing
            atr8 = Nothing
            atr9 = Nothing
            atr10 = Nothing
            ts4tr7 = Nothing
            ts4tr8 = Nothing
            ts4tr9 = Nothing
            ts4tr10 = Nothing
            ts4tr6 = Nothing
            ta = Nothing
            tks = Nothing
            asg = Nothing
            trs = Nothing
            ars = Nothing

            ' Only the run for CurPj drops the shared subproject summary list; nested runs keep it
            ' for the parent's roll-up, and nothing drops it while CurPj is Nothing.
            If CurPj IsNot Nothing AndAlso pj.ID = CurPj.ID Then
                SubPrjSumTasksList = Nothing
            End If

            ' When CurPj is Nothing, every run counts as outer, nested ones included, so each
            ' nested run also restores these flags and the silence mode at its end.
            If outerRun Then
                DALREBEX_Handlers.ResBeforeChangeEventAllow = True
                DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                SM.SilenceMode = False
            End If
        End Try
    End Sub

End Class
