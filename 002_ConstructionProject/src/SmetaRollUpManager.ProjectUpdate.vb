' Pushes rolled-up estimate data into the open Microsoft Project plan and lets the user insert
' tasks from the project task grid. The toolbar handler has two paths. With rollup data it writes
' costs, work, names and ML values task by task, then re-aggregates. Without it,
' FullyLoadedSmetaUpdate builds estimate tasks from the loaded documents. Both paths end by
' reloading wgProject. The context menu handlers map the selected grid cell's TaskID to a CurPj
' task by UniqueID and add a sibling task above or below it, in both the plan and the grid. Each
' handler that edits the plan switches DALREBEX_Handlers.AsgBeforeChangeEventAllow off while it
' edits, and back on only if it was on before.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports WinFrame.WinGrid
Imports Microsoft.Office.Interop
Imports MSP = Microsoft.Office.Interop.MSProject
Imports PsiInterfaces.ScheduleAdmin

Partial Friend Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

#Region "Project Xml variables"

#End Region

#Region "Project Update handlers"

    ''' <summary>
    ''' Main entry for the project update; the branch is chosen by whether RollUpTasksDS is loaded.
    ''' </summary>
    Private Sub tsbUpadatePj_Click(sender As Object, e As EventArgs) Handles tsbUpadatePj.Click
        ' The flag's previous value is kept so that it is only re-enabled if this handler disabled
        ' it; a caller that had it off leaves it off.
        Dim _pmhLocal As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        If RollUpTasksDS IsNot Nothing Then
            For Each r In RollUpTasksDS.RollUpTaskInfo
                ' Each rollup row is matched to a plan task through pjTaskUID, read as a task
                ' UniqueID.
                Dim T = CurPj.Tasks.UniqueID(r.pjTaskUID)
                ' CheckInStr checks Text29 against the comma-separated codes; tasks of any other
                ' kind are left untouched.
                If CheckInStr("CON,СМР,БМР", T.Text29) Then
                    ' Assignments with Flag20 set are treated as the estimate assignment. It is
                    ' used only if exactly one exists; with zero or several, only the task fields
                    ' below are written.
                    Dim SmetaAsg = From a As MSP.Assignment In T.Assignments Where a.Flag20
                    Dim SmetaAssignment As MSP.Assignment = Nothing
                    If SmetaAsg.Count = 1 Then
                        SmetaAssignment = SmetaAsg.First
                    End If
                    'Обновляем структуру
                    If Smeta.ARPSDoc.DocSettings.SmetaType = Smeta.ESmetaType._OUT Then
                        ' For the _OUT estimate type, Cost3 holds the unit price and Cost8 the
                        ' total. Setting Flag15 locks the task. Totals within 0.00001 count as
                        ' equal, and FV of zero or less is skipped so the division cannot fail.
                        ' Example: Cost 1200 and FV 30 give Cost3 = 40 and Cost8 = 1200.
                        If (Not T.Flag15) AndAlso (Math.Abs(T.Cost8 - r.Cost) > 0.00001) AndAlso r.FV > 0 Then 'ЗП по результатам
                            T.Cost3 = r.Cost / r.FV
                            T.Cost8 = r.Cost
                            If SmetaAssignment IsNot Nothing Then
                                SmetaAssignment.Cost3 = T.Cost3
                                SmetaAssignment.Cost8 = T.Cost8
                                ' The same assignment is fetched again through its resource, so
                                ' the resource-side view gets the values too. Each field is
                                ' written only when it differs, which avoids needless change
                                ' events.
                                Dim SmetaAsgResourceAsg = SmetaAssignment.Resource.Assignments(SmetaAssignment.UniqueID)
                                If Not SmetaAssignment.Cost3.Equals(SmetaAsgResourceAsg.Cost3) Then
                                    SmetaAsgResourceAsg.Cost3 = SmetaAssignment.Cost3
                                End If
                                If Not SmetaAssignment.Cost8.Equals(SmetaAsgResourceAsg.Cost8) Then
                                    SmetaAsgResourceAsg.Cost8 = SmetaAssignment.Cost8
                                End If
                            End If
                        End If
                    Else
                        ' For other estimate types the same rules apply to Cost2 (unit) and Cost5
                        ' (total), with Flag14 as the lock.
                        If (Not T.Flag14) AndAlso (Math.Abs(T.Cost5 - r.Cost) > 0.00001) AndAlso r.FV > 0 Then 'ЗП по результатам
                            T.Cost2 = r.Cost / r.FV
                            T.Cost5 = r.Cost
                            If SmetaAssignment IsNot Nothing Then
                                SmetaAssignment.Cost2 = T.Cost2
                                SmetaAssignment.Cost5 = T.Cost5
                                Dim SmetaAsgResourceAsg = SmetaAssignment.Resource.Assignments(SmetaAssignment.UniqueID)
                                If Not SmetaAssignment.Cost2.Equals(SmetaAsgResourceAsg.Cost2) Then
                                    SmetaAsgResourceAsg.Cost2 = SmetaAssignment.Cost2
                                End If
                                If Not SmetaAssignment.Cost5.Equals(SmetaAsgResourceAsg.Cost5) Then
                                    SmetaAsgResourceAsg.Cost5 = SmetaAssignment.Cost5
                                End If
                            End If
                        End If
                    End If

                    'Если задача обновлена, будем обновлять поля свойств
                    If Not (r.RolledUP) Then
                        'ЗП по нормам не обновляем. Обновляем Фактические объемы
                        If (SmetaAssignment IsNot Nothing) AndAlso (Math.Abs(SmetaAssignment.Work - 60 * r.FV) > 0.00001) AndAlso (60 * r.FV > SmetaAssignment.ActualWork) Then 'ЗП по результатам
                            'Обновляем объемы
                            SmetaAssignment.Work = 60 * r.FV
                            ' Work is set to 60 × FV (FV 2.5 gives 150) only when it differs and
                            ' stays above ActualWork, so work never drops below what is already
                            ' recorded. Number20 mirrors FV only when that change is made.
                            T.Number20 = r.FV
                        End If

                        ' Forbidden characters in the estimate name become spaces. The name is
                        ' compared ignoring case, so a difference in case alone does not rename
                        ' the task.
                        Dim Sm_name As String = ReplaceForbiddenSymbolsForTaskname(r.Name, " ")
                        If Not T.Name.Equals(Sm_name, StringComparison.CurrentCultureIgnoreCase) Then T.Name = Sm_name

                        '18032019 Свяжем колонку МЛ тоже (локальный костыль)
                        If Not T.Text30.Equals(r.ML, StringComparison.CurrentCultureIgnoreCase) Then
                            ' A failed write to Text30 is ignored, so the remaining tasks are
                            ' still updated.
                            Try
                                T.Text30 = r.ML
                            Catch ex As Exception

                            End Try

                        End If
                    End If
                End If
            Next

            '#2. Обновляем значения агрегации по структуре
            Dim PTs As New Dictionary(Of Guid, dsARPS)
            ' The UIDs of all rollup rows, including rows whose task was skipped above, are passed
            ' on for aggregation.
            Dim TIDs = RollUpTasksDS.RollUpTaskInfo.Select(Function(r) r.pjTaskUID).ToList

            ' PTs starts empty and is handed to GetSummaryResTable. The returned table is disposed
            ' when the Using block ends, after the rolled-up assignments are saved.
            Using SummaryResTable = GetSummaryResTable(TIDs, PTs)
                SaveResourceAssignmentsRolledUp(TIDs, True)
            End Using

            PTs = Nothing
        Else
            ' With no rollup data, the estimate tasks are rebuilt from the loaded documents
            ' instead.
            FullyLoadedSmetaUpdate()
        End If

        ' This restore does not run if an exception is thrown in the code above.
        If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

        'Перезаполним таблицу настроек задач
        TaskGridReLoad(wgProject)
    End Sub
#End Region
    ''' <summary>
    ''' Runs only if the document set has a DOCUMS row of type "8". Each estimate document, ordered
    ''' by DocNo, gets its plan task found or created and is then written to the plan by
    ''' ARPStoMSPsaver. Parent header tasks found on the way are collected in lst for the closing
    ''' pass.
    ''' </summary>
    Private Sub FullyLoadedSmetaUpdate()
        ' The query is deferred, so it is evaluated again each time it is used below.
        Dim ActualSD = From docum In Smeta.UASTS.STS_DataSet.DOCUMS Where docum.TIP = "8"
        If ActualSD.Any Then
            Dim lst As New List(Of MSP.Task)
            ' _docs(i) and _docs.Count enumerate the sorted sequence again on each use.
            Dim _docs As IOrderedEnumerable(Of Smeta.ARPSDoc) = Smeta.UASTS.STS_doc.OrderBy(Function(d) d.DocNo)

            For i As Integer = 0 To _docs.Count - 1
                ' DoEvents keeps the form responsive and lets the progress text repaint between
                ' documents.
                System.Windows.Forms.Application.DoEvents()
                DALREBEX_Main.ShowProgress(String.Format("Обновление локальной сметы {0} из {1}", i + 1, _docs.Count))

                ' A null result means the document has no task in the plan yet, so one is placed
                ' below.
                Dim NewSmetaPjTask As MSP.Task = Smeta.UASTS.GetUPlevelTask(CurPj, _docs(i))
                If NewSmetaPjTask Is Nothing Then
                    '1.1 изначально проверим, есть ли задача-заголовок в проекте за которой уже числится созданная задача
                    Dim STWtask As MSP.Task = Nothing
                    ' A parent header is found when Text19 equals the document's upper-cased
                    ' parent ID; the first match wins. lst keeps each header once for the
                    ' deactivation pass at the end.
                    For Each task As MSP.Task In CurPj.Tasks
                        If task IsNot Nothing Then
                            If task.Text19.Equals(_docs(i).UASTS_DOCUMS_ParetntID.ToString().ToUpper) Then
                                STWtask = task
                                If lst.Contains(STWtask) Then
                                    Exit For
                                Else
                                    lst.Add(STWtask)
                                    Exit For
                                End If
                            End If
                        End If
                    Next

                    ' With no parent header, one is created, but only when exactly one work
                    ' summary exists: outline level 1, Text18 "7", Text29 "Работа", and passing
                    ' the two listed checks.
                    If STWtask Is Nothing Then
                        Dim PjSummaries = From t As MSP.Task In CurPj.Tasks Where SmartCore.Extensions.TaskExtension.TaskExists(t) = False AndAlso SmartCore.Auxiliary.PrMSP.SummaryIsActual(t) AndAlso t.Summary AndAlso t.OutlineLevel = 1 AndAlso t.Text18 = "7" AndAlso t.Text29 = "Работа"

                        If (PjSummaries.Count = 1) Then
                            Dim LastTaswWithinSummary = PPInterop.GetLastTaskWithinSummary(PjSummaries(0))

                            Dim __index As Integer = i
                            ' i is copied so the lambda reads a fixed index. A DOCUMS row must
                            ' match both the document ID and the parent ID, ignoring case.
                            Dim SmDocs = ActualSD.Where(Function(docum) docum.ID.Equals(_docs(__index).UASTS_DOCUMS_ID.ToString(), StringComparison.OrdinalIgnoreCase) AndAlso docum.IDPARENT.Equals(_docs(__index).UASTS_DOCUMS_ParetntID.ToString(), StringComparison.OrdinalIgnoreCase))

                            If LastTaswWithinSummary IsNot Nothing AndAlso SmDocs.Any Then
                                ' Tasks.Add inserts at the given ID, so ID + 1 puts the new header
                                ' right after the summary's last task, one outline level below the
                                ' summary.
                                LastTaswWithinSummary = CurPj.Tasks.Add(ReplaceForbiddenSymbolsForTaskname(SmDocs(0).NAMED, " "), LastTaswWithinSummary.ID + 1)
                                LastTaswWithinSummary.OutlineLevel = PjSummaries(0).OutlineLevel + 1

                                LastTaswWithinSummary.Text19 = SmDocs(0).ID.ToUpper()
                                LastTaswWithinSummary.Text18 = "8"
                                LastTaswWithinSummary.Text23 = "DOCUMS"

                                ' The document's own task goes right after the new header, one
                                ' level deeper, so it becomes the header's child.
                                NewSmetaPjTask = CurPj.Tasks.Add(_docs(i).DocNo, LastTaswWithinSummary.ID + 1)
                                NewSmetaPjTask.OutlineLevel = LastTaswWithinSummary.OutlineLevel + 1
                            End If
                        End If
                    Else
                        ' Documents with a smaller or equal DocName are listed, so the
                        ' current document is included.
                        Dim preds = _docs.Where(Function(nso) nso.DocDescr.DocName <= _docs(i).DocDescr.DocName).OrderBy(Function(nso) nso.DocDescr.DocName)
                        ' Siblings are ordered by DocName and the current document's position
                        ' among them is found. That position decides where its task goes.
                        For ii As Integer = 0 To preds.Count - 1
                            If preds(ii).UASTS_DOCUMS_ID = _docs(i).UASTS_DOCUMS_ID Then
                                If ii = 0 Then
                                    ' The first sibling goes directly after the parent header, one
                                    ' level deeper.
                                    NewSmetaPjTask = CurPj.Tasks.Add(preds(ii).DocNo, STWtask.ID + 1)
                                    NewSmetaPjTask.OutlineLevel = STWtask.OutlineLevel + 1
                                Else
                                    ' Later siblings follow the last task under the previous
                                    ' sibling's task, at that sibling's level. If the previous
                                    ' sibling has no task, they go after the last task under the
                                    ' header.
                                    Dim NewSmetaSumPjTask As MSP.Task = Smeta.UASTS.GetUPlevelTask(CurPj, preds(ii - 1))
                                    If NewSmetaSumPjTask IsNot Nothing Then
                                        NewSmetaPjTask = CurPj.Tasks.Add(preds(ii).DocNo, PPInterop.GetLastTaskWithinSummary(NewSmetaSumPjTask).ID + 1)
                                        NewSmetaPjTask.OutlineLevel = NewSmetaSumPjTask.OutlineLevel
                                    Else
                                        NewSmetaPjTask = CurPj.Tasks.Add(preds(ii).DocNo, PPInterop.GetLastTaskWithinSummary(STWtask).ID + 1)
                                        NewSmetaPjTask.OutlineLevel = STWtask.OutlineLevel + 1
                                    End If
                                End If
                            End If
                        Next
                    End If
                    ' The new task is tagged with the document ID, its type and "DOCUMS"; this is
                    ' the tagging a later pass uses to match a task to its document.
                    If NewSmetaPjTask IsNot Nothing Then
                        NewSmetaPjTask.Text19 = _docs(i).UASTS_DOCUMS_ID.ToString().ToUpper()
                        NewSmetaPjTask.Text18 = _docs(i).UASTS_DOCUMS_TIP
                        NewSmetaPjTask.Text23 = "DOCUMS"
                    End If
                End If

                ' The saver runs for every document, whether its task was found or created; with
                ' none, it adds the estimate at the end of the project.
                Dim saver = New Smeta.ARPStoMSPsaver(_docs(i), CurPj, NewSmetaPjTask)
                saver.SaveToMSP()
            Next

            'If Documents are already added - then we will disable performing tasks (not SR - PROPUSK)
            For Each STWtask As MSP.Task In lst
                ' Only direct children of the collected headers are checked. A child qualifies
                ' when it is an active summary whose Text19 parses as a GUID matching a loaded
                ' document.
                For Each task As MSP.Task In STWtask.OutlineChildren
                    Dim f As Boolean = Not (task Is Nothing) AndAlso task.Active AndAlso task.Summary AndAlso Guid.TryParse(task.Text19, Nothing)
                    If f AndAlso Smeta.UASTS.STS_doc.Where(Function(d) d.UASTS_DOCUMS_ID = New Guid(task.Text19)).Any Then
                        task.Active = False
                    End If
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Decides whether the task context menu may open. Only a cell in the top-level grid whose row
    ''' maps to an existing task is considered.
    ''' </summary>
    Private Sub CtxMenuPjTasks_Opening(sender As Object, e As CancelEventArgs) Handles CtxMenuPjTasks.Opening
        Try
            Dim gr As GridRow = Nothing
            Dim gc As GridCell = Nothing
            If wgProject.SelectedElements.Count > 0 Then
                gc = TryCast(wgProject.SelectedElements(0), GridCell)
                If gc IsNot Nothing Then
                    If Not gc.Grid.IsNested Then gr = gc.ParentRow
                End If
            End If

            If gr IsNot Nothing Then
                ' The row's TaskID cell holds the task UniqueID, not its position ID.
                Dim tid As Long = gr.GetCellValue(TaskID)
                Dim t = CurPj.Tasks.UniqueID(tid)
                If t IsNot Nothing Then
                    ' Only the TaskName column shows items 0 and 1. Any other column cancels the
                    ' menu. If no row or task was found, the menu opens unchanged.
                    Select Case gc.ParentColumn.DataPropertyName
                        Case "TaskName"
                            CtxMenuPjTasks.Items(0).Visible = True
                            CtxMenuPjTasks.Items(1).Visible = True
                        Case Else
                            e.Cancel = True
                    End Select
                End If
            End If
        Catch ex As Exception
            MsgBox(String.Format(My.Resources.DALREBEXLoc_strings.cm_SMR_ex, vbCrLf, ex.Message, ex.StackTrace))
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Adds a new task directly above the selected one, in both the plan and the grid.
    ''' </summary>
    Private Sub AboveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboveToolStripMenuItem.Click
        Dim _pmhLocal As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        Try
            Dim gr As GridRow = Nothing
            Dim gc As GridCell = Nothing
            If wgProject.SelectedElements.Count > 0 Then
                gc = TryCast(wgProject.SelectedElements(0), GridCell)
                If gc IsNot Nothing Then
                    If Not gc.Grid.IsNested Then gr = gc.ParentRow
                End If
            End If

            If gr IsNot Nothing Then
                Dim tid As Long = gr.GetCellValue(TaskID)
                Dim t = CurPj.Tasks.UniqueID(tid)
                If t IsNot Nothing Then
                    ' Event handling is suspended before Tasks.Add and restored before the grid
                    ' refresh. The catch block also restores it.
                    If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

                    ' Tasks.Add at t.ID places the new task before t. It copies t's Text29 kind
                    ' and starts with Number20 = 1, which is also shown as FValue.
                    Dim newTask As MSP.Task = CurPj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, t.ID)
                    newTask.Text29 = t.Text29
                    newTask.Number20 = 1

                    Dim grNew As GridRow = wgProject.NewRow
                    grNew.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                    grNew.SetCellValue(TaskID, newTask.UniqueID)
                    grNew.SetCellValue(FValue, newTask.Number20)

                    ' Rows inside a group go into the parent row's NestedRows. Top-level rows go
                    ' into wgProject.Rows, at the selected row's index so the new row lands above
                    ' it.
                    If gc.ParentRow.ParentRow IsNot Nothing Then
                        gc.ParentRow.ParentRow.NestedRows.Insert(gc.ParentRow.Index, grNew)
                    Else
                        wgProject.Rows.Insert(gc.ParentRow.Index, grNew)
                    End If

                    If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

                    TaskGridRefresh(wgProject, CurPj)
                End If
            End If
        Catch ex As Exception
            If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            MsgBox(String.Format(My.Resources.DALREBEXLoc_strings.cm_SMR_ex, vbCrLf, ex.Message, ex.StackTrace))
        End Try

    End Sub

    ''' <summary>
    ''' Adds a new task directly below the selected one. The selected row must sit under a parent
    ''' row.
    ''' </summary>
    Private Sub BelowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelowToolStripMenuItem.Click
        Dim _pmhLocal As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        Try
            Dim gr As GridRow = Nothing
            Dim gc As GridCell = Nothing
            If wgProject.SelectedElements.Count > 0 Then
                gc = TryCast(wgProject.SelectedElements(0), GridCell)
                If gc IsNot Nothing Then
                    If Not gc.Grid.IsNested Then gr = gc.ParentRow
                End If
            End If

            If (gr IsNot Nothing) AndAlso (gc.ParentRow.ParentRow IsNot Nothing) Then
                Dim tid As Long = gr.GetCellValue(TaskID)
                Dim t = CurPj.Tasks.UniqueID(tid)
                If t IsNot Nothing Then
                    If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

                    ' t.ID + 1 places the new task right after t in the plan.
                    Dim newTask As MSP.Task = CurPj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, t.ID + 1)
                    newTask.Text29 = t.Text29
                    newTask.Number20 = 1

                    Dim grNew As GridRow = wgProject.NewRow
                    grNew.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                    grNew.SetCellValue(TaskID, newTask.UniqueID)
                    grNew.SetCellValue(FValue, newTask.Number20)

                    If gc.ParentRow.ParentRow IsNot Nothing Then
                        ' Index + 1 places the grid row under the selected row, matching its place
                        ' in the plan.
                        gc.ParentRow.ParentRow.NestedRows.Insert(gc.ParentRow.Index + 1, grNew)
                    Else
                        wgProject.Rows.Insert(gc.ParentRow.Index, grNew)
                    End If

                    If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

                    TaskGridRefresh(wgProject, CurPj)
                End If
            End If
        Catch ex As Exception
            If _pmhLocal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            MsgBox(String.Format(My.Resources.DALREBEXLoc_strings.cm_SMR_ex, vbCrLf, ex.Message, ex.StackTrace))
        End Try

    End Sub

End Class
