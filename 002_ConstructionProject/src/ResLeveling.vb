' Adds two toolbar commands to a Microsoft Project add-in module. One links tasks that share a
' leveling resource and overlap in time into finish-to-start chains. The other removes only the
' links the first one created. Each click handler checks for an active project and routes to
' AddLinks or DelLinks. AddLinks records every predecessor UniqueID it links in Text12 through
' TaskFields, and DelLinks reads that record back, so links made elsewhere are left in place.
Imports system.text.RegularExpressions
Imports Microsoft.VisualBasic.CompilerServices


Class ResLeveling
	Inherits TPModule
	
	' Дополнительные поля задачи
	Public Class TaskFields
		' связи
		Friend Shared Property RlPredecessors(ByVal t As Microsoft.Office.Interop.MSProject.Task) As String
			Get
				Return t.Text12
			End Get
			Set(ByVal value As String)
				' Setting appends rather than replaces, so assigning 12 and then 15 leaves
				' "12;15". To clear the list, code must write Text12 directly, as DelLinks does.
				If String.IsNullOrEmpty(t.Text12) 
					t.Text12 = value
				Else
					t.Text12 = String.Format("{0};{1}", t.Text12, value)
				End If
			End Set
		End Property
		' Ошибки
		Friend Shared Property RlError(ByVal t As Microsoft.Office.Interop.MSProject.Task) As String
			Get
				Return t.Text13
			End Get
			Set(ByVal value As String)
				t.Text13 = value
			End Set
		End Property
	End class
	
	''' <summary>
	''' Leveling priority is stored per resource in Number18 and converted with CInt, which rounds.
	''' The larger number wins when AddLinks picks a task's leveling resource.
	''' </summary>
	Public Class ResFields
		' приоритет выравнивания
		Friend Shared Property Prio(ByVal r As Microsoft.Office.Interop.MSProject.Resource) As Integer
			Get
				Return CInt(r.Number18)
			End Get
			Set(ByVal value As Integer)
				r.Number18 = value
			End Set
		End Property
	End class

	Private addLinksButton As Microsoft.Office.Core.CommandBarButton
	Private delLinksButton As Microsoft.Office.Core.CommandBarButton
	
	Friend Sub AddButtons(ByVal toolbar As ToolbarManager)
		CallbackRegistrator.RegisterCallback("TP_BTN_RL_ADDLINKS",	New CallbackRegistrator.Callback(AddressOf AddLinksButtonClick), False, False)
		CallbackRegistrator.RegisterCallback("TP_BTN_RL_DELLINKS",	New CallbackRegistrator.Callback(AddressOf DelLinksButtonClick), False, False)
	End Sub
	' Добавить связи
	Private Sub AddLinksButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
		Try
			If PPInterop.application.activeproject Is Nothing
				Return
			End If
			AddLinks(PPInterop.application.activeproject)
		Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try
	End Sub
	' Удаление связей
	Private Sub DelLinksButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
		Try
			If PPInterop.application.activeproject Is Nothing
				Return
			End If
			DelLinks(PPInterop.application.activeproject)
		Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try
	End Sub

	Private Sub AddLinks(ByVal Project As Microsoft.Office.Interop.MSProject.Project)
		Dim state As AppState = AppState.Disable(True, True, True)
		Try
			' Expands inserted subprojects first, so their subtasks are shown in the outline
			' before the scans below.
			For	Each	Tsk As	Microsoft.Office.Interop.MSProject.Task In Project.Tasks
				If 	Not(Tsk Is Nothing) AndAlso
						Not (String.IsNullOrEmpty(Tsk.Subproject)) Then
					Tsk.OutlineShowSubTasks()
				End If
			Next
			Dim skipAllDialog As Boolean = False
			' Runs three full passes, each ending with a recalculation, so tasks moved by one
			' pass's links can collide again and be linked in the next pass.
			For i As Int16 = 1 To 3
				' ресурсы с приоритетами
				Dim LevelResources As New PRJ.TasksDataTable
				
				For	Each	Tsk As	Microsoft.Office.Interop.MSProject.Task In Project.Tasks
					If 	Tsk Is Nothing													OrElse
						Tsk.Summary															Then
						Continue For
					End If
					Dim assCnt As Integer = Tsk.Assignments.Count
					If 	assCnt = 0 Then Continue For
					' The first task that already has predecessors triggers a single prompt for
					' the whole run. No aborts AddLinks, and the Finally still restores the
					' application state. Yes suppresses every later prompt in all passes.
					If 	Not(String.IsNullOrEmpty(Tsk.Predecessors)) AndAlso
							Not(skipAllDialog) Then
						Dim result As MsgBoxResult = MsgBox(My.Resources.Messages.ResLeveling_link, MsgBoxStyle.YesNo)
						If	result = MsgBoxResult.No	Then
							Return
						End If
						skipAllDialog = True
					End If
					' Picks the assignment whose resource has the highest Prio, breaking ties by
					' the lower resource ID. For example, Prio 3 followed by 5 gives pr = 2 > 0,
					' so the Prio 5 resource is chosen.
					Dim minAss As Microsoft.Office.Interop.MSProject.Assignment = Tsk.Assignments(1)
					Dim minRes As Microsoft.Office.Interop.MSProject.Resource = minAss.Resource
					For j As Integer = 2 To assCnt
						Dim ass As Microsoft.Office.Interop.MSProject.Assignment = Tsk.Assignments(j)
						Dim res As Microsoft.Office.Interop.MSProject.Resource = ass.Resource
						Dim pr As Integer = ResFields.Prio(res) - ResFields.Prio(minRes)
						If	pr > 0	Then
							minAss 	= ass
							minRes	= res
						ElseIf	pr = 0 AndAlso
								res.ID < minRes.ID	Then
							minAss 	= ass
							minRes	= res
						End	If
					Next
					Dim newRow As PRJ.TasksRow = LevelResources.NewTasksRow
					newRow.Uid       	= Tsk.UniqueID
					newRow.Id			= Tsk.ID
					newRow.Prio			= Tsk.Priority
					newRow.TaskStart 	= Tsk.Start
					newRow.Resource		= minRes.Name
					newRow.Task			= minAss.Task
					LevelResources.Rows.Add(newRow)
				Next
				
				Dim levelResView As DataView = LevelResources.DefaultView
				' Sorting by resource name and then by start puts each resource's tasks in time
				' order for the forward scan from row j.
				levelResView.Sort = "Resource, TaskStart"
				For j As Integer = 0 To levelResView.Count - 2
			
					Dim currNewRow As PRJ.TasksRow = levelResView(j).Row
					Dim Collision As	List(Of Microsoft.Office.Interop.MSProject.Task) =
														New List(Of Microsoft.Office.Interop.MSProject.Task)
					Dim jTsk  As Microsoft.Office.Interop.MSProject.Task = CType(currNewRow.Task, Microsoft.Office.Interop.MSProject.Task)
					
					' Because k starts at j, the current task is always the first collision. Each
					' later row with the same resource whose interval overlaps it is added in
					' start order.
					For k As Integer = j To levelResView.Count - 1
						Dim addNewRow As PRJ.TasksRow = levelResView(k).Row
						Dim kTsk  As Microsoft.Office.Interop.MSProject.Task = CType(addNewRow.Task, Microsoft.Office.Interop.MSProject.Task)
						If 	(currNewRow.Resource = addNewRow.Resource)					AndAlso
							(kTsk.Finish > jTsk.Start)									AndAlso
							(jTsk.Finish > kTsk.Start)										Then
							Collision.Add(kTsk)
						End If
					Next
					
					If 	Collision.Count > 1					Then
						' Links each collision to the one before it, walking backwards, so A, B, C
						' becomes C after B and B after A. A failure is stored on the row and in
						' the current task's error field, and the loop continues.
						For i1 As Integer = Collision.Count - 1 To 1 Step -1
							Try
								LinkTasks(Collision(i1), Collision(i1 - 1), Collision(i1 - 1).UniqueID)
							Catch ex As Exception
								currNewRow._Error = ex.Message
								TaskFields.RlError(CType(currNewRow.Task, Microsoft.Office.Interop.MSProject.Task)) = ex.Message
							End Try									
						Next	
					End	If
					Collision.Clear
				Next
				Project.Application.CalculateProject()
			Next

			
		Catch ex As Exception
			Misc.ShowExtError (ex.Message, ex.ToString)
		Finally
			AppState.Revert(state)
		End	Try
	End Sub

	''' <summary>
	''' Links prTsk as predecessor of Tsk only when the two are not yet linked and their intervals
	''' still overlap. It then appends prTskUid to Tsk's record so DelLinks can undo the link.
	''' </summary>
	Private Sub LinkTasks(Tsk As Microsoft.Office.Interop.MSProject.Task, prTsk As Microsoft.Office.Interop.MSProject.Task, prTskUid As Integer)
		Dim pTsk As Microsoft.Office.Interop.MSProject.Task = prTsk
		If Tsk Is Nothing OrElse pTsk Is Nothing Then Return
		If Tsk.PredecessorTasks.Cast(Of Object)().Select(Of Microsoft.Office.Interop.MSProject.Task)( 
							Function(_p) CType(_p, Microsoft.Office.Interop.MSProject.Task)).
							Where(Function(_p) _p.UniqueID = pTsk.UniqueID).Count = 0					AndAlso
			(pTsk.Finish > Tsk.Start)														AndAlso
														(Tsk.Finish > pTsk.Start)												Then
			Tsk.LinkPredecessors(pTsk)
			TaskFields.RlPredecessors(Tsk) = CStr(prTskUid)
		End If
	End Sub

	Private Sub DelLinks(ByVal Project As Microsoft.Office.Interop.MSProject.Project)
		Try
			Dim state As AppState = AppState.Disable(True, True, True)
			Dim TasksUids As New Dictionary(Of Integer, Microsoft.Office.Interop.MSProject.Task)
			For	Each	Tsk As	Microsoft.Office.Interop.MSProject.Task in Project.Tasks
				If Tsk Is Nothing
					Continue For
				End If
				TasksUids.Add(Tsk.UniqueID, Tsk)
			Next
			For	Each	Tsk As	Microsoft.Office.Interop.MSProject.Task in Project.Tasks
				If 	Tsk Is Nothing													OrElse
					Tsk.Summary															Then
					Continue For
				End If
				Dim predList As String = TaskFields.RlPredecessors(Tsk)
				If 	String.IsNullOrEmpty(predList)										Then
					Continue For
				End If
				Dim preds() As String = predList.Split(";"c)
				For Each pred As String In preds
					' A non-numeric entry throws here and ends the run for every task after this
					' one. An unknown UniqueID, from a predecessor since deleted, is skipped.
					Dim pTsk As Microsoft.Office.Interop.MSProject.Task = Nothing
					If Not TasksUids.TryGetValue(CInt(pred), pTsk) Then Continue For
					Try
						Tsk.UnlinkPredecessors(pTsk)
					Catch ex As Exception
						TaskFields.RlError(Tsk) = ex.Message
					End Try
				Next
				' Cleared directly because the RlPredecessors setter appends, which leaves the
				' record empty for the next AddLinks run.
				Tsk.Text12 = String.Empty
			Next
			AppState.Revert(state)
		Catch ex As Exception
			' On an unexpected failure, the saved state is not reverted; everything is re-enabled
			' instead.
			AppState.EnableAll
			Misc.ShowExtError (ex.Message, ex.ToString)
		End	Try
	End Sub

	Public Overrides Function Init() As Boolean
		AddButtons(PPInterop.toolbar)
		Return True
	End Function

	Public Overrides ReadOnly Property Name() As String
		Get
			Return "Выравнивание ресурсов"
		End Get
	End Property
End Class
