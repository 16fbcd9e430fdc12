' Lets the user pick a new norm code for a task row in the works grid and rebuilds the task's
' resource assignments in the open Microsoft Project plan from that norm. The chosen code goes
' into the task's custom fields. Assignments whose resource is not in the norm may be deleted.
' Missing norm resources are found or created and assigned, with work, quantity and unit fields
' taken from the norm. Rate-scale prices and dates are then applied, and the row's nested resource
' rows are rebuilt. The assignment change-event flag is turned off for the whole run and put back
' at the end only if it was on when the call started.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Core
Imports Microsoft.Office.Tools.Ribbon
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualStudio.Tools.Applications
Imports System.Threading
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports WinFrame.WinGrid

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

#Region "Изменение кода нормы"
    ''' <summary>
    ''' Изменение кода нормы
    ''' </summary>
    ''' <returns>Выбранный код</returns>
    Private Function CodeName_Changing(row As GridRow, CodeNameNew As String) As String
        ' Stays empty when the user cancels, the norm dialog returns no code, or the task cannot
        ' be edited, so callers can tell that nothing changed.
        Dim Result = String.Empty
        Dim pjTask As Microsoft.Office.Interop.MSProject.Task
        ' The flag's value on entry is saved so that only a caller that had it on gets it switched
        ' back on at the end. A caller that had already switched it off keeps it off.
        Dim LastBeforeChangeEventAllow = DALREBEX_Handlers.AsgBeforeChangeEventAllow

        If LastBeforeChangeEventAllow Then
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        End If

        ' Every exception is swallowed here. Because Result is set before the Project fields are
        ' written, a failure partway through can still return the new code while the assignments
        ' are only partly updated.
        Try
            ' Код задачи
            Dim TaskID = row.Cells(Me.TaskID.Index).Text

            ' The grid's task column holds the task UniqueID. A non-numeric cell makes CLng throw,
            ' and the outer Catch ends the method with an empty result.
            pjTask = Me.pj.Tasks.UniqueID(CLng(TaskID))

            ' Summary and inactive tasks, and IDs not found, are skipped without any message and
            ' return an empty string.
            If pjTask IsNot Nothing AndAlso
                Not pjTask.Summary AndAlso
                pjTask.Active Then
                ' Открываем справочник только для выполнения нужных работ
                ' а также для работ, без прогресса выполнения
                Dim frmNormReference As NormReference

                ' The norm may only be changed while no work is recorded against the task and
                ' custom Flag19 is off. Otherwise the user sees the prohibition message at the
                ' bottom of this block.
                If pjTask.PercentWorkComplete = 0 AndAlso Not pjTask.Flag19 Then

                    frmNormReference = New NormReference(True)

                    ' The text passed in by the caller is placed in the reference's search box, so
                    ' the dialog opens already filtered by it.
                    frmNormReference.Ugc.tbSearch.Text = CodeNameNew

                    If frmNormReference.ShowDialog() = DialogResult.OK Then
                        Dim newCode = frmNormReference.Ugc.GetFocusedCode()
                        If Not String.IsNullOrEmpty(newCode) Then
                            ' The norm's resource list is loaded once here. It drives both the
                            ' deletion pass and the adding pass below.
                            Dim res = PmNormResource.GetList(newCode)
                            Result = newCode

                            ' Custom field Text20 on the task holds the norm code. Assignments get
                            ' the resource's norm code in their own Text20 further down.
                            pjTask.Text20 = newCode

                            ' Добавляем единицу измерения норматива, если в проекте её нет
                            Dim Norm As PmNorm = New PmNorm
                            Norm.GetByCode(newCode)

                            ' The task's unit field Text30 is written only when the measure check
                            ' reports success. Any error from writing it is ignored.
                            If DALREBEX_Main.CheckAndAddMeasure(Norm.Measure, Me.pj) Then
                                Try
                                    pjTask.Text30 = Norm.Measure
                                Catch ex As Exception
                                End Try
                            End If

                            ' The task is renamed to the norm's name only when the name differs,
                            ' so an unchanged name is not written back to Project.
                            If Not Norm.Name.Equals(pjTask.Name) Then pjTask.Name = Norm.Name

                            ' A norm with no resources updates only the task's code, unit and
                            ' name. Existing assignments and the grid's nested rows are left as
                            ' they were.
                            If res.Count > 0 Then
                                Dim AsgCheckCancelled As Boolean = False
                                Dim asgToDelete As New List(Of Microsoft.Office.Interop.MSProject.Assignment)

                                ' Удаление лишних строк ресурса
                                For Each asg As Microsoft.Office.Interop.MSProject.Assignment In pjTask.Assignments
                                    ' Assignments with custom Flag20 set are never deleted here.
                                    ' They are also skipped by the rate and date pass and left out
                                    ' of the rebuilt grid rows.
                                    If Not asg.Flag20 Then
                                        ' Проверка наличия назначеного ресурса в нормативе
                                        Dim ResExists As Boolean = False

                                        For Each NormRes As PmNormResource In res
                                            If NormRes.Name = asg.ResourceName Then ResExists = True : Exit For
                                        Next

                                        'Если такого ресурса в нормативе уже нет то удаляем его
                                        If Not ResExists Then
                                            ' The user is asked only once, at the first assignment
                                            ' not found in the norm. A Yes puts it in the list,
                                            ' and each later non-matching assignment is added only
                                            ' because the list is then non-empty. A No leaves the
                                            ' list empty, so no assignment is deleted.
                                            If AsgCheckCancelled Then
                                                If asgToDelete.Count > 0 Then
                                                    asgToDelete.Add(asg)
                                                End If
                                            Else
                                                If MsgBox(My.Resources.DALREBEXLoc_messages.SMR_grid_DelResWhileNormUsed, MsgBoxStyle.YesNo,
                                                 My.Resources.DALREBEXLoc_messages.SMR_grid_DelResWhileNormUsed_Ttitle) = MsgBoxResult.Yes Then
                                                    asgToDelete.Add(asg)
                                                End If
                                                AsgCheckCancelled = True
                                            End If

                                        End If
                                    End If
                                Next

                                ' Deletion waits until the enumeration over pjTask.Assignments has
                                ' finished, so the collection is not changed while it is being
                                ' walked.
                                For Each asgDel In asgToDelete
                                    asgDel.Delete()
                                Next
                                ' Добавление нормы
                                Dim _effortDriven As Boolean = pjTask.EffortDriven

                                ' Запоминаем тип работы
                                Dim _type As PjTaskFixedType = pjTask.Type
                                ' Effort-driven scheduling is switched off during the rebuild
                                ' unless the task is already fixed-work. The original value is
                                ' restored after all assignments are processed.
                                If pjTask.Type <> PjTaskFixedType.pjFixedWork AndAlso pjTask.EffortDriven Then
                                    pjTask.EffortDriven = False
                                End If

                                ' Start and finish are captured before any assignment changes.
                                ' Every assignment is then pinned to the original finish
                                ' (start-scheduled plan) or original start (finish-scheduled
                                ' plan), so the task's span does not drift.
                                Dim tStart = pjTask.Start
                                Dim tFinish = pjTask.Finish

                                ' Добавляем строки ресурсов + назначаем работу и обновляем расценки
                                For Each NormRes As PmNormResource In res
                                    ' Ищем назначение для нормы среди ресурсов проекта
                                    Dim ExistAssignment As Microsoft.Office.Interop.MSProject.Assignment = Nothing

                                    For Each asg As Microsoft.Office.Interop.MSProject.Assignment In pjTask.Assignments
                                        ' Реже меняется Name
                                        If asg.ResourceName = NormRes.Name Then ExistAssignment = asg : Exit For
                                    Next

                                    ' A norm resource already assigned to the task keeps its
                                    ' assignment. Only its code, work, date, quantity and ratio
                                    ' fields are refreshed.
                                    If ExistAssignment IsNot Nothing Then
                                        ExistAssignment.Text20 = NormRes.Code

                                        ' The task is fixed-work while the assignment's work and
                                        ' date are written, and is set back to the saved type
                                        ' before the quantity fields are computed.
                                        pjTask.Type = PjTaskFixedType.pjFixedWork

                                        ' Меняем объем работ ресурса
                                        ExistAssignment.Work = Math.Round(pjTask.Number20 * NormRes.Norm * WorkScaler, 5)

                                        ' In a plan scheduled from the start, the finish is
                                        ' pinned. In a plan scheduled from the finish, the start
                                        ' is pinned instead.
                                        If Me.pj.ScheduleFromStart Then
                                            ExistAssignment.Finish = tFinish
                                        Else
                                            ExistAssignment.Start = tStart
                                        End If

                                        ' Назначаем объем работ выполняемый за день exel = work/Duration
                                        ' Если это единичный расчет Work и Number20 равны
                                        ' Если это фиксированные затраты, то Work = 0 а в Number20 содержится объём назначения

                                        pjTask.Type = _type

                                        ' Работаем с Work
                                        If ExistAssignment.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                            ' For material resources the assignment quantity is
                                            ' the work value itself. For other resources it is the
                                            ' work divided back by WorkScaler. Example: task
                                            ' quantity 12 and norm 0.5 give work 6 × WorkScaler,
                                            ' so the quantity is 6 either way.
                                            ExistAssignment.Number20 = Math.Round(ExistAssignment.Work, 4)
                                        Else
                                            ExistAssignment.Number20 = Math.Round(ExistAssignment.Work / Me.WorkScaler, 4)
                                        End If

                                        ' Назначаем долю трудоемкости работы
                                        Dim _workRatio As Double
                                        ' The ratio stays 0 when the task quantity is 0, which
                                        ' avoids a division by zero. With quantity 6 on a task of
                                        ' 12, Text23 becomes "0.5 <assignment unit>/<task unit>".
                                        If pjTask.Number20 <> 0 Then _workRatio = Math.Round(ExistAssignment.Number20 / pjTask.Number20, 4)
                                        ExistAssignment.Text23 = String.Format("{0} {1}/{2}",
                                                                              _workRatio.ToString, ExistAssignment.Text30, pjTask.Text30)

                                    Else
                                        ' Ищем ресурс среди ресурсов проекта
                                        Dim ExistResource As Microsoft.Office.Interop.MSProject.Resource = Nothing
                                        ' Null entries in the project's resource list are skipped,
                                        ' as are budget and cost resources and resources that
                                        ' ResourceBelongsToProject rejects. Only then is the name
                                        ' compared with the norm resource.
                                        For Each res1 As Microsoft.Office.Interop.MSProject.Resource In Me.pj.Resources
                                            If res1 IsNot Nothing Then
                                                If Not res1.Budget AndAlso
                                                    Not (res1.Type = PjResourceTypes.pjResourceTypeCost) AndAlso
                                                   DALREBEX_PjServer.ResourceBelongsToProject(Me.pj, res1) Then
                                                    If res1.Name = NormRes.Name Then ExistResource = res1 : Exit For
                                                End If
                                            End If
                                        Next
                                        ' Добавляем ресурса в проект
                                        Dim newRes As Microsoft.Office.Interop.MSProject.Resource = Nothing
                                        ' A new project resource is created only when no match is
                                        ' found and the norm resource's measure passes the check.
                                        ' Otherwise newRes stays Nothing and no assignment is made
                                        ' for that norm resource.
                                        If ExistResource Is Nothing Then
                                            ' Добавляем ресурс
                                            If DALREBEX_Main.CheckAndAddMeasure(NormRes.Measure, Me.pj) Then
                                                Try
                                                    ' The resource change-event flag is off while the
                                                    ' resource is created and typed. It is set back to
                                                    ' True both on success and in the Catch. A failed
                                                    ' creation leaves newRes as Nothing.
                                                    DALREBEX_Handlers.ResBeforeChangeEventAllow = False
                                                    newRes = Me.pj.Resources.Add(NormRes.Name)

                                                    ' Any norm resource kind other than Labor becomes a
                                                    ' material resource, with its material label set to
                                                    ' the norm's unit. Labor becomes a work resource.
                                                    If NormRes.Type <> PmResKind.Labor Then
                                                        newRes.Type = PjResourceTypes.pjResourceTypeMaterial
                                                        newRes.MaterialLabel = NormRes.Measure
                                                    Else
                                                        newRes.Type = PjResourceTypes.pjResourceTypeWork
                                                    End If

                                                    ' The norm-code prefix is stripped from the resource
                                                    ' code. For example, norm code "A1" and resource
                                                    ' code "A1_05" give the resource code "05".
                                                    newRes.Code = Replace(NormRes.Code, String.Concat(Norm.Code, "_"), "")

                                                    DALREBEX_Handlers.ResBeforeChangeEventAllow = True
                                                Catch ex As Exception
                                                    DALREBEX_Handlers.ResBeforeChangeEventAllow = True
                                                    newRes = Nothing
                                                End Try
                                            End If
                                        Else
                                            newRes = ExistResource
                                        End If

                                        If newRes IsNot Nothing Then
                                            ' The task ID argument is left out because the
                                            ' assignment is added through the task's own
                                            ' Assignments collection. Only the resource ID is
                                            ' given.
                                            Dim newAsg As Microsoft.Office.Interop.MSProject.Assignment = pjTask.Assignments.Add(,
                                                                                                                                 newRes.ID)
                                            newAsg.Text20 = NormRes.Code

                                            pjTask.Type = PjTaskFixedType.pjFixedWork

                                            ' Меняем объем работ ресурса
                                            newAsg.Work = Math.Round(pjTask.Number20 * NormRes.Norm * WorkScaler, 5)

                                            If Me.pj.ScheduleFromStart Then
                                                newAsg.Finish = tFinish
                                            Else
                                                newAsg.Start = tStart
                                            End If

                                            ' Назначаем объем работ выполняемый за день exel = work/Duration
                                            ' Если это единичный расчет Work и Number20 равны
                                            ' Если это фиксированные затраты, то Work = 0 а в Number20 содержится объём назначения

                                            pjTask.Type = _type

                                            ' Работаем с Work
                                            If newRes.Type = PjResourceTypes.pjResourceTypeMaterial Then
                                                newAsg.Number20 = Math.Round(newAsg.Work, 4)
                                            Else
                                                newAsg.Number20 = Math.Round(newAsg.Work / Me.WorkScaler, 4)
                                            End If

                                            ' The collection item with the same Index as the new
                                            ' assignment is found. Unit fields Text30 and Text28,
                                            ' the code, the quantity and the ratio are copied onto
                                            ' it, Flag16 is set, and newAsg is replaced by that
                                            ' item so the cost steps below work on the
                                            ' collection's object.
                                            For Each asg As Microsoft.Office.Interop.MSProject.Assignment In pjTask.Assignments
                                                If asg.Index = newAsg.Index Then
                                                    If asg.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                                        asg.Text30 = newRes.MaterialLabel
                                                        newAsg.Text30 = newRes.MaterialLabel

                                                        ' Назначаем единицу измерения назначения OBEM, ZATR
                                                        ' и единицу работы назначения
                                                        asg.Text28 = newRes.MaterialLabel
                                                        newAsg.Text28 = newRes.MaterialLabel
                                                    Else
                                                        ' The project-wide work unit is checked and added if
                                                        ' needed, but its result is not tested. Only the
                                                        ' Text30 writes are protected by a Try, so a failure
                                                        ' on Text28 reaches the outer Catch.
                                                        DALREBEX_Main.CheckAndAddMeasure(DALREBEX_Main.WorkUnits, Me.pj)
                                                        Try
                                                            asg.Text30 = DALREBEX_Main.WorkUnits
                                                            newAsg.Text30 = DALREBEX_Main.WorkUnits
                                                        Catch ex As Exception
                                                        End Try

                                                        ' Назначаем единицу работы назначения
                                                        asg.Text28 = DALREBEX_Main.WorkUnits
                                                        newAsg.Text28 = DALREBEX_Main.WorkUnits
                                                    End If

                                                    asg.Text20 = newAsg.Text20

                                                    asg.Number20 = newAsg.Number20

                                                    Dim _workRatio As Double
                                                    If pjTask.Number20 <> 0 Then _workRatio = Math.Round(asg.Number20 / pjTask.Number20, 4)
                                                    asg.Text23 = String.Format("{0} {1}/{2}",
                                                                                  _workRatio.ToString, asg.Text30, pjTask.Text30)

                                                    asg.Flag16 = True

                                                    newAsg = asg
                                                End If
                                            Next

                                            ' Cost2, Cost3, Cost5 and Cost8 are cleared only on
                                            ' newly created assignments. Updated existing
                                            ' assignments keep their values until the rate pass
                                            ' below.
                                            newAsg.Cost2 = 0
                                            newAsg.Cost3 = 0
                                            newAsg.Cost5 = 0
                                            newAsg.Cost8 = 0

                                            ' Меняем значения cost1-cost10 по соотвествующему правилу
                                            DALREBEX_Main.SetdResCostAsgValuesEqualToTask(newAsg)
                                        End If

                                    End If

                                Next

                                ' The task stays fixed-work through the rate and date pass. Its
                                ' saved type and effort-driven setting are restored only after
                                ' that pass.
                                pjTask.Type = PjTaskFixedType.pjFixedWork

                                ' The project record is looked up by the code stored in the open
                                ' plan's properties. Its rate scale selects the price entries.
                                Dim curProject = PmProject.GetByCode(New ProjectProperties(pj).Code)

                                For Each asg As Microsoft.Office.Interop.MSProject.Assignment In pjTask.Assignments
                                    If Not asg.Flag20 Then
                                        ' Применяем шкалу расценок
                                        If curProject.Scale IsNot Nothing Then
                                            ' An error while applying rates to one assignment
                                            ' skips the rest of the rate logic for that assignment
                                            ' only. Its dates are still pinned afterwards.
                                            Try
                                                For Each incNormRes In res
                                                    If incNormRes.Name = asg.ResourceName Then
                                                        ' The scale entries are listed by the norm
                                                        ' resource's kind. An empty list leaves the
                                                        ' assignment's Cost2 and Cost3 unchanged.
                                                        Dim scr = PmScaleRascenka.GetList(incNormRes.ResourceKind, curProject.Scale)
                                                        If scr.Count > 0 Then
                                                            ' Находим наиболее подходящую шкалу расценок
                                                            Dim maxDate As Long = DateDiff(DateInterval.Day, CDate(asg.Start), scr(0).Start)

                                                            ' The first entry is the default. It is kept when no
                                                            ' later entry passes the test below, even if it
                                                            ' starts after the assignment.
                                                            Dim scrMatch As PmScaleRascenka = scr(0)

                                                            If scr.Count > 1 Then
                                                                For i = 1 To scr.Count - 1
                                                                    Dim newDate As Long = DateDiff(DateInterval.Day, CDate(asg.Start), scr(i).Start)
                                                                    ' An entry is taken only if it starts strictly
                                                                    ' before the assignment start. It replaces the
                                                                    ' current pick when it is closer, or when the
                                                                    ' current pick starts after the assignment. Example:
                                                                    ' offsets +10, −30 and −5 days pick −30 and then −5.
                                                                    ' An entry starting on the same day is never taken.
                                                                    If newDate < 0 AndAlso (newDate > maxDate OrElse maxDate > 0) Then
                                                                        maxDate = newDate
                                                                        scrMatch = scr(i)
                                                                    End If
                                                                Next
                                                            End If

                                                            ' Cost2 gets the planned inbound cost and Cost3 the
                                                            ' estimate outbound price of the chosen entry. The
                                                            ' whole scale list, not just the match, is passed on
                                                            ' to build the resource's cost-rate table.
                                                            asg.Cost2 = scrMatch.PlanCost_IN
                                                            asg.Cost3 = scrMatch.SmetaPrice_OUT
                                                            DALREBEX_Main.ULTRA_SetResCostRatesTable_CD(asg.Resource, scr, False)
                                                        End If
                                                    End If
                                                Next
                                            Catch ex As Exception
                                            End Try
                                        End If
                                        ' Устанавливаем даты назначения
                                        If Me.pj.ScheduleFromStart Then
                                            ' Dates are pinned again after the costs, and written
                                            ' only when they differ, since changing the work above
                                            ' can move them.
                                            If Not asg.Finish.Equals(tFinish) Then asg.Finish = tFinish
                                        Else
                                            If Not asg.Start.Equals(tStart) Then asg.Start = tStart
                                        End If
                                    End If

                                Next

                                ' Выполняем возврат типа работы
                                If Not pjTask.Type.Equals(_type) Then pjTask.Type = _type
                                ' Восстанавливаем EffortDriven
                                If pjTask.Type <> PjTaskFixedType.pjFixedWork AndAlso
                                    Not (_effortDriven.Equals(pjTask.EffortDriven)) Then pjTask.EffortDriven = _effortDriven

                                ' Корректировка расценки ресурсов
                                DALREBEX_Grid_SMR_LoadRefresh.ItemCostInRecalculate(pjTask)

                                ' Корректировка расценки материалов
                                DALREBEX_Grid_SMR_LoadRefresh.ItemCostOUTRecalculate(pjTask)

                                ' После добавления норматива развернуть список ресурсов
                                row.NestedRows.Clear()
                                ' The row's nested resource rows are cleared and rebuilt from the
                                ' task's current assignments, so deleted and newly added
                                ' assignments appear at once.
                                Dim nRow As NestedGridRow = DALREBEX_Grid_SMR_LoadRefresh.GreateNewNestedRow()
                                ' Добавляем строки ресурсов
                                For Each asg As Microsoft.Office.Interop.MSProject.Assignment In pjTask.Assignments
                                    ' Cost-type resources and assignments with Flag20 set are left
                                    ' out of the nested rows.
                                    If Not asg.Flag20 AndAlso
                                        Not (asg.ResourceType = PjResourceTypes.pjResourceTypeCost) Then DALREBEX_Grid_SMR_LoadRefresh.AddNestedRow(nRow,
                                                                                                                               asg)
                                Next

                                ' The rebuilt nested block is attached and expanded so the user
                                ' sees the norm's resources right after the change.
                                row.NestedRows.Add(nRow)
                                row.Expanded = True
                            End If

                        End If

                    End If

                Else
                    ' Shown when the task has recorded work or Flag19 set. The method then returns
                    ' an empty string.
                    MsgBox(My.Resources.DALREBEXLoc_messages.SMR_Grid_ResChngProhibited, MsgBoxStyle.Exclamation,
                           My.Resources.DALREBEXLoc_messages.SMR_Grid_ResChngProhibitedTitle)
                End If

            End If

        Catch ex As Exception
        End Try

        ' Switched back on only when it was on at entry. It runs after the Try block, so it
        ' happens on both normal exit and swallowed errors.
        If LastBeforeChangeEventAllow Then
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        End If

        Return Result
    End Function

#End Region


End Class
