' Hooks Microsoft Project application events and applies the add-in's rules to projects whose
' summary task has Flag18 set. It vetoes or adjusts resource, assignment and task edits, keeps a
' single Flag20 assignment per task, prompts for FACT_calc_V2 on save, and closes or refreshes
' grid forms bound to a project. Each Handles-bound private handler forwards to a Friend Shared
' DALREBEX_ method, which other code can also call with a ByRef EventInfo. Before-events mostly
' record or veto, while ProjectCalculate consumes what ProjectTaskNew and ProjectAssignmentNew
' queued in shared fields and then clears it. AsgBeforeChangeEventAllow is a shared re-entrancy
' guard: code here turns it off while it writes fields itself, so its own writes do not run the
' Before-change checks again, and turns it back on afterwards or in Catch blocks.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Partial Public Class DALREBEX_Handlers
    ''' <summary>
    ''' Assigning the WithEvents field is what attaches every Handles _application method below to
    ''' this application's events.
    ''' </summary>
    Public Sub New(ByVal app As Microsoft.Office.Interop.MSProject.Application)
        _application = app
    End Sub

    ''' <summary>
    ''' DALREBEX_ProjectAssignmentNew sets this to the selection's tasks, and
    ''' DALREBEX_ProjectCalculate walks it and resets it to Nothing. A later new assignment
    ''' overwrites the earlier selection before a calculation consumes it.
    ''' </summary>
    Private Shared NewResSetforSMRtask_Tasks As Tasks = Nothing 'Присвоение тасков, на которые назначаются новые ресурсы
    ''' <summary>
    ''' Collects AssID values across ProjectAssignmentNew events. DALREBEX_ProjectCalculate reads
    ''' them to set Flag16 and then sets the list back to Nothing.
    ''' </summary>
    Private Shared NewResAssignmentIDs As List(Of Long) = Nothing 'Присвоение ид новых назначений
    ''' <summary>
    ''' Read in DALREBEX_ProjectCalculate, which passes each ID to RateTableChangesCheckAndUpdate
    ''' and then resets the list to Nothing.
    ''' </summary>
    Private Shared DateChangedTaskIDs As List(Of Long) = Nothing 'Присвоение тасков, на которые применены изменения дат

    ''' <summary>
    ''' When False, DALREBEX_ProjectBeforeResourceChange returns without checking or cancelling
    ''' anything.
    ''' </summary>
    Friend Shared Property ResBeforeChangeEventAllow As Boolean = True
    ''' <summary>
    ''' Этот флаг устанавливается в True при смене значения в ячейке и устанавливается в False если вызван метод "Пересчитать проект".
    ''' Если он = True, он указывает что после перезаписи файлов проекта необходимо вызвать метод пересчета проекта в опубликованном состоянии и установить в False.
    ''' Этот флаг нужен в том случае, когда изменения в плановые параметры сохранены с пересчетом, т.е. project.Calculation = Automatic
    ''' </summary>
    ''' <remarks>Уточнение по СМР, ведущее к подготовке предыдущего решения
    ''' Когда пользователь меняет в таблице СМР один из параметров ("Проектный объем","Готовность","Прогнозный") и сохраняет проект, то при повторном открытии актуальные данные по
    ''' проектному объему не загружаются. Они загружаются только если при сохранении проекта нажать кнопку "Пересчитать проект".</remarks>
    Friend Shared Property PromtForProjectRecalculate As Boolean = True
    ''' <summary>
    ''' Событие перед изменением назначения. Не допускает назначения более 1 исполнителя в таске и верно устанавливает remainingWork.
    ''' Идентичное событие реализовано в методе непосредственного назначения ресурса FNewAssignment_old класса DALREBEX_Grid_SMR
    ''' </summary>
    ''' <returns>Это присвоение true или false используется в мсд (ПмФ_Хандлерс) и в класс самого грида</returns>
    Friend Shared Property AsgBeforeChangeEventAllow As Boolean = True
    ''' <summary>
    ''' DALREBEX_TaskNew sets this together with TaskNewID. DALREBEX_ProjectCalculate uses both to
    ''' copy the parent's Text29 to the new task and resets this to False once its
    ''' pending-assignment block has run.
    ''' </summary>
    Private Shared ProjTaskNew As Boolean = False
    Private Shared TaskNewID As Integer
    ''' <summary>
    ''' The constructor supplies this object, and the Handles clauses below listen to its events.
    ''' </summary>
    Private WithEvents _application As Microsoft.Office.Interop.MSProject.Application

