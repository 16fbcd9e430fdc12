Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports Microsoft.VisualBasic.ControlChars
Imports MSP = Microsoft.Office.Interop.MSProject
Imports psiinterop


''' <summary>
''' Every button handler takes the user's selection through ActiveCell as its input, so what is
''' selected when a button is pressed decides which task or outline is changed.
''' </summary>
Friend Class TP_UpDown
    Inherits TPModule

	''' <summary>
	''' One group of tasks found by AddLinks: the GROUP summary plus the MAIN, IN and OUT tasks
	''' FindBlockTasks collects under it. InTasks and OutTasks are keyed by the composite
	''' "position;connect type;group" string, and the first task met with a given key keeps it.
	''' </summary>
	Public Class TaskBlock
		''' <summary>
		''' Задача группы
		''' </summary>
		Public GroupTask As MSP.Task

		''' <summary>
		''' Головная задача в группе
		''' </summary>
		Public MainTask As MSP.Task

		''' <summary>
		''' Входные задачи
		''' </summary>
		Public InTasks As New Dictionary(Of String, MSP.Task)

		''' <summary>
		''' Выходные задачи
		''' </summary>
		Public OutTasks As New Dictionary(Of String, MSP.Task)
	End Class

	''' <summary>
	''' A template task with its assignments keyed by resource name, so ApplySubprojData can match
	''' each assignment of the merged copy by its resource's name; a second assignment with the same
	''' resource name would make Add throw.
	''' </summary>
	Public Class ApplySubprojDataTaskParams
		Public Task As MSP.Task
		Public assnsByResName As New Dictionary(Of String, MSP.Assignment)
	End Class

	''' <summary>
	''' codeStart is the length of the group task's outline number plus one, the position where the
	''' relative part of a merged task's outline number begins; the dictionary holds every template
	''' task under its own outline number.
	''' </summary>
	Public Class ApplySubprojDataParams
		Public codeStart As Integer
		Public subprojTasksByOutlineNumber As New Dictionary(Of String, ApplySubprojDataTaskParams)
		Public Project As Project
	End Class

	''' <summary>
	''' Wraps a template project together with its lookup tables; the copy methods move the value of
	''' each field that has a lookup table, task fields through the task lookups and resource fields
	''' through the resource lookups.
	''' </summary>
	Public Class Project
		Private Proj As MSP.Project
		Private Lookups As ProjectLookups

		Public Sub New(ByVal Proj As MSP.Project)
			Me.Proj = Proj
			Lookups = New ProjectLookups(Proj)
		End Sub

		''' <summary>
		''' Creates in ToProj each lookup table of the wrapped project and adds its entries; ToProj
		''' is activated for this and the project active before the call is activated again at the
		''' end, so the caller keeps its active project.
		''' </summary>
		Public Sub AddLookupItems(ByVal ToProj As MSP.Project)
			Dim FromProj As MSP.Project
			FromProj = PPInterop.application.ActiveProject
			ToProj.Activate()

			For Each s As LookupTable In Lookups.TaskLookups
				ProjectLookups.CreateLookup(ToProj, s).Add(s)
			Next

			For Each s As LookupTable In Lookups.ResLookups
				ProjectLookups.CreateLookup(ToProj, s).Add(s)
			Next

			FromProj.Activate()
		End Sub

		Public Sub CopyTaskFields(ByVal task As MSP.Task, ByVal srcTask As MSP.Task)
			For Each s As LookupTable In Lookups.TaskLookups
				task.SetField(s.FieldId, srcTask.GetField(s.FieldId))
			Next
		End Sub

		''' <summary>
		''' Assignment values are copied for the field ids of the task lookup tables, through
		''' AssignmentHelper rather than SetField.
		''' </summary>
		Public Sub CopyAssnFields(ByVal assn As MSP.Assignment, ByVal srcAssn As MSP.Assignment)
			For Each s As LookupTable In Lookups.TaskLookups
				AssignmentHelper.SetAssnField(assn, s.FieldId, AssignmentHelper.GetAssnField(srcAssn, s.FieldId), Nothing)
			Next
		End Sub

		Public Sub CopyResFields(ByVal res As MSP.Resource, ByVal srcRes As MSP.Resource)
			For Each s As LookupTable In Lookups.ResLookups
				res.SetField(s.FieldId, srcRes.GetField(s.FieldId))
			Next
		End Sub
	End Class

    ''' <summary>
    ''' Separator placed before the subproject number in names built by CreateSubProject and cut off
    ''' again by UndoSubproject.
    ''' </summary>
    Dim projNumberPrefix As String = " - "
    ''' <summary>
    ''' Главная задача внутри подпроекта
    ''' </summary>
    Dim Task As String = My.Resources.ObjectDependentStrings.Main_task_in_template
    ''' <summary>
    ''' Set by CreateSubProject just before ApplyNorms: True only when the source task is longer
    ''' than one working day, and only then are template durations scaled.
    ''' </summary>
    Dim modifyAllTasksDurations As Boolean = True
    ''' <summary>
    ''' True during the batch creation started by AutoCreateButtonClick; FindTemplateAndCreProj then
    ''' fails instead of falling back to the default template or a file dialog.
    ''' </summary>
    Dim AutoCreate As Boolean = False
    ''' <summary>
    ''' Project summary task of the plan that holds the source task, captured by CreateSubProject.
    ''' </summary>
    Dim srcProjSummaryTask As MSP.Task
    Dim dbgmsg As String = "" ' См. (*) ниже
    Private creProjButton As CommandBarButton
    Private creTaskGrpButton As CommandBarButton
    Private undoButton As CommandBarButton
    Private updateProjectCardsButton As CommandBarButton
    Private recalcSelectedTaskButton As CommandBarButton
    Private addLinksButton As CommandBarButton
    Private delLinksButton As CommandBarButton


    ''' <summary>
    ''' Builds the "templates not found" message with the templates folder when no Project Server
    ''' address is set, otherwise with the server address.
    ''' </summary>
    Private Sub msg_Program_templates_not_found()
        Dim strLocation As String

        If PSI.PROJECT_SERVER_URI = String.Empty Then
            strLocation = ixlemex.Misc.Printf(My.Resources.messages.in_folder, SM.TemplatesLocation)
        Else
            strLocation = ixlemex.Misc.Printf(My.Resources.messages.on_server, PSI.PROJECT_SERVER_URI)
        End If

        MsgBox(ixlemex.Misc.Printf(My.Resources.messages.Program_templates_not_found, My.Resources.ObjectDependentStrings.program, strLocation))
    End Sub


    ''' <summary>
    ''' Функция возвращает наименование программы
    ''' </summary>
    Private Function ProgramAlias(ByVal prjName As String) As String
        ' Drops as many leading characters as the resource word for "program" has, then leading
        ' spaces; if nothing remains, for instance when the name is just that word, the full name
        ' is returned.
        Dim aliasName As String
        aliasName = LTrim(Mid(prjName, My.Resources.ObjectDependentStrings.program.Length + 1))
        If aliasName = String.Empty Then aliasName = prjName

        ProgramAlias = aliasName
    End Function

    ''' <summary>
    ''' Copies nine custom fields from SrcTask. The two template fields go through the local copies
    ''' of enterprise fields, the rest through PPInterop, with the last argument True only for
    ''' production volume and the two weight coefficients.
    ''' </summary>
    Private Sub SetAllTaskCF(ByRef DstTask As MSP.Task, ByVal SrcTask As MSP.Task)
        PPInterop.SetTaskCf(DstTask, SrcTask, SM.cfTaskEPS, SM.TaskEPSFieldId, False)
        PPInterop.SetTaskCf(DstTask, SrcTask, SM.cfTaskResp, SM.TaskRespFieldId, False)
        Connect.localCopyesOfEnterpriseFieldsManager.SetTaskCF(DstTask, SrcTask, SM.cfTemplate, SM.TemplateFieldId, False)
        Connect.localCopyesOfEnterpriseFieldsManager.SetTaskCF(DstTask, SrcTask, SM.cfTemplate2, SM.Template2FieldId, False)
        PPInterop.SetTaskCf(DstTask, SrcTask, SM.cfProdVol, SM.ProdVolFieldId, True)
        PPInterop.SetTaskCf(DstTask, SrcTask, SM.cfWeightKoeff, SM.WeightKoeffFieldId, True)
        PPInterop.SetTaskCf(DstTask, SrcTask, SM.cfCostWeightKoeff, SM.CostWeightKoeffFieldId, True)
        PPInterop.SetTaskCf(DstTask, SrcTask, SM.cfMinDuration, SM.MinDurationFieldId, False)
        PPInterop.SetTaskCf(DstTask, SrcTask, SM.cfDurNorm, SM.DurNormFieldId, False)
    End Sub


	''' <summary>
	''' Отмена подпроекта, удаление подпроекта
	''' </summary>
	Private Sub UndoSubproject()
		' Первоначальное наименование задачи вместе со шифром проекта
		Dim aliasOfProgramTaskName As String = String.Empty

		' The active cell may hold no task, for example on a blank row; reading it then throws or
		' gives Nothing, and both end the undo without changes.
		Try
			If PPInterop.application.ActiveCell.Task Is Nothing Then Exit Sub
		Catch
			Exit Sub
		End Try

		' Only summary rows can be undone; the confirmation text differs for an inserted
		' subproject and for a plain summary with subtasks, and answering No ends here.
		If Not PPInterop.application.ActiveCell.Task.Summary OrElse MsgBox(IIf(PPInterop.application.ActiveCell.Task.Subproject = "", My.Resources.messages.Delete_subtasks, My.Resources.messages.Delete_subproject), MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

		' The log records names of subproject rows met and, later, their server GUIDs; if it can't
		' be created the undo still runs, and each write checks sw for Nothing.
		Dim sw As System.IO.StreamWriter = Nothing
		Try
			sw = New System.IO.StreamWriter(String.Concat(SM.LogsPath, "\TP_UpDown.log"))
			sw.AutoFlush = True
		Catch ex As Exception
			Misc.ShowLogsPathErrorMsg(ex)
		End Try

		' Calculation mode, planning wizard and the save-check flag are restored at FunctionExit
		' on every path, including the early GoTo when a file can't be opened.
		Dim calc As MSP.PjCalculation = PPInterop.application.Calculation
		Dim disPlWizard As Boolean = PPInterop.application.DisplayPlanningWizard
		SyneVik.programmaticallySaving = True                                ' Для отмены при closing project проверки на сохраненность
		Try
			Dim prjName As String = String.Empty
			Dim prjPath As String = PPInterop.application.ActiveProject.Path

			' A row whose Project value differs from the active file's name belongs to an inserted
			' subproject. That file is opened from the master's folder and rows are walked down
			' until one with the same ID and name is selected, so the undo runs inside the file
			' that owns the row; prjName remembers the master to return to.
			If PPInterop.application.ActiveCell.Task.Project <> IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name) Then
				Dim st As MSP.Task = PPInterop.application.ActiveCell.Task 'Сначала загодя запоминаю задачу пользователя, чтобы в неё вернуться из подпроекта
				prjName = PPInterop.application.ActiveProject.Name
				If CType(PPInterop.application, MSP._MSProject).FileOpenEx(prjPath + "\" + PPInterop.application.ActiveCell.Task.Project) Then  'Задача не из текущего проекта - открываем проект
					Do Until PPInterop.application.ActiveCell.Task.ID = st.ID And PPInterop.application.ActiveCell.Task.Name = st.Name
						CType(PPInterop.application, MSP._MSProject).SelectCellDown()
					Loop
				Else
					GoTo FunctionExit
				End If
			End If

			' Manual calculation keeps Project from recalculating after each of the many edits
			' below; the previous mode comes back at FunctionExit.
			Dim origName As String
			origName = PPInterop.application.ActiveCell.Task.Name
			PPInterop.application.Calculation = MSP.PjCalculation.pjManual
			PPInterop.application.DisplayPlanningWizard = False

			' SrcProjPath holds the task's Project value, which selects the rows of the same file
			' both when predecessors are saved and when they are written back.
			Dim SrcTask As MSP.Task, SrcProjPath As String, SrcProjName As String
			SrcTask = PPInterop.application.ActiveCell.Task
			SrcProjPath = PPInterop.application.ActiveCell.Task.Project   'Полное имя проекта; прежде имело вид [Листы!А1]
			SrcProjName = PPInterop.application.ActiveProject.Name
			Dim aTskPredcsr() As String
			' Predecessor text is stored by ID at index ID - 1, and ReDim Preserve grows the array
			' as higher IDs appear; IDs 1 to 5 give a five-element array. Writing it back later
			' relies on the rows keeping these IDs.
			ReDim aTskPredcsr(-1) 'Сохраняем ссылки для восстановления после создания

			Dim tsk As MSP.Task
			For Each tsk In PPInterop.application.ActiveProject.Tasks
				If tsk.Project = SrcProjPath Then
					If tsk.ID > aTskPredcsr.Length Then ReDim Preserve aTskPredcsr(tsk.ID - 1)
					aTskPredcsr(tsk.ID - 1) = tsk.Predecessors
				End If
			Next

			Dim note As String = SrcTask.Notes
			aliasOfProgramTaskName = Connect.localCopyesOfEnterpriseFieldsManager.GetItem(SrcTask, SM.cfTemplate)
			If aliasOfProgramTaskName Is Nothing Or aliasOfProgramTaskName = "" Then 'Проверяем то же для второго шаблона
				aliasOfProgramTaskName = Connect.localCopyesOfEnterpriseFieldsManager.GetItem(SrcTask, SM.cfTemplate2)
			End If

			' Собираем иерархию
			Dim nestingLevel As Integer = 0
			' The outline under the selected row is expanded and walked row by row until a row at
			' or above its level, or no task, is reached. Each nested subproject row adds its file
			' name to the list, and a task named like SM.resMove is kept as prevTask so its
			' assignments can be carried over.
			Dim subprojects As New List(Of String)
			Dim prevTask As MSP.Task = Nothing
			Dim curTask As MSP.Task = PPInterop.application.ActiveCell.Task
			If curTask.Subproject <> "" Then subprojects.Add(IO.Path.GetFileNameWithoutExtension(curTask.Subproject))

			If Not sw Is Nothing Then
				sw.WriteLine(curTask.Name)
			End If

			Dim taskIndent As Integer = curTask.OutlineLevel

			curTask.OutlineShowSubTasks()
			CType(PPInterop.application, MSP._MSProject).SelectCellDown()
			nestingLevel += 1

			Do
				Try
					curTask = PPInterop.application.ActiveCell.Task
				Catch ex As Exception
					curTask = Nothing
				End Try

				If curTask Is Nothing OrElse curTask.OutlineLevel <= taskIndent Then
					Exit Do
				End If
				If curTask.Subproject <> "" Then
					subprojects.Add(IO.Path.GetFileNameWithoutExtension(curTask.Subproject))

					If Not sw Is Nothing Then
						sw.WriteLine(curTask.Name)
					End If

					curTask.OutlineShowSubTasks()
				Else
					If curTask.Summary Then
						curTask.OutlineShowSubTasks()
					End If
					If curTask.Name = SM.resMove Then
						prevTask = curTask
					End If
				End If
				CType(PPInterop.application, MSP._MSProject).SelectCellDown()
				nestingLevel += 1
			Loop

			'Открываем все подпроекты
			Dim prjIDs As New Stack(Of Guid)
			' Subprojects are opened from the master project's folder. They are closed later
			' without saving. On a server each opened one's id is kept for the deletion below.
			For Each subprojName As String In subprojects
				' A failed open pushes no GUID, so the server deletion below only receives ids of
				' files that were opened here.
				If CType(PPInterop.application, MSP._MSProject).FileOpenEx(String.Concat(prjPath, "\", subprojName)) AndAlso PSI.PROJECT_SERVER_URI <> "" Then prjIDs.Push(New Guid(PPInterop.application.ActiveProject.GetServerProjectGuid()))
			Next subprojName

			' Opening subprojects changed the active project; the source file must be active again
			' before its tasks are deleted or added.
			PPInterop.application.Projects(SrcProjName).Activate()

			'Выполняем так, чтобы не запутаться при разных вариантах
			If SrcTask.Subproject = "" Then 'В этом проекте
				UndoTasksGroup(SrcTask)

			Else ' Удаление подпроекта
				' nsubProjName mirrors the number CreateSubProject used: the summary's NSubProj
				' field, or the file name when that field is empty.
				Dim nsubProjName As String = String.Empty
				If SM.cfNSubProj <> String.Empty Then
					nsubProjName = PPInterop.application.ActiveProject.ProjectSummaryTask.GetField(SM.NSubProjFieldId)
					If nsubProjName = String.Empty Then nsubProjName = PPInterop.application.ActiveProject.Name
				End If
				'Т.к. в Create Subproject к названию дописываются в конце строки номер проекта, шифр и номер подпроекта
				Dim wbsCode As String = SrcTask.WBS

				' Strips the suffix CreateSubProject appended. For a Project value "Master" and a
				' WBS of the mask followed by 3, " - Master_3" is removed; with NSubProj
				' configured, a trailing separator plus number plus "_3" is also cut at its last
				' occurrence.
				Dim tmpName As String = Replace(origName, " - " + SrcProjPath + IIf(wbsCode.StartsWith(My.Resources.ObjectDependentStrings.NSubProjMask), wbsCode.Replace(My.Resources.ObjectDependentStrings.NSubProjMask, "_"), ""), "")
				If SM.cfNSubProj <> String.Empty Then
					If tmpName.EndsWith(projNumberPrefix & nsubProjName & wbsCode.Replace(My.Resources.ObjectDependentStrings.NSubProjMask, "_")) Then
						tmpName = tmpName.Remove(tmpName.LastIndexOf(projNumberPrefix & nsubProjName & wbsCode.Replace(My.Resources.ObjectDependentStrings.NSubProjMask, "_")))
					End If
				End If

				' The replacement is inserted before SrcTask at SrcTask's ID and takes over its
				' start, duration, level, cost, notes and the custom fields copied by
				' SetAllTaskCF.
				Dim newTask As MSP.Task = PPInterop.application.ActiveProject.Tasks.Add(tmpName, SrcTask.ID)
				newTask.Start = SrcTask.Start
				newTask.Duration = SrcTask.Duration
				newTask.OutlineLevel = SrcTask.OutlineLevel
				If SM.cfCost <> String.Empty Then PPInterop.SetTaskField(newTask, SM.cfCost, SM.CostFieldId, SrcTask.GetField(SM.CostFieldId))
				newTask.Notes = note
				SetAllTaskCF(newTask, SrcTask)
				' Вставляем работу
				If SM.resMove <> String.Empty And Not prevTask Is Nothing Then
					' When the subproject held the resMove task, its dates and resource work move
					' to the replacement: each resource is first assigned at 1 unit under fixed
					' units, then the task is switched to fixed work and every new assignment gets
					' the old one's work and finish, found through the new assignment's UniqueID.
					newTask.Start = prevTask.Start
					newTask.Finish = prevTask.Finish
					newTask.Type = MSP.PjTaskFixedType.pjFixedUnits
					newTask.ConstraintType = MSP.PjConstraint.pjASAP
					Dim aAssign As MSP.Assignment
					Dim Dictionary As New Dictionary(Of Integer, MSP.Assignment)
					Dim count = prevTask.Assignments.Count
					For k As Integer = 1 To count
						aAssign = prevTask.Assignments.Item(k)
						Dim Resource As MSP.Resource = Nothing
						Try
							' A resource missing from the master is fetched from the enterprise
							' pool when a server is used and then looked up again by name.
							Resource = PPInterop.application.ActiveProject.Resources.Item(aAssign.ResourceName)
						Catch exc As Exception
							If PSI.PROJECT_SERVER_URI <> "" Then
								CType(PPInterop.application, MSP._MSProject).EnterpriseResourceGet(SrcTask.Resources.Item(aAssign.ResourceName).EnterpriseUniqueID)
								Resource = PPInterop.application.ActiveProject.Resources.Item(aAssign.ResourceName)
							End If
						End Try
						Dim NewAssign As MSP.Assignment = newTask.Assignments.Add(newTask.ID, Resource.ID, 1)
						Dictionary.Add(NewAssign.UniqueID, aAssign)
					Next
					newTask.Start = prevTask.Start
					newTask.Finish = prevTask.Finish
					newTask.Type = MSP.PjTaskFixedType.pjFixedWork
					newTask.ConstraintType = MSP.PjConstraint.pjASAP
					For Each prevAssign As MSP.Assignment In newTask.Assignments
						' Work of material resources is multiplied by 60; work of other resources
						' is copied unchanged.
						prevAssign.Work = CDbl(Dictionary(prevAssign.UniqueID).Work) * IIf(prevAssign.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial, 60, 1)
						prevAssign.Finish = Dictionary(prevAssign.UniqueID).Finish
					Next
				End If
				' Deleting the subproject row removes the inserted project from the plan; rows
				' after it move back to the IDs they had before the replacement was inserted, so
				' writing the saved predecessors by ID matches each row with its own text.
				SrcTask.Delete()
				'Восстанавливаем ссылки на предшественников
				For Each tsk In PPInterop.application.ActiveProject.Tasks
					If tsk.Project = SrcProjPath Then tsk.Predecessors = aTskPredcsr(tsk.ID - 1)
				Next
				' The WBS code is put back only after predecessor text has been reassigned.
				newTask.WBS = wbsCode
			End If
			PPInterop.application.CalculateProject()

			'Закрываем подпроекты
			For Each subproj As String In subprojects
				' Each opened subproject is closed without saving; a failure for one is ignored so
				' the others still close.
				Try
					PPInterop.application.Projects(subproj).Activate()
					CType(PPInterop.application, MSP._MSProject).FileCloseEx(MSP.PjSaveType.pjDoNotSave, , True)
				Catch ex As Exception
				End Try
			Next

			For Each prjId As Guid In prjIDs
				If Not sw Is Nothing Then
					sw.WriteLine(prjId.ToString)
				End If
			Next

			' Without a server the subproject files are deleted from the master's folder as .mpp
			' files; on a server the collected GUIDs are queued for deletion in a single call, and
			' a failure only shows a message because the plan has already been changed.
			If PSI.PROJECT_SERVER_URI = "" Then
				For Each subprojName As String In subprojects
					System.IO.File.Delete(String.Concat(prjPath, "\", subprojName, ".mpp"))
				Next
			Else
				'Если на сервере
				Try
					PSI.ProjectSvc.QueueDeleteProjects(Guid.NewGuid(), True, prjIDs.ToArray, True)
				Catch ex As Exception
					Misc.ShowExtError(My.Resources.messages.Subproject_undo_but_not_deleted_from_server, ex.ToString)
				End Try
			End If

			If prjName <> String.Empty Then 'Если выполняем  в проекте, не являющемся текущим
				' When the undo ran inside an opened subproject file, that file is saved and
				' closed and the original master is activated again.
				CType(PPInterop.application, MSP._MSProject).FileCloseEx(MSP.PjSaveType.pjSave, , True)
				PPInterop.application.Projects(prjName).Activate()
			End If

			If Not sw Is Nothing Then
				sw.Close()
			End If
		Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try

FunctionExit:
		PPInterop.application.Calculation = calc
		PPInterop.application.DisplayPlanningWizard = disPlWizard
		SyneVik.programmaticallySaving = False


		If Not sw Is Nothing Then
			Try
				sw.Close()
			Catch ex As Exception
			End Try
		End If
	End Sub

	''' <summary>
	''' Turns a merged task group back into one task: children are deleted one at a time from the
	''' first until none remain, then duration and cost are written back, since while the task was a
	''' summary they were rolled up from its children.
	''' </summary>
	Private Sub UndoTasksGroup(ByVal SrcTask As MSP.Task)
		Try

			Dim savedCost As String = String.Empty
			If SM.cfCost <> String.Empty Then
				savedCost = SrcTask.GetField(SM.CostFieldId)
			End If

			Dim savedDuration As Object

			savedDuration = SrcTask.Duration
			Do Until SrcTask.OutlineChildren.Count = 0
				SrcTask.OutlineChildren.Item(1).Delete()
			Loop
			SrcTask.Duration = savedDuration
			PPInterop.SetTaskField(SrcTask, SM.cfCost, SM.CostFieldId, savedCost)

			' ПОЛЕ КОНТРОЛЬНОГО СРОКА УДАЛИТЬ (ДЛЯ СООТВЕСТВИЯ С ПРАВИЛАМИ ВНЕСЕНИЯ ЗАДАЧ)
			SrcTask.Deadline = My.Resources.ApplicationDependentStrings.UndefinedDate
			' Removes the " - position" suffix CreateSubProject appended, and only when the name
			' still ends with it.
			If SM.Position_FieldId > 0 Then
				Dim postfix As String = " - " + SrcTask.GetField(SM.Position_FieldId)
				If SrcTask.Name.EndsWith(postfix) Then
					SrcTask.Name = SrcTask.Name.Substring(0, SrcTask.Name.Length - postfix.Length)
				End If
			End If

		Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try
    End Sub

	''' <summary>
	''' Rescales the children of the selected active summary task; any error is swallowed without a
	''' message.
	''' </summary>
	Private Sub RecalcSelectedTaskButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            'если нет активной ячейки или задачи -- выходим
            If PPInterop.application.ActiveCell Is Nothing OrElse PPInterop.application.ActiveCell.Task Is Nothing Then Exit Sub

            If PPInterop.application.ActiveCell.Task.Summary AndAlso PPInterop.application.ActiveCell.Task.Active Then
                RecalcSubtasks()
            End If
        Catch ex As Exception

        End Try

    End Sub

	''' <summary>
	''' Undo is offered only for summary rows; UndoSubproject reads the active cell again itself.
	''' </summary>
	Private Sub UndoButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
		Dim sTask As MSP.Task
		sTask = Nothing
		Try
			sTask = PPInterop.application.ActiveCell.Task
		Catch
		End Try

		If sTask IsNot Nothing AndAlso sTask.Summary Then
			UndoSubproject()
		End If
	End Sub

    Private Sub DelLinksButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If PPInterop.application.ActiveProject Is Nothing Then Exit Sub

            DelLinks(PPInterop.application.ActiveProject)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the predecessor text of every task whose type field holds the IN type, which removes
    ''' the links AddLinks creates; nothing happens unless the type field is configured.
    ''' </summary>
    Private Sub DelLinks(ByVal Project As MSP.Project)

        If SM.TaskType_FieldId > 0 Then

            For Each Task As MSP.Task In Project.Tasks
                If Task.GetField(SM.TaskType_FieldId) = My.Resources.ObjectDependentStrings.TP_TASKTYPE_IN Then
                    Task.Predecessors = ""
                End If
            Next

        End If


    End Sub

    Private Sub AddLinksButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If PPInterop.application.ActiveProject Is Nothing Then Exit Sub

            AddLinks(PPInterop.application.ActiveProject)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Links each IN task of a group to the matching OUT task of another group and lists the
    ''' outcome of every attempt in a grid; both the type field and the group field must be
    ''' configured.
    ''' </summary>
    Private Sub AddLinks(ByVal Project As MSP.Project)

        If SM.TaskType_FieldId > 0 AndAlso SM.Group_FieldId > 0 Then

            Dim Blocks As New Dictionary(Of String, TaskBlock)

            For Each Task As MSP.Task In Project.Tasks
                ' Blocks are keyed by "position;group" of GROUP summaries, or by the group name
                ' alone without a position field; an empty key or a repeated key is skipped, so
                ' the first group with a key owns it.
                If Task.Summary Then
                    If Task.GetField(SM.TaskType_FieldId) = My.Resources.ObjectDependentStrings.TP_TASKTYPE_GROUP Then
                        Dim GroupName As String = Task.GetField(SM.Group_FieldId)

                        If SM.Position_FieldId > 0 Then
							GroupName = String.Format("{0};{1}", Task.GetField(SM.Position_FieldId), GroupName)
                        End If

                        If GroupName <> "" AndAlso Not Blocks.ContainsKey(GroupName) Then
                            Dim Block As New TaskBlock

                            Block.GroupTask = Task

                            FindBlockTasks(Task, Block)

                            Blocks.Add(GroupName, Block)
                        End If
                    End If
                End If
            Next

            Dim dt As New DataTable

            dt.Columns.Add("GroupOut")
            dt.Columns.Add("TaskNoOut")
            dt.Columns.Add("TaskNameOut")
            dt.Columns.Add("GroupIn")
            dt.Columns.Add("TaskNoIn")
            dt.Columns.Add("TaskNameIn")
            dt.Columns.Add("Status")

            For Each KV As KeyValuePair(Of String, TaskBlock) In Blocks
                Dim inBlockName As String = KV.Key
                Dim Block As TaskBlock = KV.Value

                ' An IN task's key names the group it depends on. With a connect type, for block
                ' "2;Walls" and IN key "2;FS;Roof", the type is moved: the out block becomes
                ' "2;Roof" and the in block "2;FS;Walls", which is the key carried by the matching
                ' OUT task inside "Roof".
                For Each kv1 As KeyValuePair(Of String, MSP.Task) In Block.InTasks
                    Dim inTask As MSP.Task = kv1.Value
                    Dim outBlockName As String = kv1.Key

                    ' The row is added before it is filled, so a later Continue For still leaves
                    ' it in the grid with its status text.
                    Dim row As DataRow = dt.NewRow()
                    dt.Rows.Add(row)
                    row("TaskNoIn") = inTask.ID.ToString
                    row("TaskNameIn") = inTask.Name
                    row("GroupOut") = outBlockName

                    Dim connectType As String = ""
                    If SM.TypeConnect_FieldId > 0 Then
                        connectType = inTask.GetField(SM.TypeConnect_FieldId)
                        If Not String.IsNullOrEmpty(connectType) Then
                            connectType += ";"
                            outBlockName = outBlockName.Replace(connectType, "")
                            ' Without a position field the key holds no ";", IndexOf returns -1,
                            ' and the type is inserted at the very start.
                            inBlockName = inBlockName.Insert(inBlockName.IndexOf(";", StringComparison.Ordinal) + 1, connectType)
                        End If
                    End If

                    row("GroupIn") = inBlockName

                    If Not Blocks.ContainsKey(outBlockName) Then
                        row("Status") = "Не найдена группа '" + outBlockName + "'"

                        ' inBlockName belongs to the outer loop, so the inserted type is taken out
                        ' again on every path before the next IN task of the same block uses the
                        ' name.
                        RevertBlockGroupName(inBlockName, connectType)

                        Continue For
                    End If

                    Dim outBlock As TaskBlock = Blocks.Item(outBlockName)

                    If Not outBlock.OutTasks.ContainsKey(inBlockName) Then
                        row("Status") = "В группе '" + outBlockName + "' не найдена исходящая задача для '" + inBlockName + "'"

                        RevertBlockGroupName(inBlockName, connectType)

                        Continue For
                    End If

                    Dim outTask As MSP.Task = outBlock.OutTasks.Item(inBlockName)
                    row("TaskNoOut") = outTask.ID.ToString
                    row("TaskNameOut") = outTask.Name

                    RevertBlockGroupName(inBlockName, connectType)

                    ' A link that Project refuses is reported in the row's status and the loop
                    ' goes on with the next IN task.
                    Try
                        inTask.LinkPredecessors(outTask)
                        row("Status") = "ok"
                    Catch ex As Exception
                        row("Status") = ex.Message
                    End Try

                Next

            Next

            ' With no groups found a hint message is shown instead of the grid.
            If Blocks.Count = 0 Then
                MsgBox(String.Format(My.Resources.messages.TPUpDown_group, vbNewLine), MsgBoxStyle.OkOnly)
            Else
                Dim frm As New CreatedLinks

                frm.dgv_Links.DataSource = dt
                frm.ShowDialog()
            End If

        End If
    End Sub

	''' <summary>
	''' Removes every occurrence of the type text from the key in place.
	''' </summary>
	Private Sub RevertBlockGroupName(ByRef blockGroup As String, ByVal typeConnect As String)
		If Not String.IsNullOrEmpty(typeConnect) Then
			blockGroup = blockGroup.Replace(typeConnect, "")
		End If
	End Sub

	''' <summary>
	''' Walks all descendants depth first. Each child's key is built like a block key plus its
	''' connect type: position 2, type "FS", group "Roof" gives "2;FS;Roof". A later MAIN task
	''' replaces an earlier one, while IN and OUT tasks keep the first task per key. Without a
	''' position field an empty group gives an empty key and the child isn't recorded, but its
	''' children are still searched.
	''' </summary>
	Private Sub FindBlockTasks(ByVal parent As MSP.Task, ByVal block As TaskBlock)

        For Each task As MSP.Task In parent.OutlineChildren
            Dim groupName As String = task.GetField(SM.Group_FieldId)
            If SM.Position_FieldId > 0 Then
                Dim TypeConnect As String = String.Empty
                If SM.TypeConnect_FieldId > 0 Then
                    TypeConnect = task.GetField(SM.TypeConnect_FieldId)
                    TypeConnect += IIf(String.IsNullOrEmpty(TypeConnect), "", ";")
                End If

                groupName = String.Format("{0};{1}{2}", task.GetField(SM.Position_FieldId), TypeConnect, groupName)
            End If

            If Not String.IsNullOrEmpty(groupName) Then
                Dim taskType As String = task.GetField(SM.TaskType_FieldId)
                If taskType = My.Resources.ObjectDependentStrings.TP_TASKTYPE_MAIN Then
                    block.MainTask = task
                ElseIf taskType = My.Resources.ObjectDependentStrings.TP_TASKTYPE_IN Then
                    If Not block.InTasks.ContainsKey(groupName) Then
                        block.InTasks.Add(groupName, task)
                    End If
                ElseIf taskType = My.Resources.ObjectDependentStrings.TP_TASKTYPE_OUT Then
                    If Not block.OutTasks.ContainsKey(groupName) Then
                        block.OutTasks.Add(groupName, task)
                    End If
                End If
            End If

            Call FindBlockTasks(task, block)
        Next
    End Sub


    ''' <summary>
    ''' Pops the first name off the ";"-separated list in custFields and converts it into a task
    ''' field constant. For "A;B" it returns A's id, sets FiledName to "A" and leaves "B"; an
    ''' unknown name is appended to invalidFieldNames as " 'A'," and gives 0, and an empty list
    ''' gives 0 with an empty name.
    ''' </summary>
    Private Function CustFieldIdGet(ByRef custFields As String, ByRef FiledName As String, ByRef invalidFieldNames As String) As MSP.PjField
        Dim p As Integer
        Dim tFieldID As MSP.PjField

        tFieldID = 0
        FiledName = ""
        If Not custFields = String.Empty Then
            p = InStr(custFields, ";")
            If p = 0 Then
                FiledName = custFields
                custFields = String.Empty
            Else
                FiledName = Mid(custFields, 1, p - 1)
                custFields = Mid(custFields, p + 1)
            End If

            Try
                tFieldID = CType(PPInterop.application, MSP._MSProject).FieldNameToFieldConstant(FiledName, MSP.PjFieldType.pjTask)
            Catch exc As Exception
                invalidFieldNames = invalidFieldNames & " '" & FiledName & "',"
            End Try
        End If
        Return tFieldID
    End Function

    ''' <summary>
    ''' Pairs project field names with task field names by their position in the two lists and fills
    ''' cfList with project field id to value. The value is the selected task's own field when set,
    ''' otherwise the project summary's value. Returns False after a message when any name is
    ''' invalid or any value stays empty.
    ''' </summary>
    Private Function CopyFieldsInList(ByVal taskCustomFiledsToCopy As String, ByVal projCustomFiledsToCopy As String, _
    ByVal t As MSP.Task, ByVal cfList As Dictionary(Of Integer, String)) As Boolean
        Dim result As Boolean = False

        Dim taskCFCopy, projCFCopy As String
        taskCFCopy = taskCustomFiledsToCopy
        projCFCopy = projCustomFiledsToCopy

        If Not projCFCopy = String.Empty Then
            Dim invalidFieldNames As String = ""
            Dim notFillesFields As String = ""
            Dim taskField, projField As MSP.PjField
            Dim sourceFieldValue As String = String.Empty
            Dim newFieldValue As String = String.Empty
            Dim projFieldName As String = String.Empty
            Dim taskFieldName As String = String.Empty
            Dim emptyStr As String = String.Empty

            Dim projSumTask As MSP.Task
            projSumTask = t.Parent.ProjectSummaryTask

            Do Until projCFCopy = String.Empty
                projField = CustFieldIdGet(projCFCopy, projFieldName, invalidFieldNames)
                taskField = CustFieldIdGet(taskCFCopy, taskFieldName, invalidFieldNames)

                ' Once a name has been reported invalid no further pair is stored; the loop only
                ' keeps consuming the list.
                If invalidFieldNames = "" Then
                    sourceFieldValue = projSumTask.GetField(projField)
                    ' A missing or unknown task field name gives id 0, and the project summary's
                    ' value is then used directly.
                    If taskField = 0 Then emptyStr = "" Else emptyStr = t.GetField(taskField)
                    newFieldValue = IIf(emptyStr = "", sourceFieldValue, emptyStr)
                    If newFieldValue = "" Then
                        notFillesFields = notFillesFields & " '" & projFieldName & "'" _
                            & IIf(taskFieldName = "", "", " ('" & taskFieldName & "')") & ","
                        Continue Do
                    End If

                    cfList.Add(projField, newFieldValue)
                End If
            Loop

            If invalidFieldNames <> "" Then
                ' Mid with length - 1 drops the trailing comma of the collected list.
                MsgBox(My.Resources.messages.invalidFieldNames & Mid(invalidFieldNames, 1, invalidFieldNames.Length - 1))
                Exit Function
            End If
            If notFillesFields <> "" Then
                MsgBox(My.Resources.messages.notFillesFields & Mid(notFillesFields, 1, notFillesFields.Length - 1))
                Exit Function
            End If
        End If

        result = True

        CopyFieldsInList = result
    End Function

	''' <summary>
	''' Returns the first non-empty name that exists in the templates folder as .mpt or .mpp, an
	''' empty string when none does, or the marker "(Error)" after a message when no folder is
	''' configured; callers test for that marker.
	''' </summary>
	Private Function FindLocalTemplate(ByVal templNames() As String) As String
		If SM.TemplatesLocation = "" Then
			MsgBox(My.Resources.messages.Templates_location_havent_been_provided)
			FindLocalTemplate = "(Error)"
			Exit Function
		End If
		Dim result As String = ""
		For Each templName As String In templNames
			If templName = "" Then Continue For
			If System.IO.File.Exists(SM.TemplatesLocation & "\" & templName & ".mpt") OrElse _
					System.IO.File.Exists(SM.TemplatesLocation & "\" & templName & ".mpp") Then
				result = templName
				Exit For
			End If
		Next
		Return result
	End Function

	' Возвращает истину, если шаблон найден и проект создан успешно, в противном случае ложь
	Private Function FindTemplateAndCreProj(ByVal SrcTask As MSP.Task) As Boolean
		' Chooses the template from the task's first template field, then its second, then the
		' default template, then a file dialog unless working without templates is allowed, and
		' opens a new project from it with FileNew, which becomes the active project. In auto mode
		' a missing template ends with False.
		Dim localPathToSelectedTemplate As String = Nothing
		Dim result As Boolean = False
		Dim prjPath As String = PPInterop.application.ActiveProject.Path
		' "<>" serves as folder when a server is set but the active project has no path; the
		' server template path is later joined from it and the template name.
		If prjPath = "" AndAlso PSI.PROJECT_SERVER_URI <> "" Then prjPath = "<>"

		Dim task As String = SrcTask.Name
		Dim templ As String = String.Empty
		Dim templ2 As String = String.Empty
		Dim TaskCommonName As String = String.Empty
		templ = Connect.localCopyesOfEnterpriseFieldsManager.GetItem(SrcTask, SM.cfTemplate)
		If templ Is Nothing Or templ = "" Then 'Проверяем то же для второго шаблона
			templ = Connect.localCopyesOfEnterpriseFieldsManager.GetItem(SrcTask, SM.cfTemplate2)
		End If
		If templ IsNot Nothing AndAlso templ <> "" Then
			TaskCommonName = templ
			' The field may hold the name with or without .mpp or .mpt; the extension is removed,
			' so "Walls.mpt" becomes "Walls".
			If templ.EndsWith(".mpp", StringComparison.OrdinalIgnoreCase) OrElse templ.EndsWith(".mpt", StringComparison.OrdinalIgnoreCase) Then
				TaskCommonName = Left(templ, templ.Length - 4)
			End If
			' Locally the template must exist in the folder; on a server the name is used without
			' a check.
			If PSI.PROJECT_SERVER_URI = "" Then
				templ2 = FindLocalTemplate(New String() {TaskCommonName})
				If templ2 = "(Error)" Then GoTo FunctionExit
			Else
				templ2 = TaskCommonName
			End If
		End If
		If String.IsNullOrEmpty(templ2) Then
			If AutoCreate Then GoTo FunctionExit
			templ2 = FindLocalTemplate(New String() {SM.DefaultTemplateName})
			If templ2 = "(Error)" Then GoTo FunctionExit
			' Only when no default template exists and SM.woTempl is False is the user asked to
			' browse, and a cancelled dialog ends with False; with woTempl True the blank project
			' branch below is taken.
			If templ2 = String.Empty And Not SM.woTempl Then
				localPathToSelectedTemplate = BrowseForTemplate()
				templ2 = IO.Path.GetFileNameWithoutExtension(localPathToSelectedTemplate)
				If System.String.IsNullOrEmpty(templ2) Then Exit Function
			End If
		End If

		If Not String.IsNullOrEmpty(templ2) Then
			' If a project with the template's name is already open, Projects.Item succeeds, the
			' user is told to close it and creation stops; otherwise Item throws and the empty
			' Catch lets the code go on.
			Try
				Dim prj As MSP.Project
				prj = PPInterop.application.Projects.Item(templ2)
				MsgBox(My.Resources.messages.Neccessary_to_close_project & " '" & templ2 & "'")
				GoTo FunctionExit
			Catch
			End Try

			If PSI.PROJECT_SERVER_URI = "" Then
				Try
					Dim prj As MSP.Project
					prj = PPInterop.application.Projects.Item(templ2)
					MsgBox(My.Resources.messages.Neccessary_to_close_project & " '" & templ2 & "'")
					GoTo FunctionExit
				Catch
				End Try
			End If

		End If

		Dim res As Boolean = False
		Try
			If templ2 = String.Empty Then
				res = CType(PPInterop.application, MSP._MSProject).FileNew(False)
			Else
				Dim TemplatePath As String
				' Locally the .mpt file is preferred over the .mpp one unless the dialog already
				' supplied a full path; on a server the path is the master's folder joined with
				' the template name.
				If PSI.PROJECT_SERVER_URI = "" Then
					If String.IsNullOrEmpty(localPathToSelectedTemplate) Then
						If System.IO.File.Exists(String.Concat(SM.TemplatesLocation, "\", templ2, ".mpt")) Then
							localPathToSelectedTemplate = String.Concat(SM.TemplatesLocation, "\", templ2, ".mpt")
						Else
							localPathToSelectedTemplate = String.Concat(SM.TemplatesLocation, "\", templ2, ".mpp")
						End If
					End If
					TemplatePath = localPathToSelectedTemplate
				Else
					If String.IsNullOrEmpty(localPathToSelectedTemplate) Then
						localPathToSelectedTemplate = String.Concat(prjPath, "\", templ2)
					End If
					TemplatePath = localPathToSelectedTemplate
				End If
				' The result is what FileNew reports; an exception is shown and leaves it False.
				res = CType(PPInterop.application, MSP._MSProject).FileNew(False, TemplatePath)
			End If
		Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try
		result = res

FunctionExit:
		FindTemplateAndCreProj = result
	End Function

	''' <summary>
	''' Returns the full chosen path for an .mpp or .mpt file, or an empty string when the dialog is
	''' cancelled or another file type is chosen, the latter with a message.
	''' </summary>
	Private Shared Function BrowseForTemplate() As String
		Dim templ2 As String = String.Empty
		Using d As New System.Windows.Forms.OpenFileDialog
			d.InitialDirectory = SM.TemplatesLocation
			d.DefaultExt = "mpp"
			d.Title = My.Resources.messages.AddTaskGroup_BrowseTemplate
			Dim res As System.Windows.Forms.DialogResult = d.ShowDialog()
			If res = System.Windows.Forms.DialogResult.OK Then
				Dim path As String = d.FileName
				If Not String.IsNullOrEmpty(path) Then
					templ2 = IO.Path.GetFileName(path)
					If path.EndsWith(".mpp", StringComparison.OrdinalIgnoreCase) OrElse path.EndsWith(".mpt", StringComparison.OrdinalIgnoreCase) Then
						templ2 = path
					Else
						templ2 = String.Empty
						MsgBox(My.Resources.messages.AddTaskGroup_WrongTamplateFile)
					End If
				End If
			End If
		End Using
		Return templ2
	End Function

    ''' <summary>
    ''' Moves the new project's start to the source task's start and, when modifyAllTasksDurations
    ''' is True, scales the template's durations so its summary matches the source task's duration.
    ''' </summary>
    Private Sub ApplyNorms(ByVal SrcTask As MSP.Task)
        Dim SrcProdVol As Double
        Dim SrcCost As String = String.Empty
        'Применяем зависимости от даты выполнения
        PPInterop.application.ActiveProject.ProjectStart = SrcTask.Start
        'Применяем зависимости от объема производства
        If SM.cfProdVol <> String.Empty Then SrcProdVol = SrcTask.GetField(SM.ProdVolFieldId)
        If SM.cfCost <> String.Empty Then SrcCost = SrcTask.GetField(SM.CostFieldId)
        If modifyAllTasksDurations Then
            'Применяем коэффициенты
            ApplyWeightCoeff(SrcTask.Duration, SrcTask.Cost, PPInterop.application.ActiveProject.ProjectSummaryTask)
        End If
    End Sub

	''' <summary>
	''' Scales the children of SummaryTask by SummaryDuration divided by SummaryTask.Duration, or by
	''' 1 when that is zero. With a target of 4800 minutes and a template summary of 2400 the factor
	''' is 2, so a 600-minute child becomes 1200. Summaries recurse with their new duration, which
	''' gives them the same factor; leaves may be rounded to whole hours.
	''' </summary>
	Private Sub ApplyWeightCoeff(ByVal SummaryDuration As Double, ByVal SummaryCost As Double, ByVal SummaryTask As MSP.Task)
		Dim newDuration As Double
		Dim newCost As Double
		Dim CoDuration As Double = 1

		If SummaryTask.Duration <> 0 Then CoDuration = SummaryDuration / SummaryTask.Duration

		For Each tsk As MSP.Task In SummaryTask.OutlineChildren
			'Добавляем проверку для задач планирования и задачи мат ресурсов
			If tsk.Name <> SM.DeadlineTaskName And tsk.Name <> SM.resMove Then
				newDuration = tsk.Duration * CoDuration
				If tsk.Summary Then
					ApplyWeightCoeff(newDuration, newCost, tsk)
				Else
					If SM.needRound Then
						' Rounds to whole hours; CInt rounds halves to even, so 1230 minutes (20.5
						' hours) becomes 1200 and 1290 minutes (21.5 hours) becomes 1320.
						newDuration = CInt(newDuration / 60) * 60
					End If
					' The debug field records the old duration and the weight coefficient divided
					' by 100.
					If SM.cfDebug <> String.Empty Then PPInterop.SetTaskField(tsk, SM.cfDebug, SM.DebugFieldId, ixlemex.Misc.Printf(My.Resources.messages.dbgmsg_WeightKoeff_applyed, tsk.Duration.ToString(), (tsk.GetField(SM.WeightKoeffFieldId) / 100).ToString()))
					' A duration Project refuses is skipped silently and the old value stays.
					Try
						tsk.Duration = newDuration
					Catch
					End Try
				End If
			End If

		Next
	End Sub

	''' <summary>
	''' Called for the selected summary with its own duration as target, so the factor is 1 and only
	''' the hour rounding and the debug field change its children; it runs only when the weight
	''' coefficient field is configured.
	''' </summary>
	Private Sub RecalcSubtasks()
		If SM.cfWeightKoeff <> String.Empty Then
			ApplyWeightCoeff(PPInterop.application.ActiveCell.Task.Duration, PPInterop.application.ActiveCell.Task.Cost, PPInterop.application.ActiveCell.Task)
		End If
	End Sub

    ''' <summary>
    ''' A blank new project, created without a template, gets one implementation task with the
    ''' source task's duration; a task named like SM.DeadlineTaskName coming from the template is
    ''' deleted from the new project.
    ''' </summary>
    Private Sub AddAuxiliaryTasks(ByVal SrcTask As MSP.Task)
        Dim DUnknownTask As MSP.Task
        Dim DDeadlineTask As MSP.Task

        If PPInterop.application.ActiveProject.Tasks.Count = 0 Then
            DUnknownTask = PPInterop.application.ActiveProject.Tasks.Add(My.Resources.ObjectDependentStrings.Implementation_task_name)
            DUnknownTask.Duration = SrcTask.Duration
        End If
        If SM.DeadlineTaskName <> String.Empty Then
            DDeadlineTask = Nothing
            Try
                DDeadlineTask = PPInterop.application.ActiveProject.Tasks.Item(SM.DeadlineTaskName)
            Catch
            End Try

            If DDeadlineTask IsNot Nothing Then
                DDeadlineTask.Delete()
            End If

        End If
    End Sub

	''' <summary>
	''' Expands the selected task from a template: as a linked subproject when Subproject is True,
	''' otherwise as a task group merged into the plan. Returns -1 when it stops before a template
	''' is tried, 0 when no project could be created, and 1 after a successful insertion; it stays
	''' -1 when saving the new project fails. AutoLinkTasks and screen updating are restored on
	''' every exit.
	''' </summary>
	Private Function CreateSubProject(ByVal Subproject As Boolean) As Integer
		' AutoLinkTasks is switched off for the inserts below, since with it on Project links a
		' task inserted between others to its neighbours.
		Dim Enable_AutoLinkTasks = PPInterop.application.ActiveProject.AutoLinkTasks
		PPInterop.application.ScreenUpdating = False

		Try
			CreateSubProject = -1
			Dim srcProjEPS As String = String.Empty
			Dim srcTaskEPS As String = String.Empty
			Dim srcProjResp As String = String.Empty
			Dim srcTaskResp As String = String.Empty
			Dim srcProdVol As Double
			Dim srcLevel As String = String.Empty
			Dim srcNSubProj As String = String.Empty
			Dim nsubWBS As String = String.Empty
			Dim srcWSS As String = String.Empty
			Dim srcCost As String = String.Empty
			Dim projName As String = String.Empty
			Dim subProjName As String = String.Empty
			Dim prjPath As String = PPInterop.application.ActiveProject.Path

			' Сохраняем необходимые позиции
			If PPInterop.application.ActiveCell.Task.Project <> IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name) Then
				'Сначала запоминаем задачу и название проекта, чтобы вернуться в них
				projName = PPInterop.application.ActiveProject.Name
				' A row from an inserted subproject: that subproject's file is opened from the
				' master's folder only to switch its AutoLinkTasks off, the master is activated
				' again, and the file is closed unsaved further down once the source values are
				' read.
				Dim openNewProject As Boolean = False
				subProjName = PPInterop.application.ActiveCell.Task.Project 'Полное имя проекта; прежде имело вид [Листы!А1]
				Try  'Задача не из текущего проекта - открываем проект
					openNewProject = CType(PPInterop.application, MSP._MSProject).FileOpenEx(prjPath + "\" + subProjName)
				Catch exT As Exception
					openNewProject = False
				End Try
				If openNewProject Then
					'приводим параметры проекта в соответствие
					PPInterop.application.ActiveProject.AutoLinkTasks = False
					PPInterop.application.Projects(projName).Activate()
				Else
					MsgBox("Project не может открыть файл '" & prjPath & "\" & subProjName & "'")
					PPInterop.application.ActiveProject.AutoLinkTasks = Enable_AutoLinkTasks
					PPInterop.application.ScreenUpdating = True
					Exit Function
				End If
			Else
				PPInterop.application.ActiveProject.AutoLinkTasks = False
			End If

			' A task group is saved only temporarily, in the user's temp folder, and that file is
			' deleted after the merge.
			If Not Subproject Then prjPath = My.Computer.FileSystem.SpecialDirectories.Temp
			Dim cfList As New Dictionary(Of Integer, String)
			' Field values are collected before anything changes, so a bad field list stops with
			' no edits made.
			If Not CopyFieldsInList(SM.TaskCustomFields, SM.CustomFields, PPInterop.application.ActiveCell.Task, cfList) Then
				PPInterop.application.ActiveProject.AutoLinkTasks = Enable_AutoLinkTasks
				PPInterop.application.ScreenUpdating = True
				Exit Function
			End If

			Dim SrcTask As MSP.Task, SrcTaskName As String, SrcProjName As String
			SrcTask = PPInterop.application.ActiveCell.Task
			SrcTaskName = PPInterop.application.ActiveCell.Task.Name
			SrcProjName = PPInterop.application.ActiveCell.Task.Project   'Полное имя проекта; прежде имело вид [Листы!А1]
			Dim SrcProjDocName As String = PPInterop.application.ActiveProject.Name
			' Source duration in days: minutes divided by 60 times hours per day, so 4800 minutes
			' at 8 hours a day is 10 days.
			Dim SrcDuration As Double = SrcTask.Duration / (60 * PPInterop.application.ActiveProject.HoursPerDay)
			'Сохраняем ссылки для восстановления после создания
			Dim aTskPredcsr() As String
			' Predecessors of the source file's rows are saved by ID at index ID - 1; after a
			' subproject replaces SrcTask they are written back by the same IDs.
			ReDim aTskPredcsr(-1)
			'
			Dim tsk As MSP.Task
			For Each tsk In PPInterop.application.ActiveProject.Tasks
				' Enumerating Tasks yields Nothing for a blank row; the operation then stops with
				' a message before any change.
				If tsk Is Nothing Then
					MsgBox(My.Resources.messages.Empty_row)
					PPInterop.application.ActiveProject.AutoLinkTasks = Enable_AutoLinkTasks
					PPInterop.application.ScreenUpdating = True
					Exit Function
				End If
				If tsk.Project = SrcProjName Then
					If tsk.ID > aTskPredcsr.Length Then ReDim Preserve aTskPredcsr(tsk.ID - 1)
					aTskPredcsr(tsk.ID - 1) = tsk.Predecessors
				End If
			Next
			'
			Dim note As String = SrcTask.Notes
			Dim tmpProjName As String
			srcProjSummaryTask = PPInterop.application.ActiveCell.Task.Parent.ProjectSummaryTask
			'

			'Избавляемся от Application.EnterpriseFieldGetMultiline (и вообще, от -Get-)
			If SM.cfProjEPS <> String.Empty Then srcProjEPS = PPInterop.application.ActiveCell.Task.Parent.ProjectSummaryTask.GetField(SM.ProjEPSFieldId)
			If SM.cfProjResp <> String.Empty Then srcProjResp = PPInterop.application.ActiveCell.Task.Parent.ProjectSummaryTask.GetField(SM.ProjRespFieldId)

			'ПКО начало (старая версия)
			If SM.cfTaskEPS <> String.Empty Then srcTaskEPS = SrcTask.GetField(SM.TaskEPSFieldId)
			If SM.cfTaskResp <> String.Empty Then srcTaskResp = SrcTask.GetField(SM.TaskRespFieldId)
			If SM.cfProdVol <> String.Empty Then srcProdVol = SrcTask.GetField(SM.ProdVolFieldId)
			If SM.cfLevel <> String.Empty Then srcLevel = PPInterop.application.ActiveCell.Task.Parent.ProjectSummaryTask.GetField(SM.LevelFieldId)
			'
			nsubWBS = String.Empty
			' With NSubProj configured, the source number is the summary's NSubProj field or, if
			' empty, the file name, and the selected task needs a WBS starting with the mask.
			' Otherwise it gets the mask plus one more than the largest numeric suffix among such
			' codes of the same file: with the mask followed by 3 and by 7 present it gets the
			' mask followed by 8, with none the mask followed by 1.
			If SM.cfNSubProj <> String.Empty Then
				srcNSubProj = PPInterop.application.ActiveCell.Task.Parent.ProjectSummaryTask.GetField(SM.NSubProjFieldId)
				If srcNSubProj = String.Empty Then srcNSubProj = PPInterop.application.ActiveProject.Name
				'Пересчитываем WBS исходя из WBS подпроекта (данный код должен быть после переименования/перемещения подпроекта)
				'Проверяем маску
				nsubWBS = PPInterop.application.ActiveCell.Task.WBS
				If Not nsubWBS.StartsWith(My.Resources.ObjectDependentStrings.NSubProjMask) Then
					Dim maxWBS As Long = 0
					For Each tmpTask As MSP.Task In PPInterop.application.ActiveProject.Tasks
						If tmpTask.Project = SrcProjName Then
							If tmpTask.WBS.StartsWith(My.Resources.ObjectDependentStrings.NSubProjMask) Then
								Dim WBS As String = tmpTask.WBS.Replace(My.Resources.ObjectDependentStrings.NSubProjMask, "")
								If IsNumeric(WBS) Then
									If CLng(WBS) > maxWBS Then maxWBS = CLng(WBS)
								End If
							End If
						End If
					Next
					nsubWBS = My.Resources.ObjectDependentStrings.NSubProjMask & (maxWBS + 1).ToString
					PPInterop.application.ActiveCell.Task.WBS = nsubWBS
				End If
				'
			End If

			srcWSS = String.Empty
			If SM.cfWSS <> String.Empty Then srcWSS = PPInterop.application.ActiveCell.Task.Parent.ProjectSummaryTask.GetField(SM.WSSFieldId)

			If SM.cfCost <> String.Empty Then srcCost = SrcTask.GetField(SM.CostFieldId)
			'
			If projName <> String.Empty Then
				PPInterop.application.Projects(subProjName).Activate() 'перед закрытием подпроекта обязательно нужно сначала выбрать текущий проект!!!
				CType(PPInterop.application, MSP._MSProject).FileCloseEx(MSP.PjSaveType.pjDoNotSave, , True)
				PPInterop.application.Projects(projName).Activate()
			End If
			dbgmsg = "" ' См. (*) ниже
			' From here the new project is active until it is saved; the source plan is reached
			' through SrcProjDocName.
			If FindTemplateAndCreProj(SrcTask) Then
				'в новом проекте обновляем настройки
				SyneVik.CopyProjOptions(PPInterop.application.Projects(SrcProjDocName), PPInterop.application.ActiveProject)
				' On a server, resources that carry an enterprise id but aren't enterprise
				' resources in the new project are fetched again from the enterprise pool;
				' failures are ignored.
				If PSI.PROJECT_SERVER_URI <> "" Then
					'Отсылаем на сервер последние неотправленные изменения из MSP
					For Each res As MSP.Resource In PPInterop.application.ActiveProject.Resources
						If (Not res.Enterprise) And (res.EnterpriseUniqueID <> -1) Then
							Try
								CType(PPInterop.application, MSP._MSProject).EnterpriseResourceGet(res.EnterpriseUniqueID)
							Catch exr As Exception
							End Try
						End If
					Next
				End If


				' Даты начала и окончания в новом проекте приводим к началу/окончанию в старом проекте
				PPInterop.application.ActiveProject.ProjectStart = SrcTask.Start

				' Only sources longer than one day scale the template: 10 days scales it, half a
				' day keeps its durations.
				If SrcDuration > 1 Then
					modifyAllTasksDurations = True
				Else
					modifyAllTasksDurations = False
				End If
				ApplyNorms(SrcTask)
				AddAuxiliaryTasks(SrcTask)
				Dim tskPosition As String = String.Empty
				' The position is appended to the source name, so "Walls" with position 2 becomes
				' "Walls - 2", and written into every task of the new project together with the
				' source's contact; UndoTasksGroup strips this suffix again.
				If SM.Position_FieldId > 0 Then
					tskPosition = SrcTask.GetField(SM.Position_FieldId)
					SrcTask.Name = String.Concat(SrcTask.Name, " - ", tskPosition)
				End If

				' Просматриваем все задачи нового проекта
				For Each newTsk As MSP.Task In PPInterop.application.ActiveProject.Tasks
					' Заполняем ответственного пользователя задач
					newTsk.Contact = SrcTask.Contact
					If SM.Position_FieldId > 0 Then
						newTsk.SetField(SM.Position_FieldId, tskPosition)
					End If
				Next
				PPInterop.application.CalculateProject()
				' The project is calculated first, then the collected fields are written to the
				' new project's summary; the keys are field ids, so no field name is passed.
				For Each pair As KeyValuePair(Of Integer, String) In cfList
					PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, "", pair.Key, pair.Value)
				Next

				' For EPS the project-level value wins; otherwise the source task's EPS is written
				' into the project EPS field, and with neither a message is shown. The responsible
				' field follows the same order without a message.
				If SM.cfProjEPS <> String.Empty Then
					If srcProjEPS <> "" Then
						PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, SM.cfProjEPS, SM.ProjEPSFieldId, srcProjEPS)
					ElseIf SM.cfTaskEPS <> String.Empty Then
						If srcTaskEPS <> "" Then
							PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, SM.cfTaskEPS, SM.ProjEPSFieldId, srcTaskEPS)
						Else
							MsgBox(My.Resources.messages.EPS_not_defined)
						End If
					End If
				End If
				If SM.cfProjResp <> String.Empty Then
					If srcProjResp <> "" Then
						PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, SM.cfProjResp, SM.ProjRespFieldId, srcProjResp)
					ElseIf SM.cfTaskResp <> String.Empty Then
						If SM.cfTaskResp <> String.Empty And srcTaskResp <> "" Then PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, SM.cfTaskResp, SM.ProjRespFieldId, srcTaskResp)
					End If
				End If
				'An Integer check is added here for compatibility with the first order
				If Not srcLevel = String.Empty AndAlso IsNumeric(srcLevel) Then PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, SM.cfLevel, SM.LevelFieldId, (CInt(srcLevel) + 1).ToString)
				' The new number joins the source number and the task's WBS with the mask replaced
				' by the template's own NSubProj value: source "Master", WBS of mask plus "4" and
				' template value "A" give "Master_A4".
				If SM.cfNSubProj <> String.Empty Then
					Dim newNSubProjValue As String = PPInterop.application.ActiveProject.ProjectSummaryTask.GetField(SM.NSubProjFieldId)
					Dim lNSubProjWBS As String = nsubWBS
					lNSubProjWBS = lNSubProjWBS.Replace(My.Resources.ObjectDependentStrings.NSubProjMask, newNSubProjValue)
					PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, SM.cfNSubProj, SM.NSubProjFieldId, String.Concat(srcNSubProj, "_", lNSubProjWBS))
				End If
				Dim ProjEPS As String = String.Empty
				Dim TaskProjNumberPrefix As String = String.Empty

				' The new project's name is the task EPS if set, otherwise the task name followed
				' by " - " and the source Project value unless names are plain numbers. With
				' NSubProj configured a trailing separator plus source number is cut and separator
				' plus new number appended: "Walls", file "Master", number "Master" give "Walls -
				' Master_A4".
				If srcTaskEPS <> "" Then
					ProjEPS = srcTaskEPS
				Else
					ProjEPS = SrcTaskName '(*) в этом месте не годится
					If Not SM.nameIsNumber Then
						TaskProjNumberPrefix = " - " & SrcProjName
					End If
				End If

				' Only the EPS or task-name part is cleaned; the appended number part is not.
				ProjEPS = ReplaceIllegalCharactersInProjName(ProjEPS)

				If SM.cfNSubProj <> String.Empty Then
					If TaskProjNumberPrefix.EndsWith(projNumberPrefix & srcNSubProj, _
						StringComparison.CurrentCultureIgnoreCase) Then
						TaskProjNumberPrefix = TaskProjNumberPrefix.Remove(TaskProjNumberPrefix.LastIndexOf(projNumberPrefix & srcNSubProj, _
						StringComparison.CurrentCultureIgnoreCase))
					End If
					TaskProjNumberPrefix &= projNumberPrefix & PPInterop.application.ActiveProject.ProjectSummaryTask.GetField(SM.NSubProjFieldId)
				End If

				' The WSS field gets the server address, name part and new number joined by "/"
				' and "_" when the template sets WSS and NSubProj is configured, and is emptied
				' otherwise.
				If SM.cfWSS <> String.Empty Then
					Dim TmpWSS As String = PPInterop.application.ActiveProject.ProjectSummaryTask.GetField(SM.WSSFieldId)
					Dim tmpFlName As String = String.Empty
					If TmpWSS = String.Empty Then
						tmpFlName = ""
					Else
						If SM.cfNSubProj <> String.Empty Then
							tmpFlName = PSI.PROJECT_SERVER_URI & "/" & ProjEPS & "_" & PPInterop.application.ActiveProject.ProjectSummaryTask.GetField(SM.NSubProjFieldId)
						End If
					End If

					PPInterop.SetTaskField(PPInterop.application.ActiveProject.ProjectSummaryTask, SM.cfWSS, SM.WSSFieldId, tmpFlName)
				End If
				'
				tmpProjName = ProjEPS & TaskProjNumberPrefix

				Dim bl As Boolean = False
				SyneVik.programmaticallySaving = True                                ' Для отмены при closing project проверки на сохраненность
				Try
					PPInterop.application.ActiveProject.ProjectSummaryTask.Name = tmpProjName
					' Saved under the final name in the master's folder, or the temp folder for a
					' task group; ConsolidateProjects below loads the file from this path.
					PPInterop.application.ActiveProject.SaveAs(prjPath & "\" & tmpProjName)
					bl = True
				Catch ex As Exception
					Misc.ShowExtError(My.Resources.messages.Cannt_save_subproject, ex.ToString)
					bl = False
				End Try
				SyneVik.programmaticallySaving = False
				' Only a successful save continues; otherwise the function keeps -1 and the new
				' project is left open.
				If bl Then
					PPInterop.application.Projects(SrcProjDocName).Activate()
					Dim DFinish As Object
					DFinish = SrcTask.Finish
					SrcTask.Cost = 0

					' КОНТРОЛЬНЫЙ СРОК ФОРМАТА "1" задаем на следующую секунду после даты окончания (иначе на графике попадет
					' на вчера, так как в проекте не настроено рабочее время 00:00-00:00)
					Dim DDeadline As Date = SrcTask.Finish
					DDeadline = DDeadline.AddDays(1)

					' Добавляем задачу невыподненных работ
					CType(PPInterop.application, MSP._MSProject).SelectCellDown()
					' A placeholder row named like SM.DeadlineTaskName is inserted below SrcTask
					' and indented, so SrcTask becomes its summary and the consolidated project,
					' which lands at the selected row, sits one level under SrcTask.
					PPInterop.application.EditInsert()
					CType(PPInterop.application, MSP._MSProject).SetTaskField("Name", SM.DeadlineTaskName)
					CType(PPInterop.application, MSP._MSProject).OutlineIndent()

					Dim TempTask As MSP.Task = PPInterop.application.ActiveCell.Task

					' Alerts are off during consolidation; the Subproject flag is passed for two
					' optional arguments, and with False the template is merged as ordinary rows
					' whose source file can be deleted afterwards.
					PPInterop.application.DisplayAlerts = False
					' Мержим
					CType(PPInterop.application, MSP._MSProject).ConsolidateProjects(prjPath + "\" + tmpProjName, , Subproject, , Subproject)

					PPInterop.application.DisplayAlerts = True

					'Создали задачу подпроекта
					Dim newTask As MSP.Task = PPInterop.application.ActiveCell.Task

					newTask.Name = SrcTask.Name
					newTask.Contact = SrcTask.Contact

					' For a task group the inserted row is a summary of the template's tasks. Its
					' children are selected by extending down while rows are deeper, the extra row
					' that ended the loop is dropped with SelectCellUp, the children are outdented
					' to sit directly under SrcTask, and the emptied inserted row is deleted.
					If (Not Subproject) AndAlso newTask.Summary Then
						' Если главная задача блока складывая, то раскрываем блок задач
						CType(PPInterop.application, MSP._MSProject).SelectCellDown()
						While PPInterop.application.ActiveSelection.Tasks.Item(PPInterop.application.ActiveSelection.Tasks.Count).OutlineLevel > newTask.OutlineLevel
							CType(PPInterop.application, MSP._MSProject).SelectCellDown(, True)
						End While
						CType(PPInterop.application, MSP._MSProject).SelectCellUp(, True)
						CType(PPInterop.application, MSP._MSProject).OutlineOutdent()
						CType(PPInterop.application, MSP._MSProject).SelectCellUp()
						CType(PPInterop.application, MSP._MSProject).SelectCellUp()

						newTask.Delete()
					End If

					'Задаем дедлайн свертки
					SrcTask.Deadline = DDeadline

					' Удаляем задачу транспортировки
					TempTask.Delete()

					' For a subproject the active row is outdented one level, SrcTask is removed,
					' and the saved predecessors are written back by ID to the rows of the source
					' file.
					If Subproject Then
						CType(PPInterop.application, MSP._MSProject).OutlineOutdent()
						SrcTask.Delete()
						'Восстанавливаем ссылки на предшественников
						For Each tsk In PPInterop.application.ActiveProject.Tasks
							If tsk.Project = SrcProjName Then tsk.Predecessors = aTskPredcsr(tsk.ID - 1)
						Next
					End If

					' For a task group, lookup-table fields of tasks, assignments and resources
					' are copied from the still open template project by relative outline number.
					' Then the first MAIN task of the template passes its schema, responsible,
					' resource group and group fields to SrcTask, which is marked GROUP so
					' AddLinks finds it.
					If Not Subproject Then
						' Названия полей общие (шаблонные)
						ApplySubprojData(PPInterop.application.Projects(SrcProjDocName), SrcTask, PPInterop.application.Projects(tmpProjName))

						' Новая задача получает значения полей из головной задачи
						If SM.TaskType_FieldId > 0 Then
							Dim st As MSP.Task = Nothing

							For Each tsk In PPInterop.application.Projects(tmpProjName).Tasks
								If tsk.GetField(SM.TaskType_FieldId) = My.Resources.ObjectDependentStrings.TP_TASKTYPE_MAIN Then
									st = tsk
									Exit For
								End If
							Next

							If st IsNot Nothing Then
								If SM.Excel_DocsSchema_FieldId > 0 Then
									SrcTask.SetField(SM.Excel_DocsSchema_FieldId, st.GetField(SM.Excel_DocsSchema_FieldId))
								End If
								If SM.Responsible_FieldId > 0 Then
									SrcTask.SetField(SM.Responsible_FieldId, st.GetField(SM.Responsible_FieldId))
								End If
								If SM.BlockResourceGroup_FieldId > 0 Then
									SrcTask.SetField(SM.BlockResourceGroup_FieldId, st.GetField(SM.BlockResourceGroup_FieldId))
								End If
								If SM.Group_FieldId > 0 Then
									SrcTask.SetField(SM.Group_FieldId, st.GetField(SM.Group_FieldId))
								End If
								If SM.TaskType_FieldId > 0 Then
									SrcTask.SetField(SM.TaskType_FieldId, My.Resources.ObjectDependentStrings.TP_TASKTYPE_GROUP)
								End If
							End If
						End If
					End If


					PPInterop.application.CalculateProject()

					' The template-based file is closed unsaved; for a task group its temporary
					' .mpp file is also deleted.
					PPInterop.application.Projects(tmpProjName).Activate()
					CType(PPInterop.application, MSP._MSProject).FileCloseEx(MSP.PjSaveType.pjDoNotSave, , True)
					If Not Subproject Then IO.File.Delete(prjPath + "\" + tmpProjName + ".mpp")
					PPInterop.application.Projects(SrcProjDocName).Activate()

					' On a server the master's name is recorded once in the shared list.
					If PSI.PROJECT_SERVER_URI <> "" AndAlso Not projectsWithSubProjsNewlyCreated.Contains(SrcProjDocName) Then projectsWithSubProjsNewlyCreated.Add(SrcProjDocName)
					CreateSubProject = 1
					Dim fullName As String = PPInterop.application.ActiveProject.FullName
					' The master is saved, closed and reopened. SrcTask is fetched again because the old
					' object belonged to the closed document: by its UniqueID for a task group, whose
					' task is still there, and for a subproject by the ID of its row, which took the
					' deleted task's place.
					Dim mainTaskId As Integer = If(Subproject, newTask.ID, SrcTask.UniqueID)
					SyneVik.programmaticallySaving = True
					CType(PPInterop.application, MSP._MSProject).FileCloseEx(MSP.PjSaveType.pjSave, True, True)
					SyneVik.programmaticallySaving = False
					CType(PPInterop.application, MSP._MSProject).FileOpenEx(fullName,,,,,,,,,,,,,,True)
					PPInterop.application.Projects(SrcProjDocName).Activate()
					SrcTask = If(Subproject, PPInterop.application.ActiveProject.Tasks(mainTaskId), PPInterop.application.ActiveProject.Tasks.UniqueID(mainTaskId))

					' Пересчитаем коэффициент кратности задач (если у нас свертка)
					Try
						' Rescaling runs only for task groups in a file whose name starts with
						' SrcTask's Project value and whose summary has Flag18 set. Every
						' descendant of SrcTask with an empty Text29 first takes SrcTask's Text29,
						' then the scaling call runs, and the deadline moves to one day after the
						' new finish; errors here are only logged.
						If SrcProjDocName.StartsWith(SrcTask.Project, StringComparison.CurrentCultureIgnoreCase) Then
							' Пересчет коэффициента кратности задач при свертке
							' [#4392]
							If Not Subproject AndAlso PPInterop.application.ActiveProject.ProjectSummaryTask.Flag18 Then
								For Each t As MSP.Task In PPInterop.application.ActiveProject.Tasks
									If t.OutlineNumber.StartsWith(SrcTask.OutlineNumber & ".") AndAlso t.Text29 = "" Then t.Text29 = SrcTask.Text29
								Next
								DALREBEX_Main.FValueScaleAfterTaskGroupInsert(SrcTask, SrcDuration)

								DDeadline = SrcTask.Finish
								DDeadline = DDeadline.AddDays(1)

								SrcTask.Deadline = DDeadline
							End If
						End If
					Catch ex As Exception
						GlobalLogger.Log(String.Format("ERROR while scalling FV of inserted group of task   ---> '{0}'", ex.Message), String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Debug, Nothing)
					End Try
				End If
			Else
				CreateSubProject = 0
				PPInterop.application.ActiveProject.AutoLinkTasks = Enable_AutoLinkTasks
				PPInterop.application.ScreenUpdating = True
				Exit Function
			End If
		Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try
		'Выходим из CreateSubProject
		PPInterop.application.ActiveProject.AutoLinkTasks = Enable_AutoLinkTasks
		PPInterop.application.ScreenUpdating = True
	End Function

	''' <summary>
	''' Copies values after a task-group insert. The template's lookup tables are created in SrcProj
	''' first, so copied values have their tables there; template tasks are indexed by outline
	''' number and their assignments by resource name, the tree under SrcTask is walked, and
	''' resources with the same name in both projects get their fields copied. Template resources
	''' missing from SrcProj are skipped.
	''' </summary>
	Private Sub ApplySubprojData(ByVal SrcProj As MSP.Project, ByVal SrcTask As MSP.Task, ByVal SubProj As MSP.Project)
		Dim params As ApplySubprojDataParams

		params = New ApplySubprojDataParams
		params.codeStart = SrcTask.OutlineNumber.Length + 1
		params.Project = New Project(SubProj)
		params.Project.AddLookupItems(SrcProj)

        For Each Task As MSP.Task In SubProj.Tasks
            If Task Is Nothing Then Continue For

            Dim t As ApplySubprojDataTaskParams
            t = New ApplySubprojDataTaskParams
            t.Task = Task

            For Each Asn As MSP.Assignment In Task.Assignments
                If Asn Is Nothing Then Continue For

                t.assnsByResName.Add(Asn.ResourceName, Asn)
            Next

            params.subprojTasksByOutlineNumber.Add(Task.OutlineNumber, t)
        Next

		ApplySubprojData(SrcTask, params)

		For Each Res As MSP.Resource In SubProj.Resources
			If Res Is Nothing Then Continue For

			Dim ResIn As MSP.Resource

			Try
				ResIn = SrcProj.Resources.Item(Res.Name)
			Catch
				Continue For
			End Try

			ApplySubprojData(params.Project, ResIn, Res)
		Next
	End Sub

	Private Sub ApplySubprojData(ByVal t As MSP.Task, ByVal params As ApplySubprojDataParams)
		Dim OutlineNumber As String

		If t.OutlineNumber.Length >= params.codeStart Then
			OutlineNumber = t.OutlineNumber.Substring(params.codeStart)

            If params.subprojTasksByOutlineNumber.ContainsKey(OutlineNumber) Then
                Dim tt As ApplySubprojDataTaskParams
                Dim SubprojTask As MSP.Task

                tt = params.subprojTasksByOutlineNumber.Item(OutlineNumber)
                SubprojTask = tt.Task

                ApplySubprojData(params.Project, t, SubprojTask)

                For Each Assn As MSP.Assignment In t.Assignments
                    If Assn Is Nothing Then Continue For

                    Dim SubprojAssn As MSP.Assignment

                    SubprojAssn = tt.assnsByResName.Item(Assn.ResourceName)

                    ApplySubprojData(params.Project, Assn, SubprojAssn)
                Next
            End If

        End If

		For Each task As MSP.Task In t.OutlineChildren
			If task Is Nothing Then Continue For

			ApplySubprojData(task, params)
		Next
	End Sub

	''' <summary>
	''' These three overloads only forward to the Project wrapper, so the walk above selects the
	''' copy by argument type.
	''' </summary>
	Private Sub ApplySubprojData(ByVal proj As Project, ByVal task As MSP.Task, ByVal subprojTask As MSP.Task)
		proj.CopyTaskFields(task, subprojTask)
	End Sub

	Private Sub ApplySubprojData(ByVal proj As Project, ByVal res As MSP.Resource, ByVal subprojectRes As MSP.Resource)
		proj.CopyResFields(res, subprojectRes)
	End Sub

	Private Sub ApplySubprojData(ByVal proj As Project, ByVal assn As MSP.Assignment, ByVal subprojectAssn As MSP.Assignment)
		proj.CopyAssnFields(assn, subprojectAssn)
	End Sub

	''' <summary>
	''' Replaces each of the fifteen characters listed below with "_" and cuts the result to 200
	''' characters, so a 250-character name keeps its first 200.
	''' </summary>
	Private Function ReplaceIllegalCharactersInProjName(ByVal projName As String) As String

	    Dim result As String

		Dim illegalChars As String = Chr(46) & Chr(40) & Chr(41) & Chr(92) & Chr(34) & Chr(47) & Chr(58) & Chr(59) & Chr(124) & Chr(63) & Chr(39) & Chr(60) & Chr(62) & Chr(42) & Chr(35)

		result = projName
		For Each c As Char In illegalChars
			result = result.Replace(c, "_"c)
		Next

        result = Mid(result, 1, 200)

		Return result
	End Function

	' Не активно
	Private Sub CreateSubProjects(ByVal proj As String)
		' Depth-first batch creation over rows of the file named proj, starting at the active
		' cell: each leaf row gets a subproject, -1 from CreateSubProject stops the walk and 1
		' moves the selection up one row. Subproject rows are expanded and walked recursively
		' under the row's name, and the walk ends at a row of another project or with no task.
		Do Until PPInterop.application.ActiveCell.Task Is Nothing
			If proj <> PPInterop.application.ActiveCell.Task.Project Then Exit Do
			' Leaf rows and subproject rows are handled; plain summaries are only stepped over.
			If Not PPInterop.application.ActiveCell.Task.Summary Or PPInterop.application.ActiveCell.Task.Subproject <> "" Then
				If PPInterop.application.ActiveCell.Task.Subproject = "" Then
					Select Case CreateSubProject(True)
						Case -1 : Exit Do
						Case 1 : CType(PPInterop.application, MSP._MSProject).SelectCellUp()
					End Select
				End If
				If PPInterop.application.ActiveCell.Task.Subproject <> "" Then
					Dim task As String
					task = PPInterop.application.ActiveCell.Task.Name
					PPInterop.application.ActiveCell.Task.OutlineShowSubTasks()
					CType(PPInterop.application, MSP._MSProject).SelectCellDown()
					CreateSubProjects(task)
				Else
					CType(PPInterop.application, MSP._MSProject).SelectCellDown()
				End If
			Else
				CType(PPInterop.application, MSP._MSProject).SelectCellDown()
			End If
		Loop
	End Sub

    ''' <summary>
    ''' Batch creation needs a server connection; AutoCreate stays True afterwards until one of the
    ''' other create buttons resets it.
    ''' </summary>
    Private Sub AutoCreateButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Dim calc As MSP.PjCalculation = PPInterop.application.Calculation
        Dim disPlWizard As Boolean = PPInterop.application.DisplayPlanningWizard
        Try
            If psiinterop.PSI.PROJECT_SERVER_URI = String.Empty Then
                MsgBox(My.Resources.messages.MSP_connection_necessary_for_this_action)
                Exit Sub
            End If
            PPInterop.application.Calculation = MSP.PjCalculation.pjManual
            PPInterop.application.DisplayPlanningWizard = False
            AutoCreate = True
            ' The walk starts from the first row of the active project.
            CType(PPInterop.application, MSP._MSProject).SelectBeginning()
            CreateSubProjects(PPInterop.application.ActiveProject.Name)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
        PPInterop.application.Calculation = calc
        PPInterop.application.DisplayPlanningWizard = disPlWizard
    End Sub

	''' <summary>
	''' Creates a subproject for a selected leaf task that isn't itself a subproject, after the
	''' license limit check.
	''' </summary>
	Private Sub CreProjButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
		Dim SrcTask As MSP.Task
		SrcTask = Nothing
		Try
			SrcTask = PPInterop.application.ActiveCell.Task
		Catch
		End Try

		If SrcTask Is Nothing OrElse SrcTask.Summary OrElse _
				Not String.IsNullOrEmpty(SrcTask.Subproject) Then Exit Sub

		If LicenseRestrictions.TaskLimitExceeded(True) Then Exit Sub

		Dim calc As MSP.PjCalculation = PPInterop.application.Calculation
		Dim disPlWizard As Boolean = PPInterop.application.DisplayPlanningWizard
		Try
			If PPInterop.application.Projects.Count = 0 Then Exit Sub

            ' On a server a project listed in TP_Events.savingProjNames is refused with a message.
            If psiinterop.PSI.PROJECT_SERVER_URI <> "" AndAlso TP_Events.savingProjNames.Contains(PPInterop.application.ActiveProject.Name) Then
                MsgBox(My.Resources.messages.TPUpDown_master)
                Exit Sub
            End If

            ' A project never saved, with no file locally or of the unsaved type on a server, must
            ' be saved first, with the recalculation prompt off during that save. Creation
            ' proceeds when no save was needed or the project reports itself saved, so answering
            ' No or a failed save ends here.
            Dim bSaveActiveProjectBeforeCreateSubproject As Boolean = False
            If psiinterop.PSI.PROJECT_SERVER_URI = "" Then
                bSaveActiveProjectBeforeCreateSubproject = Not System.IO.File.Exists(PPInterop.application.ActiveProject.FullName)
            Else
                bSaveActiveProjectBeforeCreateSubproject = PPInterop.application.ActiveProject.Type = MSP.PjProjectType.pjProjectTypeUnsaved
            End If
            If bSaveActiveProjectBeforeCreateSubproject AndAlso MsgBox(My.Resources.messages.Save_project_before_create_sub, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' If this code is called on an opened project, this must be changed
                DALREBEX_Handlers.PromtForProjectRecalculate = False
                PPInterop.application.FileSave()
                DALREBEX_Handlers.PromtForProjectRecalculate = True
            End If
            If Not bSaveActiveProjectBeforeCreateSubproject Or PPInterop.application.ActiveProject.Saved Then

				PPInterop.application.Calculation = MSP.PjCalculation.pjManual
				PPInterop.application.DisplayPlanningWizard = False
				AutoCreate = False

                CreateSubProject(True)
            End If

        Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try
		PPInterop.application.Calculation = calc
		PPInterop.application.DisplayPlanningWizard = disPlWizard
	End Sub

	''' <summary>
	''' Creates a task group; a project without a path is saved with SaveAs if the user agrees. The
	''' selected task must be a leaf and not a subproject, otherwise a hint naming the template
	''' field and folder is shown.
	''' </summary>
	Private Sub CreTasksGrpButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Dim CreateTaskGroupPrj As Boolean = False

        If Not PPInterop.application.ActiveProject Is Nothing Then
            If PPInterop.application.ActiveProject.Path Is Nothing Then
                If System.Windows.Forms.MessageBox.Show(My.Resources.messages.Save_project_before, "!", System.Windows.Forms.MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                    CreateTaskGroupPrj = True
                    PPInterop.application.ActiveProject.SaveAs()
                End If
            Else
                CreateTaskGroupPrj = True
            End If

            If CreateTaskGroupPrj Then
                Dim SrcTask As MSP.Task
                SrcTask = Nothing
                Try
                    SrcTask = PPInterop.application.ActiveCell.Task
                Catch
                End Try

                If SrcTask Is Nothing OrElse SrcTask.Summary OrElse _
                        Not String.IsNullOrEmpty(SrcTask.Subproject) Then
                    MsgBox(String.Format(My.Resources.messages.AddTaskGroup_info, SM.cfTemplate, SM.TemplatesLocation))
                    Exit Sub
                End If

                Dim calc As MSP.PjCalculation = PPInterop.application.Calculation
                Dim disPlWizard As Boolean = PPInterop.application.DisplayPlanningWizard
                Try
                    If PPInterop.application.Projects.Count = 0 Then Exit Sub

                    PPInterop.application.Calculation = MSP.PjCalculation.pjManual
                    PPInterop.application.DisplayPlanningWizard = False
                    AutoCreate = False
                    CreateSubProject(False)
                Catch ex As Exception
                    Misc.ShowExtError("", ex.ToString)
                End Try
                PPInterop.application.Calculation = calc
                PPInterop.application.DisplayPlanningWizard = disPlWizard
            End If
        End If
    End Sub

    ''' <summary>
    ''' Обновляет вспомогательные показатели (поля), которые руизтся из MSP на сервер для CardsPageGantt
    ''' (их редактирует пользователь в Project Server). Значения этих полей сначала извлекаются из MSP
    ''' </summary>
    ''' <param name="cbDescr"></param>
    Private Sub UpdateProjectCardsButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not PPInterop.application.ActiveProject Is Nothing Then
            Try
                Dim cfList As New List(Of TaskToProjFields)
                ' The field list takes its values from the active project's summary; navigation
                ' starts at the first row, and DoEPS walks the project under its file name without
                ' extension, which is the Project value of its own rows.
                CreFieldsList(SM.TaskCustomFields, SM.CustomFields, cfList)

                ' при обходе начинаем сначала
                CType(PPInterop.application, MSP._MSProject).SelectBeginning()

                DoEPS(IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name), cfList)
            Catch ex As Exception
                Misc.ShowExtError("", ex.ToString)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Рекурсивная функция обновления вспомогательных показателей (полей)
    ''' </summary>
    ''' <param name="proj"></param>
    ''' <param name="cfList"></param>
    ''' <param name="eps"></param>
    ''' <param name="resp"></param>
    Private Sub DoEPS(ByVal proj As String, ByVal cfList As List(Of TaskToProjFields), Optional ByVal eps As String = "", _
    Optional ByVal resp As String = "")
        Dim tsk As MSP.Task = Nothing
        Dim tskPrj, tskEPS, tskResp As String
        Dim tList As New List(Of TaskToProjFields)

        ' Each pass handles the active row; the loop ends at a row with no task or one from
        ' another file, which is how a recursive call hands control back to its caller's loop at
        ' the first row after the subproject.
        Do
            Try
                tsk = PPInterop.application.ActiveCell.Task
            Catch
                tsk = Nothing
            End Try

            If tsk Is Nothing OrElse tsk.Project <> proj Then Exit Do

            ' For a subproject row, EPS and responsible values are inherited from the caller or
            ' taken from the row's task fields and written into its project fields. Each list
            ' entry is cloned so a value found here doesn't change the caller's entry, filled from
            ' the row's task field when empty, and written to the project field.
            If tsk.Subproject <> "" Then
                'Рассматриваем выделенную задачу как подпроект
                'Переходим в подпроект
                tskPrj = IO.Path.GetFileNameWithoutExtension(tsk.Subproject)
                tskEPS = eps
                tskResp = resp

                If tskEPS = "" And SM.cfTaskEPS <> String.Empty Then tskEPS = tsk.GetField(SM.TaskEPSFieldId)
                If tskEPS <> "" And SM.cfProjEPS <> String.Empty Then PPInterop.SetTaskField(tsk, SM.cfProjEPS, SM.ProjEPSFieldId, tskEPS)
                If tskResp = "" And SM.cfTaskResp <> String.Empty Then tskResp = tsk.GetField(SM.TaskRespFieldId)
                If tskResp <> "" And SM.cfProjResp <> String.Empty Then PPInterop.SetTaskField(tsk, SM.cfProjResp, SM.ProjRespFieldId, tskResp)

                Dim PrjTaskField As TaskToProjFields

                For Each taskToProjField As TaskToProjFields In cfList
                    PrjTaskField = taskToProjField.Clone
                    If PrjTaskField.FieldValue = "" And Not PrjTaskField.tFieldId = 0 Then PrjTaskField.FieldValue = tsk.GetField(PrjTaskField.tFieldId)
                    If PrjTaskField.FieldValue <> "" And Not PrjTaskField.pFieldId = 0 Then PPInterop.SetTaskField(tsk, PrjTaskField.pFiledName, PrjTaskField.pFieldId, PrjTaskField.FieldValue)
                    tList.Add(PrjTaskField)
                Next

                ' Выводим подпроект в план и осуществляем переход на первую задачу
                tsk.OutlineShowSubTasks()
                CType(PPInterop.application, MSP._MSProject).SelectCellDown()
                DoEPS(tskPrj, tList, tskEPS, tskResp)
            Else
                If tsk.Summary Then
                    tsk.OutlineShowSubTasks()
                End If
                CType(PPInterop.application, MSP._MSProject).SelectCellDown()
            End If

        Loop
    End Sub

    ''' <summary>
    ''' Like CopyFieldsInList, but keeps names and ids in TaskToProjFields entries with the project
    ''' summary's value; every pair is added even with an invalid name, and False is returned after
    ''' a message when any name was invalid.
    ''' </summary>
    Private Function CreFieldsList(ByVal taskCustomFiledsToCopy As String, ByVal projCustomFiledsToCopy As String, ByVal cfList As List(Of TaskToProjFields)) As Boolean
        Dim result As Boolean = False

        Dim taskCFCopy, projCFCopy As String
        taskCFCopy = taskCustomFiledsToCopy
        projCFCopy = projCustomFiledsToCopy

        If Not projCFCopy = String.Empty Then
            Dim invalidFieldNames As String = String.Empty
            Dim prjTFields As TaskToProjFields
            Dim projFieldName As String = String.Empty
            Dim taskFieldName As String = String.Empty
            Dim emptyStr As String = String.Empty

            Do Until projCFCopy = String.Empty
                prjTFields = New TaskToProjFields
                prjTFields.pFieldId = CustFieldIdGet(projCFCopy, projFieldName, invalidFieldNames)
                prjTFields.tFieldId = CustFieldIdGet(taskCFCopy, taskFieldName, invalidFieldNames)
                prjTFields.tFiledName = taskFieldName
                prjTFields.pFiledName = projFieldName
                ' An invalid name leaves the id 0: it is reported below and skipped by DoEPS.
                If prjTFields.pFieldId <> 0 Then prjTFields.FieldValue = PPInterop.application.ActiveProject.ProjectSummaryTask.GetField(prjTFields.pFieldId)
                cfList.Add(prjTFields)
            Loop

            If invalidFieldNames <> "" Then
                MsgBox(My.Resources.messages.invalidFieldNames & Mid(invalidFieldNames, 1, invalidFieldNames.Length - 1))
                Exit Function
            End If
        End If

        result = True

        CreFieldsList = result
    End Function

    ''' <summary>
    ''' Служебный класс для создания списка полей, которые связывают поля задач с полями проекта
    ''' </summary>
    Private Class TaskToProjFields
        Friend tFieldId, pFieldId As MSP.PjField
        Friend tFiledName, pFiledName As String
        Friend FieldValue As String = String.Empty
        ''' <summary>
        ''' Field-by-field copy, so DoEPS can change FieldValue for one subproject without touching
        ''' the caller's list.
        ''' </summary>
        Public Function Clone() As TaskToProjFields
            Dim _clon As New TaskToProjFields

            _clon.tFieldId = tFieldId
            _clon.pFieldId = pFieldId
            _clon.tFiledName = tFiledName
            _clon.pFiledName = pFiledName
            _clon.FieldValue = FieldValue

            Return _clon
        End Function
    End Class

    ''' <summary>
    ''' Names of master documents in which a subproject was created while a server was set; shared
    ''' by all instances, each name added once.
    ''' </summary>
    Friend Shared projectsWithSubProjsNewlyCreated As New List(Of String)

    Friend Sub AddButtons(ByVal toolbar As ToolbarManager)
        CallbackRegistrator.RegisterCallback("TP_BTN_CRETASKSGROUP", New CallbackRegistrator.Callback(AddressOf CreTasksGrpButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_CRESUBPROJ", New CallbackRegistrator.Callback(AddressOf CreProjButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_UNDOSUBPROJ", New CallbackRegistrator.Callback(AddressOf UndoButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_RECALCSUBTASKS", New CallbackRegistrator.Callback(AddressOf RecalcSelectedTaskButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_ADDLINKS", New CallbackRegistrator.Callback(AddressOf AddLinksButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_DELLINKS", New CallbackRegistrator.Callback(AddressOf DelLinksButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_OPENSUBPROJ", New CallbackRegistrator.Callback(AddressOf OpenSubprojButtonClick), False, False)

    End Sub

    Friend Sub AddButtons_UpdateProjectCards(ByVal toolbar As ToolbarManager)
        CallbackRegistrator.RegisterCallback("TP_BTN_UPDPRJCARD", New CallbackRegistrator.Callback(AddressOf UpdateProjectCardsButtonClick), False, False)

    End Sub

    ' Открыть подпроект
	Private Sub OpenSubprojButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
		' Opens the file named in the row's Subproject field; a COM error during that open is
		' reported as "not a subproject".
		Try
			If PPInterop.application.ActiveCell.Task Is Nothing Then Exit Sub
			If PPInterop.application.ActiveCell.Task.Subproject = "" Then
				MsgBox(My.Resources.messages.This_is_not_subproject)
				Exit Sub
			End If
			CType(PPInterop.application, MSP._MSProject).FileOpenEx(PPInterop.application.ActiveCell.Task.Subproject)
		Catch exc As System.Runtime.InteropServices.COMException
            MsgBox(My.Resources.messages.This_is_not_subproject)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Registers both sets of buttons and always reports success.
    ''' </summary>
    Public Overrides Function Init() As Boolean

        Me.AddButtons(PPInterop.toolbar)
        Me.AddButtons_UpdateProjectCards(PPInterop.toolbar)

        Init = True
    End Function

	Public Overrides ReadOnly Property Name() As String
		Get
			Return "Планирование сверху-вниз"
		End Get
	End Property
End Class