#Region "DALREBEX_Handlers"
    ''' <summary>
    ''' Forwards to the shared worker so other code can run the same checks with its own EventInfo.
    ''' </summary>
    Private Shared Sub ThisAddIn_ProjectBeforeResourceChange(ByVal res As Resource, ByVal Field As PjField, ByVal NewVal As Object, ByVal Info As EventInfo) Handles _application.ProjectBeforeResourceChange
        DALREBEX_ProjectBeforeResourceChange(res, Field, NewVal, Info)
    End Sub
    ''' <summary>
    ''' Vetoes two kinds of resource edit by setting Info.Cancel: a non-empty material label on a
    ''' non-enterprise resource, and a rename to a name another resource already uses. An accepted
    ''' rename is also carried into the Text25 of PRC-list tasks that pointed at the old name, so
    ''' those links survive. Any exception is swallowed, and Info.Cancel keeps whatever value it had
    ''' when the exception occurred.
    ''' </summary>
    Friend Shared Sub DALREBEX_ProjectBeforeResourceChange(ByVal res As Resource, ByVal Field As PjField, ByVal NewVal As Object, ByRef Info As EventInfo)
        ' While the flag is False the edit passes unchecked.
        If ResBeforeChangeEventAllow Then
            Try

                ' The gate is read from DALREBEX_Main.CurPj, not from the resource's own project.
                If DALREBEX_Main.CurPj.ProjectSummaryTask.Flag18 Then

                    If Field = PjField.pjResourceMaterialLabel Then
                        ' Clearing the label, or editing it on an enterprise resource, passes
                        ' through. The message differs by the resource's Flag17, but the edit is
                        ' cancelled either way.
                        If Not res.Enterprise AndAlso Not NewVal = "" Then
                            If res.Flag17 Then
                                MsgBox(My.Resources.DALREBEXLoc_messages.Handle_BefResCh_msg1, MsgBoxStyle.Exclamation)
                            Else
                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_BefResCh_msg2, vbNewLine), MsgBoxStyle.Exclamation)
                            End If
                            Info.Cancel = True
                        End If
                    ElseIf Field = PjField.pjResourceName AndAlso Not String.IsNullOrEmpty(NewVal) Then
                        'Проверка на совпадение названий
                        For Each r As Resource In Globals.Connect.Application.ActiveProject.Resources
                            ' A match needs the same name and a different UniqueID, so re-entering
                            ' a resource's current name is not a duplicate. The first match stops
                            ' the scan.
                            If Not r Is Nothing AndAlso Not String.IsNullOrEmpty(r.Name) AndAlso r.Name = NewVal AndAlso r.UniqueID <> res.UniqueID Then
                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.CreatLocRes_name_eqv, NewVal))
                                Info.Cancel = True
                                Exit For
                            End If
                        Next
                        'Необходимые изменения в пользовательских полях задач с закупками
                        For Each task As Task In Globals.Connect.Application.ActiveProject.Tasks
                            If (Not task Is Nothing AndAlso Not task.Summary AndAlso DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", task.Text29)) AndAlso Not String.IsNullOrEmpty(task.Text25) Then
                                ' The event fires before Project applies the new name, so Text25
                                ' is rewritten first. Info.Cancel is rechecked per task so a
                                ' rejected name is not propagated. For example, renaming "Crane A"
                                ' to "Crane B" turns each non-summary PRC task whose Text25 is
                                ' "Crane A" into "Crane B".
                                If task.Text25 = res.Name AndAlso Not Info.Cancel Then
                                    task.Text25 = NewVal
                                End If
                            End If
                        Next
                    End If

                End If
            Catch
            End Try
        End If
    End Sub
    Private Shared Sub ThisAddIn_ProjectBeforeResourceDelete(ByVal res As Resource, ByVal Info As EventInfo) Handles _application.ProjectBeforeResourceDelete
        DALREBEX_ProjectBeforeResourceDelete(res, Info)
    End Sub
    ''' <summary>
    ''' Refuses deletion when a non-summary PRC-list task names the resource in Text25, matched by
    ''' exact name. The scan stops at the first such task, so one message is shown.
    ''' </summary>
    Friend Shared Sub DALREBEX_ProjectBeforeResourceDelete(ByVal res As Resource, ByRef Info As EventInfo)
        Try
            'Предотвращение удаления ресурса, если он назначен на задачу с закупкой
            If DALREBEX_Main.CurPj.ProjectSummaryTask.Flag18 Then
                For Each task As Task In Globals.Connect.Application.ActiveProject.Tasks
                    If (Not task Is Nothing AndAlso Not task.Summary AndAlso DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", task.Text29)) AndAlso Not String.IsNullOrEmpty(task.Text25) Then
                        If task.Text25 = res.Name Then
                            ' The message body takes the task name and ID, and the title takes the
                            ' resource name.
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefResDel, task.Name, task.ID), MsgBoxStyle.Critical, String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefResDel_title, res.Name))
                            Info.Cancel = True
                            Exit For
                        End If
                    End If
                Next
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Forwards to the shared worker.
    ''' </summary>
    Private Sub ThisAddIn_ProjectBeforeAssignmentChange(ByVal asg As Assignment, ByVal Field As PjField, ByVal NewVal As Object, ByVal Info As EventInfo) Handles _application.ProjectBeforeAssignmentChange
        DALREBEX_ProjectBeforeAssignmentChange(asg, Field, NewVal, Info)
    End Sub
    ''' <summary>
    ''' СОБЫТИЕ ВЫПОЛНЯЕМОЕ ПЕРЕД ИЗМЕНЕНИЕМ НАЗНАЧЕНИЯ. 
    ''' Не допускает назначения более 1 исполнителя в таске и верно устанавливает remainingWork.
    ''' </summary>
    Friend Shared Sub DALREBEX_ProjectBeforeAssignmentChange(ByVal asg As Assignment, ByVal Field As PjField, ByVal NewVal As Object, ByRef Info As EventInfo)
        ' Handles only a switch-on of one of the two field constants below, when the assignment's
        ' Text29 is in the CON list or its task's Text29 is in the PRC list. The change starts
        ' cancelled and is let through only when the resource is material, its Flag17_Res mark
        ' reads yes and its MaterialLabel is empty. On acceptance,
        ' SetOtherFieldsWhileAssigmnentChanged gives this resource's assignments main values and
        ' zeroes the costs of the task's other assignments. A switch-off passes unchecked.
        If AsgBeforeChangeEventAllow Then
            Try
                ' The gate comes from the assignment's own Parent project, cast to Project.
                If Not asg.Parent Is Nothing AndAlso DirectCast(asg.Parent, Project).ProjectSummaryTask.Flag18 Then

                    ' The two constants are compared as given; a change to any other field passes
                    ' untouched.
                    If Field = CType(255852741, PjField) Or Field = CType(255868957, PjField) Then

                        If DALREBEX_Main.CheckInStr("CON,СМР,БМР", asg.Text29) OrElse DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", asg.Task.Text29) Then
                            ' NewVal is coerced to Boolean. A False value skips all checks and the
                            ' edit passes.
                            If NewVal Then

                                ' Defaults to rejection: each branch below that only shows a
                                ' message leaves the edit cancelled.
                                Info.Cancel = True


                                If asg.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                    If asg.Resource.Enterprise Then
                                        Try
                                            ' Resolves the custom field by its display name. If
                                            ' the field cannot be resolved or read, the Catch
                                            ' below shows msg3 and the edit stays cancelled.
                                            Dim fidR17 As String = Globals.Connect.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource)
                                            ' A yes value is accepted in any of the three
                                            ' languages handled here.
                                            If asg.Resource.GetField(CInt(fidR17)) = "Да" OrElse asg.Resource.GetField(CInt(fidR17)) = "Yes" OrElse asg.Resource.GetField(CInt(fidR17)) = "Так" Then
                                                'Здесь во всех языках "ПРОВЕРКА НА ЗАПОЛНЕННОСТЬ МЕТКИ МАТЕРИАЛА" при условии что установлен bool ПЕРЕМЕННОЙ ПРЕДСТАВЛЕНИЯ ЗАКУПКИ
                                                If asg.Resource.MaterialLabel = "" Then
                                                    ' Turns the guard off so the Flag20 writes below do
                                                    ' not re-enter this handler for the task's other
                                                    ' assignments.
                                                    AsgBeforeChangeEventAllow = False
                                                    ' Assignments are compared by ResourceID. Other
                                                    ' resources lose Flag20 and have their costs zeroed,
                                                    ' while assignments of this resource get main values
                                                    ' and Flag20.
                                                    For Each TaskAssg As Assignment In asg.Task.Assignments
                                                        If TaskAssg.ResourceID <> asg.ResourceID Then
                                                            TaskAssg.Flag20 = False
                                                            DALREBEX_Handlers.SetOtherFieldsWhileAssigmnentChanged(False, TaskAssg)

                                                        Else
                                                            DALREBEX_Handlers.SetOtherFieldsWhileAssigmnentChanged(True, TaskAssg)
                                                            ' Writes Flag20 only when it is not already on,
                                                            ' avoiding a redundant write.
                                                            If Not TaskAssg.Flag20 Then
                                                                TaskAssg.Flag20 = True
                                                            End If
                                                        End If
                                                    Next
                                                    ' Lets Project apply the user's own change, then
                                                    ' re-enables the guard.
                                                    Info.Cancel = False
                                                    AsgBeforeChangeEventAllow = True
                                                Else
                                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefAssgChEnt_msg1, asg.ResourceName, vbNewLine), MsgBoxStyle.Exclamation)
                                                End If
                                            Else
                                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefAssgChEnt_msg2, asg.ResourceName, vbNewLine, DALREBEX_Constants.Flag17_Res), MsgBoxStyle.Exclamation)
                                            End If

                                        Catch
                                            ' Restores the guard in case the failure happened
                                            ' inside the loop above.
                                            AsgBeforeChangeEventAllow = True
                                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefAssgChEnt_msg3, vbNewLine), MsgBoxStyle.Exclamation)
                                        End Try
                                    Else
                                        ' Starts from the resource's local Flag17. In an
                                        ' enterprise-type active project, the enterprise field can
                                        ' override it or be synchronised from it.
                                        Dim flag17_check_res As Boolean = asg.Resource.Flag17
                                        If Globals.Connect.Application.ActiveProject.Type <> PjProjectType.pjProjectTypeNonEnterprise Then
                                            Dim fidFlg17 As Integer
                                            ' Tracks whether the field name resolved. When it does
                                            ' not, the local Flag17 alone decides.
                                            Dim accessFieldNotProhibited As Boolean = True
                                            Try
                                                fidFlg17 = Globals.Connect.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource)
                                            Catch
                                                accessFieldNotProhibited = False
                                            End Try
                                            If accessFieldNotProhibited Then
                                                Try
                                                    ' A yes in the field qualifies the resource whatever
                                                    ' Flag17 holds.
                                                    If asg.Resource.GetField(fidFlg17) = "Да" OrElse asg.Resource.GetField(fidFlg17) = "Yes" OrElse asg.Resource.GetField(fidFlg17) = "Так" Then
                                                        flag17_check_res = True
                                                    ElseIf asg.Resource.Flag17 Then
                                                        flag17_check_res = True
                                                        If Not asg.Resource.GetField(fidFlg17) = "Да" AndAlso Not asg.Resource.GetField(fidFlg17) = "Yes" AndAlso Not asg.Resource.GetField(fidFlg17) = "Так" Then
                                                            Select Case Globals.Connect.Application.LocaleID
                                                                Case 1033 'Английский
                                                                    asg.Resource.SetField(fidFlg17, "Yes")
                                                                Case 1058 'Украинский
                                                                    asg.Resource.SetField(fidFlg17, "Так")
                                                                Case 1049 'Русский
                                                                    asg.Resource.SetField(fidFlg17, "Да")
                                                            End Select
                                                        End If
                                                    End If
                                                Catch
                                                End Try
                                            End If
                                        End If
                                        ' Applies the same acceptance and Flag20 handover as the
                                        ' enterprise branch above, based on the combined flag.
                                        If flag17_check_res Then
                                            'Здесь во всех языках "ПРОВЕРКА НА ЗАПОЛНЕННОСТЬ МЕТКИ МАТЕРИАЛА" при условии что ресурс "материальный" и имеет bool analog = True
                                            If asg.Resource.MaterialLabel = "" Then
                                                AsgBeforeChangeEventAllow = False
                                                For Each TaskAssg As Assignment In asg.Task.Assignments
                                                    If TaskAssg.ResourceID <> asg.ResourceID Then
                                                        TaskAssg.Flag20 = False
                                                        DALREBEX_Handlers.SetOtherFieldsWhileAssigmnentChanged(False, TaskAssg)

                                                    Else
                                                        DALREBEX_Handlers.SetOtherFieldsWhileAssigmnentChanged(True, TaskAssg)
                                                        If Not TaskAssg.Flag20 Then
                                                            TaskAssg.Flag20 = True
                                                        End If
                                                    End If
                                                Next
                                                Info.Cancel = False
                                                AsgBeforeChangeEventAllow = True
                                            Else
                                                ' A set MaterialLabel keeps the edit cancelled.
                                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefAssgCh_msg1, asg.ResourceName, vbNewLine), MsgBoxStyle.Exclamation)
                                            End If

                                        Else
                                            ' Without the mark the edit stays cancelled.
                                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefAssgCh_msg2, asg.ResourceName, vbNewLine), MsgBoxStyle.Exclamation)
                                        End If
                                    End If
                                Else
                                    ' Work and cost resources cannot become main, so the change
                                    ' stays cancelled.
                                    MsgBox(My.Resources.DALREBEXLoc_messages.Handle_PrjBefAssgCh_msg3, MsgBoxStyle.Exclamation)
                                End If
                            End If
                        End If
                    End If
                End If
            Catch
                AsgBeforeChangeEventAllow = True 'при любой ошибке типа Cancel = true который может вызывать пропуски, сбрасываем возможность для существования условий проверки
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Forwards to the shared worker.
    ''' </summary>
    Private Shared Sub ThisAddIn_ProjectBeforeTaskChange(ByVal tsk As Task, ByVal Field As PjField, ByVal NewVal As Object, ByVal Info As EventInfo) Handles _application.ProjectBeforeTaskChange
        DALREBEX_ProjectBeforeTaskChange(tsk, Field, NewVal, Info)
    End Sub
    ''' <summary>
    ''' Decides Info.Cancel from VoidTsk, which is written once after the Try, for three task
    ''' fields: Flag20 on CON-list tasks, Number20 on CON or PRC tasks, and DurationText on CON
    ''' tasks. Flag20 edits move the main mark between a summary task and its children. Number20 and
    ''' duration edits go to the SMR or Procure grid's change methods, whose Boolean result becomes
    ''' the cancel decision. Errors and other fields leave the edit allowed.
    ''' </summary>
    Friend Shared Sub DALREBEX_ProjectBeforeTaskChange(ByVal tsk As Task, ByVal Field As PjField, ByVal NewVal As Object, ByRef Info As EventInfo)
        If AsgBeforeChangeEventAllow Then
            Dim VoidTsk As Boolean = False

            Try
                ' A null task leaves VoidTsk False, so the edit is allowed.
                If tsk Is Nothing Then
                    VoidTsk = False
                    Exit Try
                End If

                ' With no current project the null-conditional yields Nothing, which If treats as
                ' False.
                If DALREBEX_Main.CurPj?.ProjectSummaryTask.Flag18 Then

                    Select Case Field
                        Case PjField.pjTaskFlag20 'Основная проектная единица
                            ' Only CON-list tasks are guarded; Flag20 on other tasks passes.
                            If DALREBEX_Main.CheckInStr("CON,СМР,БМР", tsk.Text29) Then
                                ' Starts as rejected; only branches that reset VoidTsk let the
                                ' change through.
                                VoidTsk = True
                                ' Switching on a summary is refused in both cases; only the
                                ' message depends on whether any outline child is itself a
                                ' summary.
                                If tsk.Summary Then
                                    If NewVal Then
                                        Dim CorrectBranchToSetMainSumTask As Boolean = False
                                        For Each it As Task In tsk.OutlineChildren
                                            If it.Summary Then
                                                CorrectBranchToSetMainSumTask = True
                                            End If
                                        Next
                                        If Not CorrectBranchToSetMainSumTask Then
                                            MsgBox(My.Resources.DALREBEXLoc_messages.Handle_PrjBefTaskChsumm_msg1, MsgBoxStyle.Information)
                                        Else
                                            MsgBox(My.Resources.DALREBEXLoc_messages.Handle_PrjBefTaskChsumm_msg2, MsgBoxStyle.Exclamation)
                                        End If
                                    Else
                                        VoidTsk = False 'Это нужно потому, дальше будет переприсвоено VoidTask = False только при переводе флага в режим false на суммарной задаче. В таком случае сбрасываем VoidTask
                                        ' Turns the guard off so clearing the children's Flag20
                                        ' does not re-enter this handler for each child.
                                        AsgBeforeChangeEventAllow = False

                                        For Each it As Task In tsk.OutlineChildren
                                            it.Flag20 = False
                                        Next

                                        ' Resets, together with the mark, the unit, volume, rate
                                        ' and cost values the summary received when it became
                                        ' main.
                                        tsk.Text30 = String.Empty
                                        tsk.Number20 = 0
                                        tsk.Number17 = 0
                                        tsk.Cost2 = 0
                                        tsk.Cost3 = 0

                                        AsgBeforeChangeEventAllow = True
                                    End If
                                Else
                                    If NewVal Then

                                        ' A task with no outline parent cannot pass its mark to a
                                        ' summary and is refused with msg3.
                                        If Not tsk.OutlineParent Is Nothing Then
                                            Dim CorrectBranchToSetMainSumTask As Boolean = False
                                            ' If any sibling is a summary the branch is mixed and
                                            ' the change is refused. The message names the parent.
                                            For Each it As Task In tsk.OutlineParent.OutlineChildren
                                                If it.Summary Then
                                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefTaskCh_msg1, vbNewLine, tsk.OutlineParent.Name), MsgBoxStyle.Exclamation)
                                                    CorrectBranchToSetMainSumTask = True
                                                    Exit For
                                                End If
                                            Next
                                            If Not CorrectBranchToSetMainSumTask Then
                                                ' A parent with a single child is refused. With two
                                                ' or more children, the edited task keeps the mark,
                                                ' its siblings lose it, and the parent becomes the
                                                ' main summary with copied values.
                                                If tsk.OutlineParent.OutlineChildren.Count > 1 Then
                                                    VoidTsk = False
                                                    ' VoidTsk False lets the edit through. The guard is
                                                    ' off so the sibling and parent writes below are not
                                                    ' re-checked.
                                                    AsgBeforeChangeEventAllow = False

                                                    'Сброс флагов у остальных задач
                                                    For Each it As Task In tsk.OutlineParent.OutlineChildren
                                                        ' Tasks are compared by ID, so the edited task is
                                                        ' skipped and keeps its pending new value.
                                                        If it.ID <> tsk.ID Then
                                                            it.Flag20 = False
                                                        End If
                                                    Next

                                                    'Подготовка суммарной задачи
                                                    tsk.OutlineParent.Flag20 = True
                                                    ' Copies Text30 and Number20 from the child first,
                                                    ' because the parent's Number17 and unit costs below
                                                    ' are derived from them.
                                                    tsk.OutlineParent.Text30 = tsk.Text30
                                                    tsk.OutlineParent.Number20 = tsk.Number20
                                                    ' Hours per day times 60 times the volume, over the
                                                    ' parent's Duration, rounded to 4 places. For
                                                    ' example, HoursPerDay 8, Number20 10 and Duration
                                                    ' 4800 give 8*60*10/4800 = 1.
                                                    tsk.OutlineParent.Number17 = Math.Round(tsk.Parent.HoursPerDay * 60 * tsk.Number20 / tsk.OutlineParent.Duration, 4)
                                                    ' Unit costs are the parent's totals divided by the
                                                    ' copied volume, so Cost5 1800 over Number20 12
                                                    ' gives Cost2 150. A zero volume gives 0 instead of
                                                    ' dividing.
                                                    tsk.OutlineParent.Cost2 = If(tsk.OutlineParent.Number20 <> 0, tsk.OutlineParent.Cost5 / tsk.OutlineParent.Number20, 0)
                                                    tsk.OutlineParent.Cost3 = If(tsk.OutlineParent.Number20 <> 0, tsk.OutlineParent.Cost8 / tsk.OutlineParent.Number20, 0)

                                                    AsgBeforeChangeEventAllow = True
                                                Else
                                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefTaskCh_msg2, vbNewLine), MsgBoxStyle.Exclamation)
                                                End If
                                            End If
                                        Else
                                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefTaskCh_msg3, vbNewLine), MsgBoxStyle.Exclamation)
                                        End If
                                    Else
                                        ' Unchecking a task that currently holds the mark is
                                        ' refused with a critical message; unchecking an already
                                        ' clear one passes.
                                        If tsk.Flag20 Then 'Присутствие галочки на только что созданной задаче можно считать условным
                                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefTaskCh_notNew, tsk.OutlineParent.Name, vbNewLine), MsgBoxStyle.Critical)
                                        Else
                                            VoidTsk = False
                                        End If
                                    End If
                                End If
                            End If
                        ' Number20 edits are parsed from NewVal. An unparsable or zero value
                        ' leaves VoidTsk False, so the raw edit is accepted without recalculation.
                        Case PjField.pjTaskNumber20
                            'Свободный ввод объема СМР и производим автоматический перерасчет
                            'Пробуем вызвать изменения по объему :
                            If DALREBEX_Main.CheckInStr("CON,СМР,БМР", tsk.Text29) Then
                                Dim v As Double
                                ' Double.TryParse uses the current culture, so the decimal
                                ' separator follows the system settings.
                                If Double.TryParse(NewVal, v) AndAlso v <> 0 Then
                                    Dim s As New DALREBEX_Grid_SMR(tsk)
                                    ' The SMR grid's change method does the recalculation, and its
                                    ' result becomes the cancel decision.
                                    VoidTsk = s.FValue_changing(Nothing, v, tsk)
                                Else
                                    Exit Try
                                End If
                            ElseIf DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", tsk.Text29) Then
                                Dim v As Double
                                If Double.TryParse(NewVal, v) AndAlso v <> 0 Then
                                    Dim p As New DALREBEX_Grid_Procure(tsk)
                                    ' Procurement edits go to the Procure grid's method in the
                                    ' same way.
                                    VoidTsk = p.FVProcChanged(tsk, v)
                                Else
                                    Exit Try
                                End If
                            End If
                        Case PjField.pjTaskDurationText
                            'Свободный ввод длительности и производим автоматический перерасчет
                            'Пробуем вызвать изменения по сроку реализации
                            If DALREBEX_Main.CheckInStr("CON,СМР,БМР", tsk.Text29) Then
                                Dim v As Double
                                ' Only a plain number parses, so text with a unit suffix is not
                                ' intercepted. A summary is handled only when it carries Flag20.
                                If Double.TryParse(NewVal, v) AndAlso v <> 0 AndAlso (Not tsk.Summary OrElse tsk.Flag20) Then
                                    Dim s As New DALREBEX_Grid_SMR(tsk)
                                    VoidTsk = s.Duration_changing(Nothing, v, tsk)
                                End If
                            End If
                    End Select
                End If

            Catch
                ' Any failure allows the edit and restores the guard.
                VoidTsk = False
                AsgBeforeChangeEventAllow = True
            End Try
            ' Reached on every path while the guard was on, including the null-task exit.
            Info.Cancel = VoidTsk

        End If
    End Sub
    ''' <summary>
    ''' Forwards to the shared worker.
    ''' </summary>
    Private Shared Sub ThisAddIn_ProjectBeforeSave(ByVal pj As Project, ByVal SaveAsUi As Boolean, ByVal Info As EventInfo) Handles _application.ProjectBeforeSave
        DALREBEX_ProjectBeforeSave(pj, SaveAsUi, Info)
    End Sub
    ''' <summary>
    ''' Variable is used for keeping new guid of MasterProject's subproject(updated saved) for reference updatin in smetas task rollup DS
    ''' </summary>
    Public Shared LastSavedAsPjSumTaskGUID As String
    ''' <summary>
    ''' An unmarked project gets Flag18 when any task is in the CON list. A marked one is offered
    ''' FACT_calc_V2 when prompting is enabled and the save is not programmatic. A master asks once
    ''' and stores the answer against each subproject path, so later subproject saves with a
    ''' matching FullName reuse it without asking. A Save As only records the summary GUID for
    ''' DALREBEX_ProjectAfterSave. Failures are swallowed, and Info.Cancel is not touched.
    ''' </summary>
    Friend Shared Sub DALREBEX_ProjectBeforeSave(ByVal pj As Project, ByVal SaveAsUi As Boolean, ByRef Info As EventInfo)
        Try
            If Not pj Is Nothing Then
                ' Marking happens on a save of an unmarked project; recalculation prompts begin
                ' only on saves after that, because they sit in the ElseIf.
                If Not pj.ProjectSummaryTask.Flag18 Then
                    For Each t As Task In pj.Tasks
                        If DALREBEX_Main.CheckInStr("CON,СМР,БМР", t.Text29) Then
                            pj.ProjectSummaryTask.Flag18 = True
                            Exit For
                        End If
                    Next
                ElseIf PromtForProjectRecalculate AndAlso Not SyneVik.programmaticallySaving Then


                    ' A Save As does no recalculation. It only records the old summary GUID so
                    ' DALREBEX_ProjectAfterSave can repoint references to the new one.
                    If Not SaveAsUi Then
                        ' Having subprojects is what marks a master here.
                        If pj.Subprojects.Count > 0 Then 'If publishing master project, Promt for subprojects recalculation; for future subprojects processing

                            Dim PjFiles_ShecduledForRecalc As Boolean = MsgBox(String.Format(My.Resources.messages.RecalcMasterProject_msg1, vbNewLine), MsgBoxStyle.YesNo, String.Format(My.Resources.messages.RecalcMasterProject_msg2, pj.Name)) = MsgBoxResult.Yes
                            'Save subproject paths and recalc user's result; for future subprojects processing
                            subprojectRecalcOnSave = New List(Of KeyValuePair(Of String, Boolean))
                            For Each subproject As Subproject In pj.Subprojects
                                subprojectRecalcOnSave.Add(New KeyValuePair(Of String, Boolean)(subproject.Path, PjFiles_ShecduledForRecalc))
                            Next
                            ' A Yes answer recalculates the master itself; the stored answer is
                            ' applied to each subproject as it is saved.
                            If PjFiles_ShecduledForRecalc Then 'recalc master project data
                                DALREBEX_Main.FACT_calc_V2(pj)
                            End If
                        Else 'If publishing subproject, Check for project's subproject recalc on save status in list
                            Dim subprojectProcessed As Boolean = False
                            If Not subprojectRecalcOnSave Is Nothing AndAlso subprojectRecalcOnSave.Count > 0 Then
                                ' Matching is exact string equality between the stored
                                ' Subproject.Path and this project's FullName. The entry is not
                                ' removed, so repeated saves of the same subproject reuse the
                                ' answer until the master closes.
                                Dim subprojFound = From kv As KeyValuePair(Of String, Boolean) In subprojectRecalcOnSave
                                                   Where kv.Key = pj.FullName
                                If subprojFound.Count > 0 Then
                                    If subprojFound(0).Value Then 'recalc subproject data
                                        DALREBEX_Main.FACT_calc_V2(pj)
                                    End If
                                    subprojectProcessed = True
                                End If
                            End If
                            ' With no stored answer, as for a standalone project, the user is
                            ' asked directly.
                            If Not subprojectProcessed Then 'if the for-sure method is not called do it old school way ;-)
                                If MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjBefSave, vbNewLine), MsgBoxStyle.YesNo, pj.Name) = MsgBoxResult.Yes Then
                                    DALREBEX_Main.FACT_calc_V2(pj)
                                End If
                            End If
                        End If
                    Else

                        ' Stored upper-cased, the same form DALREBEX_ProjectAfterSave uses for the
                        ' new GUID.
                        LastSavedAsPjSumTaskGUID = pj.ProjectSummaryTask.Guid.ToUpper()

                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Called after a save. When a Save As left a GUID, references move from that old GUID to the
    ''' current project's summary GUID. The field is then cleared, so a later ordinary save does
    ''' nothing here.
    ''' </summary>
    Friend Shared Sub DALREBEX_ProjectAfterSave()
        If Not String.IsNullOrEmpty(LastSavedAsPjSumTaskGUID) AndAlso DALREBEX_Main.CurPj IsNot Nothing Then

            ' The old GUID is passed first and the new one second.
            DALREBEX_Main.UpdateSmetaRollUpDSreference(LastSavedAsPjSumTaskGUID, DALREBEX_Main.CurPj.ProjectSummaryTask.Guid.ToUpper())

            LastSavedAsPjSumTaskGUID = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Presaved subprojects recalcultion promt handle: the bool value is rewritten(promt is triggered) for master project and then read for subprojects published "for calculation"
    ''' </summary>
    Private Shared subprojectRecalcOnSave As List(Of KeyValuePair(Of String, Boolean))
    ''' <summary>
    ''' Closing a master drops the stored subproject answers, so a later subproject save asks again.
    ''' Closing a marked project also closes its grid forms.
    ''' </summary>
    Friend Shared Sub DALREBEX_CloseProject(ByVal pj As Project, ByVal Infor As EventInfo)
        If Not pj Is Nothing Then
            If pj.Subprojects.Count > 0 Then
                If Not subprojectRecalcOnSave Is Nothing Then 'Если файл проекта пересохраняется на диск (лочится) пока открыт макропроект,
                    'очищаем список проектов, переопубликованных со сбором фактических значений, так как в макропроекте свойства проекта уже устарели
                    subprojectRecalcOnSave = Nothing
                End If
            End If
            If pj.ProjectSummaryTask.Flag18 Then
                OpenedFormsClosing(pj)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs DALREBEX_OpenOrNewProject on ProjectBeforeOpen.
    ''' </summary>
    Private Shared Sub ThisAddIn_OpenOrNewProject(ByVal pj As Project) Handles _application.ProjectBeforeOpen
        DALREBEX_OpenOrNewProject(pj)
    End Sub
    ''' <summary>
    ''' For a marked project with correct work units, this forces automatic calculation and
    ''' auto-scheduled, non-estimated new tasks, recalculates, and runs LT_localValuesCheck.
    ''' Otherwise it warns and closes the file without saving. Errors are shown to the user, not
    ''' swallowed.
    ''' </summary>
    Private Shared Sub ProjectOpened(ByVal pj As Project)
        Try
            If pj.ProjectSummaryTask.Flag18 Then
                ' IsWorkUnitsCorrect decides whether the project may stay open at all.
                If DALREBEX_Main.IsWorkUnitsCorrect(pj) Then
                    'Установка контроля пересчета
                    pj.Application.Calculation = PjCalculation.pjAutomatic
                    pj.NewTasksCreatedAsManual = False
                    pj.NewTasksEstimated = False
                    pj.Application.CalculateProject()
                    DALREBEX_PjServer.LT_localValuesCheck(pj)
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.Handle_PrjOpened, MsgBoxStyle.Critical, "Turbo Planner")
                    pj.Application.FileCloseEx(PjSaveType.pjDoNotSave)
                End If
            End If
        Catch ex As Exception
            MsgBox(String.Format(My.Resources.DALREBEXLoc_strings.Err & " :{0}{1}", vbNewLine, ex.Message))
        End Try
    End Sub
    Private Shared Sub ThisAddIn_TaskNew(ByVal pj As Project, ByVal ID As Integer) Handles _application.ProjectTaskNew
        DALREBEX_TaskNew(pj, ID)
    End Sub
    ''' <summary>
    ''' Only records the new task; DALREBEX_ProjectCalculate does the Text29 inheritance later. A
    ''' second new task before a calculation overwrites TaskNewID.
    ''' </summary>
    Friend Shared Sub DALREBEX_TaskNew(ByVal pj As Project, ByVal ID As Integer)
        Try
            If Not pj Is Nothing Then
                If pj.ProjectSummaryTask.Flag18 Then
                    ProjTaskNew = True
                    TaskNewID = ID
                End If
            End If
        Catch
        End Try
    End Sub

    Private Shared Sub ThisAddIn_ProjectAssignmentNew(ByVal pj As Project, ByVal AssID As Long) Handles _application.ProjectAssignmentNew
        DALREBEX_ProjectAssignmentNew(pj, AssID)
    End Sub
    ''' <summary>
    ''' Обработка события на добавление назначения(вставка ресурса в строку в элементе Gant Chart)
    ''' </summary>
    Friend Shared Sub DALREBEX_ProjectAssignmentNew(ByVal pj As Project, ByVal AssID As Long)
        ' Queues assignments inserted on CON, PRC or PAY tasks for DALREBEX_ProjectCalculate. The
        ' category comes from the first selected task, not from the assignment, and the whole
        ' selection is stored. Nothing is queued while the guard is off or calculation is manual.
        If AsgBeforeChangeEventAllow Then
            Try
                If pj.ProjectSummaryTask.Flag18 AndAlso pj.Application.Calculation = PjCalculation.pjAutomatic AndAlso Not pj.Application.ActiveSelection.Tasks Is Nothing Then
                    If DALREBEX_Main.CheckInStr("CON,СМР,БМР", pj.Application.ActiveSelection.Tasks.Item(1).Text29) OrElse DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", pj.Application.ActiveSelection.Tasks.Item(1).Text29) OrElse DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", pj.Application.ActiveSelection.Tasks.Item(1).Text29) Then
                        NewResSetforSMRtask_Tasks = pj.Application.ActiveSelection.Tasks
                        ' The list is created lazily and grows across events until
                        ' DALREBEX_ProjectCalculate resets it.
                        If NewResAssignmentIDs Is Nothing Then
                            NewResAssignmentIDs = New List(Of Long)
                        End If
                        NewResAssignmentIDs.Add(AssID)
                    End If
                End If
            Catch
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Forwards to the shared worker.
    ''' </summary>
    Private Shared Sub ThisAddIn_ProjectCalculate(ByVal pj As Project) Handles _application.ProjectCalculate
        DALREBEX_ProjectCalculate(pj)
    End Sub
    ''' <summary>
    ''' ОБРАБОТЧИК СОБЫТИЯ КАЛЬКУЛЯЦИИ ПРОЕКТА
    ''' 1. Снимаются и отслеживаются галки "основной" проектной единицы согласно методике, т.е. только одно назначение со взведенной галкой на задаче,
    ''' если "Material label" не присвоен.
    ''' 2. На удаленных строках задач ("обратите внимание, только после пересчета программы!") сбрасывается рабочая единица измерения обычных трудовых ресурсов.
    ''' </summary>
    ''' <remarks>
    ''' В результате изменения сроков в таблице СМР. Имели критический баг из-за обновления объемов таймфазных данных. 
    ''' Летота весь функционал СМР.</remarks>
    Friend Shared Sub DALREBEX_ProjectCalculate(ByVal pj As Project)
        ' Runs three queued jobs in order: pending assignments from DALREBEX_ProjectAssignmentNew,
        ' the pending new task from DALREBEX_TaskNew, then DateChangedTaskIDs. The Flag16 marking
        ' relies on this order, because ProjTaskNew is read in the first job and cleared only
        ' after it.
        Try
            If pj?.ProjectSummaryTask.Flag18 Then
                'update весь проект после вставки ресурса например или merge проектов
                If Not NewResSetforSMRtask_Tasks Is Nothing Then
                    For Each tq As Task In NewResSetforSMRtask_Tasks
                        ' The category test repeats per task, because the stored selection may
                        ' hold tasks of other categories.
                        If DALREBEX_Main.CheckInStr("CON,СМР,БМР", tq.Text29) OrElse DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", tq.Text29) OrElse DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", tq.Text29) Then 'здесь временный вариант - работает по всем СМР 154СМР, СМР и БМР
                            AsgBeforeChangeEventAllow = False 'вместо запрета ивента можно фиксировать но принимать решение, что именно фиксировать в зависимости от состава ресов на таске

                            'Проверка на наличие основной проектной единицы в таске
                            'И если основная проектная единица найдена то в результате сделать это назначение valid = false
                            Dim asg As Assignment
                            ' True when the task already has a Flag20 assignment, so this pass
                            ' does not hand the mark to another one.
                            Dim VoidAsgPrin As Boolean = False
                            For Each asg In tq.Assignments
                                If asg.Flag20 Then
                                    VoidAsgPrin = True
                                    Exit For
                                End If
                            Next
                            Dim fidR17 As String
                            ' Per assignment, True means the resource qualifies as main: material,
                            ' a yes in Flag17_Res or local Flag17, and an empty MaterialLabel.
                            Dim adasgFlgMaterField As Boolean
                            For Each asg In tq.Assignments
                                adasgFlgMaterField = False 'здесь productID это Flag17 Ресурса "Поставляется Проектом"            
                                ' Work and cost resources keep adasgFlgMaterField False, so they
                                ' cannot qualify.
                                If asg.Resource.Type = PjResourceTypes.pjResourceTypeMaterial Then 'Проверка попадания в приложение настроек ресурса
                                    If asg.Resource.Enterprise Then 'Проверка на enterprise resource
                                        Try
                                            fidR17 = Globals.Connect.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource)
                                            ' For an enterprise material resource only the
                                            ' enterprise field counts. A yes with a label set is
                                            ' reported and does not qualify.
                                            If asg.Resource.GetField(fidR17) = "Да" OrElse asg.Resource.GetField(fidR17) = "Так" OrElse asg.Resource.GetField(fidR17) = "Yes" Then 'Проверка на признак наклейки "Поставляется Проектом" и наклейка "Назначается Исполнителем" (для них впервые реализован функционал)
                                                If asg.Resource.MaterialLabel = "" Then
                                                    adasgFlgMaterField = True
                                                Else
                                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjCalc_msg1, New Object() {asg.ResourceName, tq.ID, tq.Name, vbNewLine}), MsgBoxStyle.Information)
                                                End If
                                            End If
                                        Catch
                                        End Try

                                    Else
                                        ' For a local material resource in an enterprise-type
                                        ' project, the enterprise field or local Flag17 qualifies.
                                        ' A local Flag17 without a yes in the field is copied into
                                        ' the field in the UI language.
                                        If pj.Type <> PjProjectType.pjProjectTypeNonEnterprise Then
                                            Try
                                                fidR17 = Globals.Connect.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource)
                                                If asg.Resource.GetField(fidR17) = "Да" OrElse asg.Resource.GetField(fidR17) = "Так" OrElse asg.Resource.GetField(fidR17) = "Yes" Then
                                                    adasgFlgMaterField = True
                                                ElseIf asg.Resource.Flag17 Then
                                                    adasgFlgMaterField = True
                                                    If Not asg.Resource.GetField(fidR17) = "Да" AndAlso Not asg.Resource.GetField(fidR17) = "Так" AndAlso Not asg.Resource.GetField(fidR17) = "Yes" Then
                                                        'присвоение стандартного значения  
                                                        Select Case pj.Application.LocaleID 'Здесь переменная присвоение значения локализации MS Project, потому что Yes/No занесены в таблицу ресурсов на английском языке
                                                            Case 1033 'Английский
                                                                asg.Resource.SetField(fidR17, "Yes")
                                                            Case 1058 'Украинский
                                                                asg.Resource.SetField(fidR17, "Так")
                                                            Case 1049 'Русский
                                                                asg.Resource.SetField(fidR17, "Да")
                                                        End Select
                                                    End If
                                                End If
                                            Catch
                                            End Try
                                        Else
                                            ' In a non-enterprise project only local Flag17
                                            ' decides.
                                            If asg.Resource.Flag17 Then
                                                adasgFlgMaterField = True
                                            End If
                                        End If
                                        ' A set label disqualifies local resources too, with an
                                        ' information message.
                                        If adasgFlgMaterField Then
                                            If asg.Resource.MaterialLabel <> "" Then
                                                adasgFlgMaterField = False
                                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Handle_PrjCalc_msg2, New Object() {asg.ResourceName, tq.ID, tq.Name, vbNewLine}), MsgBoxStyle.Information)
                                            End If
                                        End If
                                    End If
                                End If

                                ' A non-qualifying assignment has its Flag20 cleared and its unit
                                ' text and volume refreshed from the resource.
                                If Not adasgFlgMaterField Then
                                    If asg.Flag20 Then 'Абсолютное сбрасывание Флага20 для Ресурса НЕ материала, если таковой есть в результате импорта, т.е. проверяется ПОСЛЕ импорта файлов
                                        asg.Flag20 = False
                                    End If
                                    Try
                                        If asg.Resource.Type = PjResourceTypes.pjResourceTypeMaterial Then
                                            ' Material units are rewritten only when the label
                                            ' changed, so an unchanged row keeps its Number20.
                                            ' Work resources always get WorkUnits and a fresh
                                            ' volume.
                                            If asg.Text30 <> asg.Resource.MaterialLabel Then
                                                asg.Text30 = asg.Resource.MaterialLabel
                                                asg.Text28 = asg.Resource.MaterialLabel
                                                ' Material volume is the assignment's Work over
                                                ' WorkScaler, rounded to 4 places.
                                                asg.Number20 = Math.Round(asg.Work / DALREBEX_Constants.WorkScaler, 4)
                                            End If
                                        ElseIf asg.Resource.Type = PjResourceTypes.pjResourceTypeWork Then
                                            asg.Text30 = DALREBEX_Main.WorkUnits
                                            asg.Text28 = DALREBEX_Main.WorkUnits
                                            asg.Number20 = Math.Round(asg.Work / DALREBEX_Constants.WorkScaler, 4)
                                        End If
                                        ' Flag16 marks assignments whose Index is in
                                        ' NewResAssignmentIDs, but not while a new task from
                                        ' DALREBEX_TaskNew is still pending.
                                        If Not ProjTaskNew AndAlso NewResAssignmentIDs.Contains(asg.Index) Then 'в момент создания таска нет задачи а есть виртуальная задача
                                            asg.Flag16 = True
                                        End If
                                    Catch
                                    End Try
                                ElseIf Not VoidAsgPrin Then
                                    AsgBeforeChangeEventAllow = False 'эта строка нужна в связи с тем что при вставке ресурса не по своей методике его ND
                                    asg.Flag20 = True 'сброс команд запрета
                                    ' The first qualifying assignment on a task without a main
                                    ' becomes main: it takes the task's Text30, the task's Text28
                                    ' is aligned to it, and its volumes and costs are set as main.
                                    ' VoidAsgPrin then prevents a second one.
                                    asg.Task.Text28 = asg.Task.Text30
                                    asg.Text30 = asg.Task.Text30
                                    SetOtherFieldsWhileAssigmnentChanged(True, asg)
                                    VoidAsgPrin = True
                                    AsgBeforeChangeEventAllow = True
                                ElseIf Not asg.Flag20 Then
                                    ' A qualifying assignment that is not main has its costs
                                    ' zeroed.
                                    SetOtherFieldsWhileAssigmnentChanged(False, asg)
                                End If

                            Next
                        End If
                    Next
                    ' Both queues are cleared and the guard restored, including for tasks skipped
                    ' by the category test.
                    NewResAssignmentIDs = Nothing
                    NewResSetforSMRtask_Tasks = Nothing
                    AsgBeforeChangeEventAllow = True
                End If

                Try
                    ' A new task with empty Text29 inherits its outline parent's non-empty Text29.
                    ' Any error, such as an ID that no longer resolves, is ignored.
                    If ProjTaskNew AndAlso pj.Tasks.Item(TaskNewID).Text29 = "" AndAlso Not pj.Tasks.Item(TaskNewID).OutlineParent Is Nothing Then
                        Dim NewTaskParentProjUnit As String = pj.Tasks.Item(TaskNewID).OutlineParent.Text29
                        If NewTaskParentProjUnit <> "" Then
                            pj.Tasks.Item(TaskNewID).Text29 = NewTaskParentProjUnit
                        End If
                    End If
                Catch
                End Try
                ProjTaskNew = False

                If Not DateChangedTaskIDs Is Nothing Then
                    ' Restores the guard only if it was on, so a caller that had already turned it
                    ' off keeps it off.
                    Dim wasInitiated As Boolean = AsgBeforeChangeEventAllow
                    If wasInitiated Then AsgBeforeChangeEventAllow = False
                    For Each t As Long In DateChangedTaskIDs
                        ' Each stored value is used as a task ID through Tasks.Item.
                        DALREBEX_Main.RateTableChangesCheckAndUpdate(pj.Tasks.Item(t))
                    Next
                    DateChangedTaskIDs = Nothing
                    If wasInitiated Then AsgBeforeChangeEventAllow = True
                End If

            End If
        Catch
            ' Restores the guard after a failure; the queues keep their content on this path.
            AsgBeforeChangeEventAllow = True
        End Try
    End Sub
    ''' <summary>
    ''' Makes an assignment main or non-main for CON and PRC tasks. As main, a nonzero task Number20
    ''' drives the assignment's Work; otherwise Work drives Number20 back into the task. Totals are
    ''' unit cost times volume and are copied to the task. As non-main, its four cost fields are set
    ''' to 0, and tasks in other categories are untouched. The guard is turned off inside and
    ''' restored only if it was on, so handlers that already disabled it can call this.
    ''' </summary>
    Public Shared Sub SetOtherFieldsWhileAssigmnentChanged(ByVal AssignmentIsMain As Boolean, ByVal Assg_ As Assignment)
        'fields operation Check
        Dim WasInitiated As Boolean = AsgBeforeChangeEventAllow
        If WasInitiated Then
            AsgBeforeChangeEventAllow = False 'Защита от входа сюда событийно SMR.done
        End If
        Try
            If DALREBEX_Main.CheckInStr("CON,СМР,БМР", Assg_.Task.Text29) Then
                If AssignmentIsMain Then
                    ' The task's unit costs are the source for the main assignment.
                    Assg_.Cost2 = Assg_.Task.Cost2
                    Assg_.Cost3 = Assg_.Task.Cost3
                    ' A nonzero task volume wins and Work is rebuilt from it. Otherwise the
                    ' assignment's Work over WorkScaler becomes the volume and is written back to the task.
                    If Not Assg_.Task.Number20 = 0 Then
                        Assg_.Number20 = Assg_.Task.Number20
                        Assg_.Work = Math.Round(Assg_.Number20 * DALREBEX_Main.WorkScaler, 4)
                    Else
                        Assg_.Number20 = Math.Round(Assg_.Work / DALREBEX_Main.WorkScaler, 4)
                        Assg_.Task.Number20 = Assg_.Number20
                    End If
                    ' For example, Cost2 150 and Number20 12 give Cost5 1800, which is also
                    ' written to the task.
                    Assg_.Cost5 = Assg_.Cost2 * Assg_.Number20
                    Assg_.Cost8 = Assg_.Cost3 * Assg_.Number20
                    Assg_.Task.Cost5 = Assg_.Cost5
                    Assg_.Task.Cost8 = Assg_.Cost8
                    'Абсолютная база
                    Dim TaskParentPj As Project
                    ' Falls back to the assignment's Parent when reading DALREBEX_Main.CurPj
                    ' throws.
                    Try
                        TaskParentPj = DALREBEX_Main.CurPj
                    Catch
                        TaskParentPj = Assg_.Parent
                    End Try
                    ' Uses the summary-task formula from DALREBEX_ProjectBeforeTaskChange with
                    ' Work in place of volume. HoursPerDay 8, Work 2400 and Duration 4800 give
                    ' 480*2400/4800 = 240.
                    Assg_.Number17 = Math.Round((TaskParentPj.HoursPerDay * 60) * Assg_.Work / Assg_.Task.Duration, 4)
                    Assg_.Task.Number17 = Assg_.Number17
                Else
                    Assg_.Cost2 = 0
                    Assg_.Cost3 = 0
                    Assg_.Cost5 = 0
                    Assg_.Cost8 = 0
                End If

            ElseIf DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", Assg_.Task.Text29) Then
                ' Procurement uses only Cost2 and Cost5. A main assignment keeps its Cost3 and
                ' Cost8, while a non-main one has them zeroed.
                If AssignmentIsMain Then
                    Assg_.Cost2 = Assg_.Task.Cost2
                    If Not Assg_.Task.Number20 = 0 Then
                        Assg_.Number20 = Assg_.Task.Number20
                        Assg_.Work = Math.Round(Assg_.Number20 * DALREBEX_Main.WorkScaler, 4)
                    Else
                        Assg_.Number20 = Math.Round(Assg_.Work / DALREBEX_Main.WorkScaler, 4)  'Абсолютная база
                        Assg_.Task.Number20 = Assg_.Number20
                    End If
                    Assg_.Cost5 = Assg_.Cost2 * Assg_.Number20
                    Assg_.Task.Cost5 = Assg_.Cost5
                Else
                    Assg_.Cost2 = 0
                    Assg_.Cost3 = 0
                    Assg_.Cost5 = 0
                    Assg_.Cost8 = 0
                End If

            End If
        Catch ex As SystemException
        End Try
        ' Runs after the Try, so a caught exception still restores the guard.
        If WasInitiated Then
            AsgBeforeChangeEventAllow = True
        End If
    End Sub
    ''' <summary>
    ''' Refreshes each open SMR, payments or procurement grid bound to this project, each with its
    ''' grid-specific refresh method. Types are matched exactly through GetType, so a form derived
    ''' from one of these types is not refreshed.
    ''' </summary>
    Public Shared Sub OpenedFormsGridUpdate(ByVal pj As Project) 'SMR.done
        ' A copy is walked: under Mono a message box shown during a refresh joins OpenForms.
        For Each form As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList
            Dim Ftype As Type = form.GetType
            If Ftype = GetType(DALREBEX_Grid_SMR) Then
                Dim p As DALREBEX_Grid_SMR = form
                ' Forms are matched to projects by Project.ID, so a grid for another open project
                ' is left alone.
                If p.pj.ID = pj.ID Then
                    DALREBEX_Grid_SMR_LoadRefresh.SGridRefresh(p.SGrid_SMR, pj)
                End If
            ElseIf Ftype = GetType(DALREBEX_Grid_Payments) Then
                Dim p As DALREBEX_Grid_Payments = form
                If p.pj.ID = pj.ID Then
                    DALREBEX_Grid_Payments_LoadRefresh.SGridRefreshPlat(p.SGrid_Payments, pj)
                End If
            ElseIf Ftype = GetType(DALREBEX_Grid_Procure) Then
                Dim p As DALREBEX_Grid_Procure = form
                If p.pj.ID = pj.ID Then
                    DALREBEX_Grid_Procure_LoadRefresh.SGridRefreshProc(p.SGrid_Procure, pj)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Closes project-dependant form on project close event
    ''' </summary>
    ''' <param name="pj">Active project</param>
    Public Shared Sub OpenedFormsClosing(ByVal pj As Project)
        ' Closes in a second pass because Form.Close removes the form from OpenForms, which must
        ' not change while it is being enumerated. TypeOf matching here also accepts derived
        ' forms.
        Try
            Dim closingForms As New List(Of Form)
            For Each form As Form In System.Windows.Forms.Application.OpenForms  'get all forms from  application
                ' Only grids bound to the closing project's ID are closed.
                If (TypeOf form Is DALREBEX_Grid_SMR AndAlso DirectCast(form, DALREBEX_Grid_SMR).pj.ID = pj.ID) OrElse (TypeOf form Is DALREBEX_Grid_Payments AndAlso DirectCast(form, DALREBEX_Grid_Payments).pj.ID = pj.ID) OrElse (TypeOf form Is DALREBEX_Grid_Procure AndAlso DirectCast(form, DALREBEX_Grid_Procure).pj.ID = pj.ID) Then 'list of opened forms
                    closingForms.Add(form)
                End If
            Next
            ' Closes each collected form; a failure stops the rest and is swallowed.
            For Each form As Form In closingForms
                form.Close()
            Next
        Catch 'the exeption is throwing because of system operations with project runing parallel with form which is is being closed
        End Try
    End Sub


#End Region

End Class
