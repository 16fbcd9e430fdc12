' Turns cost-estimate data held in a SQL database into Microsoft Project tasks and publishes
' project dates and work back to the database. Init registers each toolbar handler with
' CallbackRegistrator. LoadStmToProjButtonClick builds an outline of tasks by recursing through
' AddSObjectChildren, AddSObjectSmetas and AddSTreeObject. These share a position counter and a
' key-to-task dictionary. Tasks are tied to rows through the Smeta field: a positive value is an
' estimate id and a negated value is a tree-node id. PublishMaster and PublishSmeta read that
' field back and push dates, custom fields and timephased subcontractor work through the
' stored-procedure adapter.
#Region " Imports "

Imports System.Data.SqlClient
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Interop
Imports System.IO
Imports UltraXLS

#End Region

Namespace Smeta

''' <summary>
''' Every handler opens its own adapter or command on the shared db connection and works on
''' PPInterop.application.ActiveProject. A handler therefore acts on whichever project is active
''' when its button is pressed.
''' </summary>
Friend Class SmetaSS

    Inherits TPModule

#Region " Declarations "

    Private localSmetaCardsButton As Microsoft.Office.Core.CommandBarButton
    Private stmButton As Microsoft.Office.Core.CommandBarButton
    Private loadStmToProj As Microsoft.Office.Core.CommandBarButton
    Private aprosLoadButton As Microsoft.Office.Core.CommandBarButton

#End Region

#Region " Methods "

    ''' <summary>
    ''' Returns True only for "STMReference". Every other listed id, and any id not listed, falls
    ''' through with Res still False, so those menu entries stay hidden.
    ''' </summary>
    Public Shared Function MenuVisible(ByVal controlId As String) As Boolean

        Dim Res As Boolean = False

        Try
            If SM.IsTestEnv Then
            End If
        Catch ex As Exception

        End Try

        ' The "TC" ids are registered in AddButtons against the same handlers as their plain
        ' twins, so both variants are hidden together.
        Select Case controlId
            Case "SmetaSSGoToSmeta", "SmetaSSGoToSmetaTC",
                 "SmetaSSFixSTMNode", "SmetaSSFixSTMNodeTC"
                Res = False

            Case "STMReference"
                Res = True
            Case "SmetaSSUploadToKROSS", "SmetaUploadFact"
                Res = False
        End Select

        Return Res

    End Function

    ''' <summary>
    ''' The function's own return variable is passed ByRef as the output argument of
    ''' SObjects_CheckExists, so the procedure's output becomes the result. It starts as False in
    ''' case nothing is written.
    ''' </summary>
    Private Function isSObjectsExists(ByVal VersionId As Integer) As Boolean
        isSObjectsExists = False
        Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}
        adapter.SObjects_CheckExists(VersionId, isSObjectsExists)
    End Function

    ''' <summary>
    ''' Loads a chosen version of estimate data through a stored procedure. The steps run in order:
    ''' pick a version, refuse versions whose objects are already present, warn that existing
    ''' estimate data and links will be erased, then take the usage lock. The procedure is called
    ''' only after all of these pass.
    ''' </summary>
    Private Sub APROSLoadButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim SmetaVersionSelect As New SmetaDataSetVersionSelect("apros.CalendarPlan_Select")
            With SmetaVersionSelect
                Dim R As DialogResult = .ShowDialog()
                If R = DialogResult.OK Then
                    ' If the objects of this version are already in the database, the load stops
                    ' before the destructive confirmation is shown.
                    If isSObjectsExists(.SelectedVersionId) Then
                        MsgBox("Объекты, содержащиеся в данном срезе, уже загружены")
                        Exit Sub
                    End If
                    Dim ans As MsgBoxResult = MsgBox("При загрузке сметных данных в базу данных TurboPlanner все находящиеся на данный момент сметные данные и привязки их к проектам будут стерты. Продолжить?", MsgBoxStyle.YesNo)
                    If ans = MsgBoxResult.No Then
                        Exit Sub
                    End If
                    ' Another open usage of the LoadData action makes the load stop silently, so
                    ' two loads cannot run against the same data at once.
                    If STMForm.IsOpenedAnywhere(STMUsageAction.LoadData) Then
                        Exit Sub
                    End If
                    ' The lock opened here is released in the Finally below, so a failing
                    ' procedure still frees it. The success message is skipped because the
                    ' exception jumps to the outer Catch.
                    STMForm.STMUsage_Open(STMUsageAction.LoadData)
                    Try
                        Dim cmd As New SqlCommand("apros.Load", db) With {.CommandType = CommandType.StoredProcedure}
                        cmd.Parameters.AddWithValue("@VersionId", .SelectedVersionId)
                        cmd.ExecuteNonQuery()
                    Finally
                        STMForm.STMUsage_Close()
                    End Try
                    MsgBox("Данные получены")
                End If
            End With
        Catch ex As Exception
            ' Any failure in the dialog, the check or the procedure ends here with one generic
            ' message asking the administrator to check the server database and the load script.
            ' The exception details are not shown.
            MsgBox("При загрузке сметных данных произошли ошибки. Обратитесь к вашему системному администратору. Попросите его проверить наличие на сервере базы данных TDB последнего согласованного формата и выполнить скрипт apros.Load из базы данных turbo")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the estimate tree form. Errors go to the extended error dialog with the full exception
    ''' text.
    ''' </summary>
    Private Sub StmButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            STMForm.Open()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a map from the numeric Smeta field to its task so that loading can reuse existing
    ''' tasks instead of adding duplicates. Keys may be negative, because tree nodes are stored with
    ''' negated ids. Blank rows in the Tasks collection come back as Nothing and are skipped.
    ''' </summary>
    Private Function GetStmInProject(ByVal project As MSProject.Project) As Dictionary(Of Integer, Task)
        Dim Result As New Dictionary(Of Integer, Task)
        For Each task As Task In project.Tasks
            If task Is Nothing Then Continue For

            Dim tfields As New TaskFields(task)
            If IsNumeric(tfields.Smeta) Then
                ' Dictionary.Add throws if two tasks carry the same Smeta value, so a project with
                ' duplicated ids aborts the load through the caller's Catch.
                Result.Add(CInt(tfields.Smeta), task)
            End If
        Next
        Return Result
    End Function

    ''' <summary>
    ''' Shows an explanatory message and then the subcontractor picker for the active project. The
    ''' chosen resource is returned as is, and AddSObjectSmetas checks for Nothing before assigning
    ''' it.
    ''' </summary>
    Private Function SelectSubcontractor() As Resource
        MsgBox(String.Format("Выберите подрядчика по умолчанию для назначения в проекты смет. До загрузки сметы в проект Вы можете изменить подрядчика назначив его на задачу, соответствующую этой смете"))
        Dim dlg As New ChooseSubcontractor
        With dlg
            .pj = PPInterop.application.ActiveProject
            .ShowDialog()
        End With
        Return dlg.ResSelected
    End Function

    ''' <summary>
    ''' Assigns resource r to task t with the volume converted to an optimised unit. Example: a
    ''' coefficient of 1 leaves a volume of 1500 unchanged, while any other coefficient scales it
    ''' before it becomes the assignment's units. Every error is swallowed, so a failed assignment
    ''' leaves the task without a subcontractor and gives no message.
    ''' </summary>
    Private Sub AssignSubcontractor(ByVal t As Task, ByVal r As Resource, ByVal WorkVolum As Double, ByVal Measure As String)
        Try
            Dim ConversionCoeff As Double = 1
            Dim TransformedMeasure As String = Measure
            ' OptimizeMeasure fills ConversionCoeff and TransformedMeasure ByRef. Both start at
            ' the identity values 1 and Measure, so they hold if nothing is changed.
            PPInterop.MeasureChecker.OptimizeMeasure(PjResourceTypes.pjResourceTypeMaterial, WorkVolum, WorkVolum, Measure, ConversionCoeff, TransformedMeasure)
            Dim TransformedWorkVolum As Double = WorkVolum * ConversionCoeff
            ' The volume is passed as the units argument of Assignments.Add and then written to
            ' Units again explicitly.
            Dim Assn As Assignment = t.Assignments.Add(t.ID, r.ID, TransformedWorkVolum)
            Assn.Units = TransformedWorkVolum
            SetSubconFields(Assn, TransformedWorkVolum, TransformedMeasure)
            ' The assignment is fetched again through the task's collection by UniqueID, and the
            ' custom fields are written on that object as well as on the one Add returned.
            Dim Ass As Assignment = t.Assignments(Assn.UniqueID)
            SetSubconFields(Ass, TransformedWorkVolum, TransformedMeasure)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Marks an assignment as the main construction-work assignment and stores the volume in
    ''' ResCnt. GetSubcontractorAssignment later finds it through the MainAssn flag.
    ''' </summary>
    Private Sub SetSubconFields(ByVal assn As Assignment, ByVal WorkVolum As Double, ByVal Measure As String)
        With New DALREBEXAssnFields(assn, Nothing)
            .SetTypeSMR()
            .MainAssn = True
            .ResCnt = WorkVolum
        End With
    End Sub

    ''' <summary>
    ''' Returns the first assignment on the task whose MainAssn flag is set, or Nothing if there is
    ''' none. PublishSmeta then sends an empty resource name and a cost of 1.
    ''' </summary>
    Private Shared Function GetSubcontractorAssignment(ByVal t As Task) As Assignment
        For Each a As Assignment In t.Assignments
            With New DALREBEXAssnFields(a, Nothing)
                If .MainAssn Then
                    Return a
                End If
            End With
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the estimate tree of a chosen object into a new or the active project. The root node
    ''' is matched or added first, then the children are added below it, and the project is saved
    ''' under a name built from the object name. UI state is disabled for the whole run and restored
    ''' on every exit path.
    ''' </summary>
    Private Sub LoadStmToProjButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        ' saveState is restored on normal exit and on the cancelled-template path. On an
        ' exception, AppState.EnableAll is used instead.
        Dim saveState As AppState = AppState.Disable(True, True, True)
        Try
            Dim select_stm As New TObjectsReference
            Dim select_stm_res As DialogResult = select_stm.ShowDialog()
            If select_stm_res = DialogResult.OK Then
                Dim tid As Integer = select_stm.SelectedId
                Dim tname As String = select_stm.SelectedObjectName

                Dim sid As Integer = -1
                Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}
                ' sid is the root estimate-tree node of the chosen object, returned ByRef. Its
                ' name becomes the top task's name.
                adapter.SObject_GetTObjectRoot(tid, sid)
                Dim sp As New SObjectProps(sid)
                Dim sname As String = sp.Name

                Dim stm_manage As New STMManage

                Dim newProject As Boolean = False
                Dim p As MSProject.Project = Nothing
                ' Yes creates a project from the construction template and marks it as a
                ' synchronising estimate-tree project. No updates whatever project is active.
                Dim answ As MsgBoxResult = MsgBox("Создать новый проект (Да) или обновить существующий (Нет)? ", MsgBoxStyle.YesNo)
                If answ = MsgBoxResult.Yes Then
                    Try
                        newProject = PPInterop.application.FileNew(, SM.ConstructionTemplatePath)
                    Catch ex As Exception
                        MsgBox("Не удалось создать проект по шаблону '" & SM.ConstructionTemplatePath & "'." & vbNewLine & ex.Message)
                    End Try
                    ' FileNew's result decides the branch. If the template cannot be opened, the
                    ' user sees the error and the handler leaves after restoring the UI state.
                    If newProject Then
                        Dim projProps As New ProjectProperties(PPInterop.application.ActiveProject)
                        projProps.ProjType = "СТМ"
                        projProps.SubprojectsBehavior = "Синхронизация"
                    Else
                        AppState.Revert(saveState)
                        Exit Sub
                    End If
                End If

                p = PPInterop.application.ActiveProject
                Dim subcon As Resource = SelectSubcontractor()

                ' Existing tasks keyed by Smeta let a repeated load reuse the tasks it created
                ' before. New tasks are added to this same dictionary as they are created.
                Dim stm_in_project As Dictionary(Of Integer, Task) = GetStmInProject(p)
                Dim task_to_load_smeta = SM.TaskToLoadSmeta

                Dim outline_level As Integer = 1
                ' Starts past the last task, so a fresh root is inserted at Count + 2 at the end
                ' of the project. After the root is resolved, pos is reset to the root's ID.
                Dim pos As Integer = p.Tasks.Count + 1
                Dim current_task As Task = Nothing

                ' The root is looked up by the plain sid, while child nodes are stored under
                ' negated ids in AddSObjectChildren.
                If stm_in_project.ContainsKey(sid) Then
                    current_task = stm_in_project(sid)
                End If

                ' With no task carrying sid, an estimate task found by STMManage is renamed and
                ' reused. Only if none is found is a new top-level task appended and tagged with
                ' sid.
                If current_task Is Nothing Then
                    current_task = stm_manage.FindSmetaTask(p)
                    Dim name As String = sname
                    ' Task names are capped. Example: a 300-character name becomes its first 250
                    ' characters plus "...", 253 characters in total.
                    If name.Length > 255 Then
                        name = name.Substring(0, 250) & "..."
                    End If
                    If current_task Is Nothing Then
                        'add

                        current_task = PPInterop.application.ActiveProject.Tasks.Add(name, pos + 1)
                        current_task.OutlineLevel = outline_level
                        pos += 1

                        stm_in_project.Add(sid, current_task)

                        Dim tfields As New TaskFields(current_task)
                        tfields.Smeta = sid
                    Else
                        current_task.Name = name
                    End If
                End If
                ' Children are placed relative to wherever the root actually sits, whether it is
                ' reused or new, so they nest one level below it and follow it in the task list.
                outline_level = current_task.OutlineLevel
                pos = current_task.ID

                ' outline_level and pos are passed ByRef and carried through the whole recursion.
                ' After this call pos points at the last task placed.
                AddSObjectChildren(tid, sid, outline_level, pos, stm_in_project, subcon)

                ' Characters not allowed in file names are replaced with "_" before the name is
                ' used as the save path.
                Dim projPath As String = Misc.ReplaceForbiddenSymbols(tname, "_")
                If Not stm_manage.SaveProject(projPath) Then
                    MsgBox("Не удалось сохранить проект в " & projPath)
                End If
            End If
            AppState.Revert(saveState)
        Catch ex As Exception
            ' On failure the UI is re-enabled outright rather than restored from saveState, and
            ' the full exception is shown.
            AppState.EnableAll()
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Depth-first walk of the tree. Each child node is added as a task one level deeper, its own
    ''' subtree is added at once, and the estimates attached directly to this node are added after
    ''' all child nodes. The result is an outline where sub-nodes come before the node's own
    ''' estimates.
    ''' </summary>
    Private Sub AddSObjectChildren(ByVal TObjectId As Integer, ByVal SObjectId As Integer, ByRef OutlineLevel As Integer, ByRef pos As Integer, ByVal stm As Dictionary(Of Integer, Task), ByVal subcon As Resource)
        Dim adapter As New dsSmetaSSTableAdapters.SObjects_SelectByParentIdTableAdapter With {.Connection = db}
        Dim table As dsSmetaSS.SObjects_SelectByParentIdDataTable = adapter.GetData(SObjectId, TObjectId)
        ' Sorting the view by Code, then Name, then id gives a stable order, so repeated loads
        ' walk siblings in the same sequence.
        table.DefaultView.Sort = "Code, Name, id"
        For i As Integer = 0 To table.DefaultView.Count - 1
            Dim row As dsSmetaSS.SObjects_SelectByParentIdRow = CType(table.DefaultView(i).Row, dsSmetaSS.SObjects_SelectByParentIdRow)

            ' Each child starts at parent level + 1. AddSTreeObject may overwrite this ByRef value
            ' with the level of an existing task, and that value then feeds the child's own
            ' recursion.
            Dim outline_level As Integer = OutlineLevel + 1
            Dim task_obj As Task = Nothing
            Dim tfields As TaskFields = Nothing
            ' Node ids are negated so they cannot collide with positive estimate ids in the same
            ' Smeta field and dictionary. Example: node 42 is stored as -42. PublishMaster
            ' publishes only Smeta values greater than 0, so it skips node tasks.
            AddSTreeObject(-row.id, row.Name, row.Code, outline_level, pos, task_obj, tfields, stm)
            AddSObjectChildren(TObjectId, row.id, outline_level, pos, stm, subcon)
        Next
        ' OutlineLevel here is the level of the node itself, so its estimates land one level below
        ' it, alongside the child nodes.
        AddSObjectSmetas(TObjectId, SObjectId, OutlineLevel, pos, stm, subcon)
    End Sub

    ''' <summary>
    ''' Adds one task per estimate attached to the node, in archive-number order. Each new task gets
    ''' the subcontractor assignment and the status fields taken from the row.
    ''' </summary>
    Private Sub AddSObjectSmetas(ByVal TObjectId As Integer, ByVal SObjectId As Integer, ByRef OutlineLevel As Integer, ByRef pos As Integer, ByVal stm As Dictionary(Of Integer, Task), ByVal subcon As Resource)
        Dim adapter As New dsSmetaSSTableAdapters.Smeta_SelectBySObjectIdTableAdapter With {.Connection = db}
        Dim table As dsSmetaSS.Smeta_SelectBySObjectIdDataTable = adapter.GetData(SObjectId, TObjectId)
        table.DefaultView.Sort = "ArchNum"
        For i As Integer = 0 To table.DefaultView.Count - 1
            Dim row As dsSmetaSS.Smeta_SelectBySObjectIdRow = CType(table.DefaultView(i).Row, dsSmetaSS.Smeta_SelectBySObjectIdRow)

            Dim outline_level As Integer = OutlineLevel + 1
            Dim task_obj As Task = Nothing
            Dim tfields As TaskFields = Nothing
            ' Estimates keep their positive SmetaId as the key, and Justification is filled with
            ' the row's justification text.
            AddSTreeObject(row.SmetaId, row.Name, row.Justification, outline_level, pos, task_obj, tfields, stm)
            ' tfields stays Nothing only when task creation failed, so such rows are skipped
            ' without assignment or status fields.
            If tfields Is Nothing Then Continue For
            If subcon IsNot Nothing Then
                ' Cost is used as the assignment volume in roubles. Math.Abs turns a negative cost
                ' into a positive volume, so -1200 becomes 1200.
                AssignSubcontractor(task_obj, subcon, Math.Abs(row.SmetaCost), "руб")
            End If
            tfields.ArchNum = row.ArchNum
            tfields.Status = row.Status
            tfields.NeedUpdateProject = row.NeedUpdateProject
        Next
    End Sub

    ''' <summary>
    ''' Finds or creates the task for one tree object and returns it with its field wrapper through
    ''' ByRef. A known object reuses its task, and the caller's level and position move to that
    ''' task. A new object is inserted right after pos, and pos advances so the next sibling or
    ''' child follows it.
    ''' </summary>
    Private Sub AddSTreeObject(ByVal ObjectId As Integer, ByVal ObjectName As String, ByVal Justification As String, ByRef OutlineLevel As Integer, ByRef pos As Integer, ByRef task As Task, ByRef tfields As TaskFields, ByVal stm As Dictionary(Of Integer, Task))
        task = Nothing
        ' Reused tasks keep their place in the outline. Only their Smeta and Justification fields
        ' are rewritten below.
        If stm.ContainsKey(ObjectId) Then
            task = stm(ObjectId)

            OutlineLevel = task.OutlineLevel
            pos = task.ID
        Else
            Dim name As String = ObjectName
            If name.Length > 255 Then
                name = name.Substring(0, 250) & "..."
            End If
            Try
                ' Inserting at pos + 1 and then advancing pos keeps the tasks in depth-first
                ' order. Example: with pos = 10, the task goes to row 11 and pos becomes 11 for
                ' the next insert.
                task = PPInterop.application.ActiveProject.Tasks.Add(name, pos + 1)
                task.OutlineLevel = OutlineLevel
                pos += 1

                ' The new task is recorded under its key so a later lookup in the same load finds
                ' it.
                stm.Add(ObjectId, task)
            Catch ex As Exception
                ' A failed insert only shows a message. task stays Nothing, so neither the
                ' dictionary nor pos changes and the caller skips the object.
                MsgBox(String.Format("Не удалось создать задачу с именем '{0}'", name), MsgBoxStyle.OkOnly, "MS Project")
            End Try
        End If
        ' Both new and reused tasks get the id and justification written, so a reload refreshes
        ' the justification text.
        If task IsNot Nothing Then
            tfields = New TaskFields(task)
            tfields.Smeta = ObjectId
            tfields.Justification = Justification
        End If
    End Sub

    ''' <summary>
    ''' Publishes every estimate task of the active project. Each task whose Smeta field holds a
    ''' positive number has its dates, custom fields and timephased subcontractor work written. Then
    ''' one Publish call runs for the whole version, with the scope picked in the mode dialog.
    ''' </summary>
    Public Shared Sub PublishMaster()
        Dim SMP As New ssPublishMode
        ' Only Cancel aborts. Any other dialog result goes on to publish.
        If SMP.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        If PPInterop.application.ActiveProject Is Nothing Then
            Exit Sub
        End If

        Dim versionId As Integer = -1
        Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}
        adapter.Timeout = 0

        Dim tcount = PPInterop.application.ActiveProject.Tasks.Count
        Dim tnum As Integer = 0
        ' tnum counts every row, including blank ones, so the percentage keeps pace with the Tasks
        ' collection.
        For Each task As Task In PPInterop.application.ActiveProject.Tasks
            tnum += 1
            If task Is Nothing Then Continue For

            Try
                Dim tf As New TaskFields(task)
                Dim SmetaIdStr As String = tf.Smeta
                Dim SmetaId As Integer = -1
                If IsNumeric(SmetaIdStr) Then
                    SmetaId = CInt(SmetaIdStr)
                End If
                ' Zero, negative node ids and non-numeric values are all skipped, so only estimate
                ' tasks are published.
                If SmetaId > 0 Then
                    ' While versionId is still -1, each estimate task tries the version lookup.
                    ' Lookup errors are swallowed so a later task can supply it.
                    If versionId = -1 Then
                        Try
                            adapter.Smeta_GetSmetaSetVersion(SmetaId, versionId)
                        Catch ex As Exception

                        End Try
                    End If
                    ' Progress is the share of rows visited. Example: row 3 of 12 gives CInt(0.25
                    ' * 100) = 25%.
                    PPInterop.application.StatusBar = "Публикация каленарного мастер-плана: " & CInt(tnum / tcount * 100).ToString & "%"
                    ' The task's main assignment, if any, supplies the resource name, work and
                    ' timephased data for this estimate.
                    Dim AssnSubcon As Assignment = GetSubcontractorAssignment(task)
                    PublishSmeta(SmetaId, CDate(task.Start), CDate(task.Finish), CDbl(task.Duration), New SmetaTaskFields(task), AssnSubcon)
                End If
            Catch ex As Exception

            End Try
        Next

        ' The final publish runs only when some estimate gave a version. A project with no linked
        ' estimates writes per-task data only.
        If versionId > 0 Then
            PPInterop.application.StatusBar = "Публикация сметных данных"
            Try
                ' The last argument is True only when the dialog chose the All mode.
                adapter.Publish(versionId, -1, True, SMP.PublishMode = ssPublishMode.ePublishMode.All)
                PPInterop.application.StatusBar = "Публикация завершена"
            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads a status string from the server through an output parameter and shows it in the status
    ''' bar when it is not empty. Its Object parameter is not used, and every error is swallowed.
    ''' </summary>
    Private Shared Sub CheckExecStatus(ByVal stateInfo As Object)
        Try
            Dim cmd As New SqlCommand("dbo.ExecStatus_Get", db)
            cmd.CommandType = CommandType.StoredProcedure

            Dim par As New SqlParameter
            With par
                .ParameterName = "@EStatus"
                .SqlDbType = SqlDbType.NVarChar
                .Direction = ParameterDirection.Output
                .Value = String.Empty
                ' Size -1 declares the output parameter as NVARCHAR(MAX), so a long status is not
                ' cut off.
                .Size = -1
            End With
            cmd.Parameters.Add(par)
            cmd.ExecuteNonQuery()

            Dim TDBStatus As String = par.Value
            If Not String.IsNullOrEmpty(TDBStatus) Then
                PPInterop.application.StatusBar = TDBStatus
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes one estimate's schedule to the database. The same dates and custom fields go to the
    ''' estimate row and to the project row found through the estimate's project code. With a
    ''' subcontractor assignment, its timephased work is rebuilt from scratch.
    ''' </summary>
    Public Shared Sub PublishSmeta(ByVal SmetaId As Integer, ByVal Start As Date, ByVal Finish As Date, ByVal Duration As Double, ByVal tf As SmetaTaskFields, Optional ByVal subcon As Assignment = Nothing)

        Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}
        adapter.Timeout = 0

        ' Without an assignment, an empty resource name and a cost of 1 are sent. With one, its
        ' Work value is sent as the cost.
        Dim rname As String = String.Empty
        Dim rcost As Decimal = 1
        If subcon IsNot Nothing Then
            rname = subcon.ResourceName
            rcost = subcon.Work
        End If
        adapter.Smeta_UpdateDates(SmetaId, rname, Start, Finish, Duration, rcost, tf.Text1, tf.Text2, tf.Text3, tf.Text4, tf.Text5, tf.Number1, tf.Number2, tf.Number3, tf.Number4, tf.Number5, tf.Date1, tf.Date2, tf.Date3, tf.Date4, tf.Date5)

        Dim SmetaProps As New SmetaProps(SmetaId)
        ' NeedPublish comes from the task's Flag17 through SmetaTaskFields and is sent only with
        ' the project update.
        adapter.Project_UpdateFields(SmetaProps.ProjectCode, Start, Finish, Duration, rname, rcost, tf.Text1, tf.Text2, tf.Text3, tf.Text4, tf.Text5, tf.Number1, tf.Number2, tf.Number3, tf.Number4, tf.Number5, tf.Date1, tf.Date2, tf.Date3, tf.Date4, tf.Date5, tf.NeedPublish)

        If subcon IsNot Nothing Then

            ' Existing timephased rows are cleared first, so periods that no longer carry work do
            ' not remain after republishing.
            adapter.SmetaTSD_Clear(SmetaId)
            ' Both series use the same range and period unit, so a period in the work series and
            ' in the actual-work series shares the same StartDate and can be merged by that key.
            Dim tsv_w As TimeScaleValues = subcon.TimeScaleData(subcon.Start, subcon.Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, SM.MasterPublishPeriod, 1)
            Dim tsv_aw As TimeScaleValues = subcon.TimeScaleData(subcon.Start, subcon.Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, SM.MasterPublishPeriod, 1)

            ' Merges the two series per period start. Example: a period with work 8 and actual
            ' work 5 gives one TSPart with Work = 8 and ActualWork = 5. A period present in only
            ' one series keeps 0 for the other.
            Dim smeta_ts As New Dictionary(Of Date, TSPart)
            For i As Integer = 1 To tsv_w.Count
                Dim ts As TimeScaleValue = tsv_w(i)
                Dim v As Object = ts.Value
                If IsNumeric(v) Then
                    Dim work As Decimal = CDec(v)

                    Dim part As New TSPart
                    part.Start = ts.StartDate
                    part.Finish = ts.EndDate
                    part.Work = work
                    ' Periods whose value is not numeric, such as blank ones, are left out.
                    smeta_ts.Add(ts.StartDate, part)

                    ts = Nothing
                    v = Nothing
                End If
            Next
            tsv_w = Nothing

            For i As Integer = 1 To tsv_aw.Count
                Dim ts As TimeScaleValue = tsv_aw(i)
                Dim v As Object = ts.Value
                If IsNumeric(v) Then
                    Dim awork As Decimal = CDec(v)
                    Dim part As TSPart = Nothing
                    ' An actual-work period with no planned-work entry gets a new part, so actual
                    ' work outside the planned periods is still published.
                    If smeta_ts.ContainsKey(ts.StartDate) Then
                        part = smeta_ts(ts.StartDate)
                    Else
                        part = New TSPart
                        smeta_ts.Add(ts.StartDate, part)
                    End If
                    part.Start = ts.StartDate
                    part.Finish = ts.EndDate
                    part.ActualWork = awork
                    ts = Nothing
                    v = Nothing
                End If
            Next
            tsv_aw = Nothing

            ' One database row is written per merged period.
            For Each part As TSPart In smeta_ts.Values
                adapter.SmetaTSD_Add(SmetaId, part.Start, part.Finish, part.Work, part.ActualWork)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Publishes only the estimate linked to the active project, found through the project card's
    ''' code. A code with no linked estimate leaves the id at -1 and nothing is published.
    ''' </summary>
    Public Shared Sub PublishSmetaProject()
        Try
            If PPInterop.application.ActiveProject Is Nothing Then Exit Sub
            Dim prj As New ProjectProperties(PPInterop.application.ActiveProject)
            Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}
            adapter.Timeout = 0

            Dim SmetaId As Integer = -1
            adapter.Smeta_GetSmetaIdByProjectCode(prj.Code, SmetaId)
            If SmetaId = -1 Then Exit Sub

            ' The version argument is -1 and the estimate id is given, the reverse of the call in
            ' PublishMaster.
            adapter.Publish(-1, SmetaId, True, True)

        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Recreates a tree object and its subtree as tasks at the end of the active project. Objects
    ''' with Id -1 or below get no task of their own, but their children are still visited.
    ''' </summary>
    Private Sub AddSObject(ByVal sobj As STM.SObject)
        Dim task As Task
        If (sobj.Id > -1) Then
            task = PPInterop.application.ActiveProject.Tasks.Add(sobj.Name)
            task.OutlineLevel = sobj.OutlineLevel
            Dim tf As New TaskFields(task)
            tf.Smeta = sobj.SmetaId
            tf.Status = sobj.Status
        End If
        For Each t As STM.SObject In sobj.subobjects
            AddSObject(t)
        Next
    End Sub


    ''' <summary>
    ''' Any error while showing the local estimate cards list goes to the extended error dialog.
    ''' </summary>
    Private Sub LocalSmetaCardsButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            LocalSmetaCards()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub LocalSmetaCards()
        Dim ShowLocalSmetaCards As New LocalSmetaRef
        ShowLocalSmetaCards.ShowDialog()
    End Sub

    ''' <summary>
    ''' Acts on the task under the active cell. A subproject task only opens its file. Otherwise the
    ''' linked estimate is opened, and in "Вставка" mode the task is replaced by the estimate's
    ''' project inserted as a subproject, then the project is saved.
    ''' </summary>
    Private Sub GoToSmetaButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim curr_project As MSProject.Project = PPInterop.application.ActiveProject
            Dim props As New ProjectProperties(curr_project)
            Dim AtCell As Task = Nothing
            ' ActiveCell can throw when no task cell is selected. That case is treated the same as
            ' a Nothing task and the handler leaves.
            Try
                AtCell = PPInterop.application.ActiveCell.Task
            Catch ex As Exception
            End Try

            If AtCell Is Nothing Then Exit Sub

            ' The subproject branch always ends the handler, whether the file opened or not.
            If Not String.IsNullOrEmpty(AtCell.Subproject) Then
                Try
                    PPInterop.application.FileOpenEx(AtCell.Subproject)
                Catch ex As Exception
                    MsgBox("MS Project не может открыть проект ( " & AtCell.Subproject & ")." & vbNewLine & "Проверьте путь к подпроекту в свойствах задачи и что файл проекта находится там, куда этот путь указывает")
                End Try
                Exit Sub
            End If

            Dim tf As New TaskFields(AtCell)
            If Not IsNumeric(tf.Smeta) Then Exit Sub

            Dim SmetaId As Integer = CInt(tf.Smeta)
            Dim STMMng As New STMManage

            ' Returns whether the estimate opened. The opened estimate becomes active, so the
            ' original project is reactivated before the task is changed.
            Dim smeta_open As Boolean = STMMng.OpenSmeta(SmetaId, AtCell.Start, AtCell.Finish)
            If smeta_open Then
                If props.SubprojectsBehavior = "Вставка" Then
                    curr_project.Activate()
                    Dim smeta_pos As Integer = 0
                    SetSmetaTask(SmetaId, AtCell, smeta_pos, tf.ArchNum, tf.Justification)
                    PPInterop.application.FileSave()
                End If
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a chosen project file as a subproject of the project that was active. The file is
    ''' opened first to read its project code and find the linked estimate. A file with no linked
    ''' estimate is refused before anything is inserted.
    ''' </summary>
    Private Sub InsertSmetaSubprojectButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim SPrj As MSProject.Project = PPInterop.application.ActiveProject

            Dim fd As New OpenFileDialog
            fd.Title = "Вставка проекта"
            fd.InitialDirectory = SM.ProjPortfolioFolder
            fd.Filter = String.Format("{0} Project (*.mpp)|*.mpp", My.Resources.strings.Document)
            If fd.ShowDialog() = DialogResult.OK Then
                Dim SmetaProjectPath As String = fd.FileName
                PPInterop.application.FileOpenEx(SmetaProjectPath)

                Dim ProjCard As New ProjectCard(PPInterop.application.ActiveProject)

                Dim SmetaId As Integer = -1
                Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}
                ' SmetaId stays -1 when no estimate matches the code. That is the signal used for
                ' the refusal message.
                adapter.Smeta_GetSmetaIdByProjectCode(ProjCard.Code, SmetaId)
                If SmetaId = -1 Then
                    MsgBox("У данного проекта отсутствует привязка к смете")
                    Exit Sub
                End If
                Dim SmetaProps As New SmetaProps(SmetaId)

                ' Reactivation must come before ConsolidateProjects so the subproject is inserted
                ' into the original project, not the one just opened.
                SPrj.Activate()
                PPInterop.application.ConsolidateProjects(SmetaProjectPath, , , , True)

                ' The inserted subproject task is taken from the active cell, so this relies on
                ' the cell being on the inserted row.
                Dim t As Task = PPInterop.application.ActiveCell.Task
                Dim tf As New TaskFields(t)
                SetSmetaInMasterProjectFields(tf, SmetaProps.ErrorText, SmetaId, SmetaProps.ArchNum, "")
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Tags a task for an estimate inside a master project. When the estimate's project file
    ''' exists, the task is replaced by that file inserted as a subproject and the status is
    ''' cleared. Otherwise the status explains why and the task is kept. pos is advanced for the
    ''' caller either way.
    ''' </summary>
    Private Sub SetSmetaTask(ByVal SmetaId As Integer, ByVal SmetaTask As Task, ByRef pos As Integer, ByVal ArchNum As String, ByVal Justification As String)
        Dim SmetaProps As New SmetaProps(SmetaId)

        Dim ProjectPath As String = SmetaProps.ProjectPath
        Dim Status As String = SmetaProps.ErrorText

        ' Path checks give three statuses: a rooted existing path is inserted with an empty
        ' status, a rooted missing path reports the path, and a non-rooted or empty path means the
        ' estimate was not loaded into a project.
        If IO.Path.IsPathRooted(ProjectPath) Then
            If IO.File.Exists(ProjectPath) Then
                Status = String.Empty
                ' The cursor moves down one row so the subproject lands below the original task.
                ' The inserted row is then read back from the active cell.
                PPInterop.application.SelectCellDown()
                PPInterop.application.ConsolidateProjects(ProjectPath, , , , True)
                Dim t As Task = PPInterop.application.ActiveCell.Task
                If SmetaTask IsNot Nothing Then
                    ' The original task is deleted only after the subproject is inserted, so its
                    ' row position can be used for the insert.
                    SmetaTask.Delete()
                End If
                SmetaTask = t
            Else
                Status = String.Format("Не найден путь: {0}", ProjectPath)
            End If
        Else
            Status = "Не загружена в проект"
        End If

        ' Only a Nothing input task with no insertable file reaches this. A new task is then added
        ' at pos under the estimate's name.
        If SmetaTask Is Nothing Then
            SmetaTask = PPInterop.application.ActiveProject.Tasks.Add(SmetaProps.Name, pos)
        End If


        pos += 1
        Dim tf As New TaskFields(SmetaTask)
        SetSmetaInMasterProjectFields(tf, Status, SmetaId, ArchNum, Justification)
    End Sub

    ''' <summary>
    ''' Writes the four fields that link a task to an estimate.
    ''' </summary>
    Private Sub SetSmetaInMasterProjectFields(ByVal tf As TaskFields, ByVal Status As String, ByVal SmetaId As Integer, ByVal ArchNum As String, ByVal Justification As String)
        tf.Status = Status
        tf.Smeta = SmetaId
        tf.ArchNum = ArchNum
        tf.Justification = Justification
    End Sub

    ''' <summary>
    ''' Opens the change list for a chosen data version and object. ssVersionId is always passed as
    ''' -1.
    ''' </summary>
    Private Sub ApplyIzmButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)

        Try
            Dim SmetaVersionSelect As New SmetaDataSetVersionSelect("apros.CalendarPlan_Select")
            With SmetaVersionSelect
                Dim R As DialogResult = .ShowDialog()
                If R = DialogResult.OK Then
                    Dim ssVersionId As Integer = -1
                    Dim IzmList As New IzmListForm With {.VersionId = SmetaVersionSelect.SelectedVersionId, .SSVersionId = ssVersionId, .ObjectId = SmetaVersionSelect.SelectedObjectId}
                    IzmList.ShowDialog()
                End If
            End With
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds Smeta links in an estimate-tree project. First each task with an archive number is
    ''' linked again to the estimate found for that number. Then, if node ids were lost, the top
    ''' node is re-tagged from a node the user picks.
    ''' </summary>
    Private Sub SSFixSTMButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If PPInterop.application.ActiveProject Is Nothing Then
                MsgBox("Откройте проект СТМ, который необходимо исправить")
                Exit Sub
            End If

            ' Estimate projects are refused here and sent to the separate estimate-fix command,
            ' because the two fixes rewrite fields differently.
            If IsSmetaProject() Then
                MsgBox("Если Вы хотите исправить данный проект сметы, то используйте кнопку 'Исправить смету'. Если Вы хотите исправить проект СТМ, то откройте проект СТМ, который необходимо исправить")
                Exit Sub
            End If

            If MsgBox("В проекте сохранились номера смет?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}

                For Each t As Task In PPInterop.application.ActiveProject.Tasks
                    If t Is Nothing Then Continue For

                    Dim tf As New TaskFields(t)
                    Dim ArchNum As String = tf.ArchNum
                    If Not String.IsNullOrEmpty(ArchNum) Then
                        Dim ObjectId As Integer = -1
                        Dim ObjectArchNum As String = String.Empty
                        ' ObjectId stays -1 when no estimate has this archive number. Each such
                        ' task gets its own message and keeps its old value.
                        adapter.Smeta_GetByArchNum(ArchNum, ObjectId, ObjectArchNum)
                        If ObjectId = -1 Then
                            MsgBox("Не удалось найти смету с номером " & ArchNum)
                        Else
                            tf.Smeta = ObjectId
                        End If
                    End If
                Next

                ' Answering No means the node ids in Text18 are missing. The node fix then runs
                ' only when the user has selected the task matching the top node.
                If MsgBox("В проекте сохранились идентификаторы узлов СТМ (значения в поле Текст18 на задачах, соответствующих узлам СТМ)?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Dim CurrentSmetaTask As Task = Nothing
                    Try
                        CurrentSmetaTask = PPInterop.application.ActiveCell.Task
                    Catch ex As Exception

                    End Try
                    Dim digNeeded As Boolean = True
                    Dim sobjId As Integer = -1
                    Dim sobjName As String = String.Empty
                    Dim sobjCode As String = String.Empty
                    Dim sobjScode As String = String.Empty
                    Dim parentId As Integer = -1
                    Dim sort As Integer = 0

                    Dim sobjTreePath As String = String.Empty
                    Dim sobjTreePathCompare As String = String.Empty
                    ' The node fix goes ahead only if a task is selected, a node is picked, and
                    ' the node's trimmed name equals the task's trimmed name. Otherwise the user
                    ' is asked to select the right task and run the command again.
                    If CurrentSmetaTask IsNot Nothing Then
                        Dim dlg As New SObjectSelectForm
                        dlg.Text = "Выберите узел СТМ, соответствующий верхнему узлу СТМ из загруженных в проект"
                        If dlg.ShowDialog() = DialogResult.OK Then
                            sobjId = dlg.SObjectId
                            adapter.SObjects_GetSObjectNameAndCode(sobjId, sobjName, sobjCode, sobjScode, parentId, sort, sobjTreePath, sobjTreePath)

                            If sobjName.Trim = CurrentSmetaTask.Name.Trim Then
                                digNeeded = False
                            End If
                        End If
                    End If
                    If digNeeded Then
                        MsgBox("Выделите в проекте задачу, соответствующую верхнему узлу СТМ, и снова запустите исправление.")
                        Exit Sub
                    End If

                    Dim tf As New TaskFields(CurrentSmetaTask)
                    ' The node's code is stored negated, following the same convention as loading.
                    ' Example: a code of 57 is written as -57. CInt throws if the code is not
                    ' numeric, and the outer Catch reports it.
                    tf.Smeta = CStr(-CInt(sobjScode))
                    tf.Justification = sobjCode

                    Dim needsManual As Boolean = False
                    FixSObjectTask(CurrentSmetaTask, sobjId, needsManual)
                    If needsManual Then
                        MsgBox("Не удалось найти соответствие для некоторых узлов СТМ. Для них (поле Текст18 пустое) это необходимо сделать вручную с помощью команды 'Исправить узел СТМ'")
                    End If
                End If
            End If

        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    Private Sub FixSObjectTask(ByVal Task As Task, ByVal SObjectId As Integer, ByRef needManualCorrect As Boolean)

    End Sub

    ''' <summary>
    ''' Splits a file name into a leading id and an archive number. Example: "_123__4_5.mpp" is
    ''' trimmed to "123__4_5", scode becomes "123", the rest "__4_5" is trimmed to "4_5", and
    ''' ArchNum becomes "4-5".
    ''' </summary>
    Private Sub ParseProjectName(ByVal projectName As String, ByRef scode As String, ByRef ArchNum As String)
        Dim fileName = System.IO.Path.GetFileNameWithoutExtension(projectName)
        fileName = fileName.Trim("_"c)
        Dim ss = fileName.Split("_"c)
        scode = ss(0)
        ArchNum = fileName.Substring(scode.Length)
        ArchNum = ArchNum.Trim("_"c)
        ArchNum = ArchNum.Replace("_", "-")
    End Sub

    ''' <summary>
    ''' Restores position links in an estimate project whose estimate id has changed. The old id
    ''' comes from the file name and the new one from the server. Codes are remapped through the
    ''' server's old-to-new comparison when it has rows. Otherwise the tasks, in UniqueID order, are
    ''' paired with the positions in Line order.
    ''' </summary>
    Private Sub SSFixSmetaButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If PPInterop.application.ActiveProject Is Nothing Then
                MsgBox("Откройте проект сметы, который необходимо исправить")
                Exit Sub
            End If
            ' IsSmetaProject also rejects a project without a code or with a file name not in the
            ' expected pattern, so ParseProjectName gets a name of the form it splits.
            If Not IsSmetaProject() Then
                MsgBox("Откройте проект сметы, который необходимо исправить")
                Exit Sub
            End If

            Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}

            ' Ищем в проекте сметы временные позиции( которые проставили автозаполнением( !!!есть ошибка) - в результате "слетели" ссылки на позиции при удалении или был скопирован проект с другого компа - тогда сметы бы лежали в разных папках и содержняли разные id проектов
            Dim project As MSProject.Project = PPInterop.application.ActiveProject
            Dim prjName As String = project.Name
            Dim prjId As String = String.Empty
            Dim curPrjArchNum As String = String.Empty
            ParseProjectName(prjName, prjId, curPrjArchNum)

            Dim tasks As New Dictionary(Of String, Task)
            Dim tasksSrtByUid As New SortedDictionary(Of Integer, Task)
            Dim smallestLine As Integer = Integer.MaxValue
            Dim smallestUid As Integer = Integer.MaxValue
            ' Only tasks whose Smeta equals the id from the file name are collected. They are
            ' keyed by position code and by UniqueID, and a duplicate code or UniqueID throws,
            ' which ends the fix.
            For Each task As Task In project.Tasks
                If task Is Nothing Then Continue For
                Dim tf As New TaskFields(task)
                If tf.Smeta = prjId Then
                    tasks.Add(tf.Code, task)
                    tasksSrtByUid.Add(task.UniqueID, task)
                    smallestLine = CInt(tf.Code)
                    If smallestLine < smallestUid Then
                        smallestUid = smallestLine
                    End If
                End If
            Next

            ' Получаем новый номер сметы проекта
            Dim ph As New ProjectCard(project)
            Dim res As String = String.Empty
            Dim newPrjId As Integer
            ' Returns the new estimate id for the project code and archive number in newPrjId, and
            ' that same id as text in res.
            adapter.Smeta_FixLinkToProject(ph.Code, curPrjArchNum, newPrjId, res)

            ' The ids match, so the links are already right and nothing is changed.
            If prjId = res Then
                'номер сметы сошелся, исправлений в проекте не требуется
                Exit Sub
            End If

            Dim adapterPos_Compare As New dsSmetaSSTableAdapters.Position_CompareTableAdapter With {.Connection = db}
            ' Rows map old position codes to new ones. Tasks whose code has no row keep their old
            ' values.
            Dim table_Pos_Compare As dsSmetaSS.Position_CompareDataTable = adapterPos_Compare.GetData(prjId, res)
            If table_Pos_Compare.Rows.Count > 0 Then
                For Each pos As dsSmetaSS.Position_CompareRow In table_Pos_Compare
                    If tasks.ContainsKey(pos.Old) Then
                        Dim tf As New TaskFields(tasks(pos.Old))
                        tf.Smeta = res
                        tf.Code = pos._New
                    End If
                Next
                Exit Sub
            Else
                'заполняем позиции по порядку
                Dim adapterPsG As New dsSmetaSSTableAdapters.Position_GetBySmetaIdTableAdapter With {.Connection = db}
                Dim tablePsG As dsSmetaSS.Position_GetBySmetaIdDataTable = adapterPsG.GetData(newPrjId)
                ' Ordinal pairing is used only when the counts agree, so each task gets exactly
                ' one position.
                If tablePsG.Rows.Count <> tasksSrtByUid.Count Then
                    MsgBox("Не удалось восстановить идентификаторы позиций, т.к. состав позиций в проекте и в базе различаются")
                    Exit Sub
                End If
                Dim view As DataView = tablePsG.DefaultView
                ' Sorting by Line and numbering from 1 sets up the pairing. Example: the task with
                ' the smallest UniqueID gets the scode of the lowest Line.
                view.Sort = "Line"
                Dim poss As New Dictionary(Of Integer, dsSmetaSS.Position_GetBySmetaIdRow)
                Dim index As Integer = 1
                For Each rowView As DataRowView In view
                    Dim row As dsSmetaSS.Position_GetBySmetaIdRow = CType(rowView.Row, dsSmetaSS.Position_GetBySmetaIdRow)
                    poss.Add(index, row)
                    index += 1
                Next

                Dim count As Integer = tasksSrtByUid.Count
                index = 1
                While index <= count
                    Dim t As Task = tasksSrtByUid.Values(index - 1)
                    Dim tf As New TaskFields(t)
                    tf.Smeta = res
                    tf.Code = poss(index).scode
                    index += 1
                End While

            End If
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Re-tags only the selected task with a node picked by the user: the negated node code goes
    ''' into Smeta and the code into Justification. Unlike the full fix, it does not compare names.
    ''' </summary>
    Public Sub SSFixSTMNodeButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim SelectedTask As Task = Nothing
            Try
                SelectedTask = PPInterop.application.ActiveCell.Task
            Catch ex As Exception

            End Try
            If SelectedTask Is Nothing Then Exit Sub

            Dim adapter As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = db}
            Dim dlg As New SObjectSelectForm
            dlg.Text = "Выберите узел СТМ, соответствующий верхнему узлу СТМ из загруженных в проект"
            If dlg.ShowDialog() = DialogResult.OK Then
                Dim sobjId As Integer = -1
                Dim sobjName As String = String.Empty
                Dim sobjCode As String = String.Empty
                Dim sobjScode As String = String.Empty
                Dim parentId As Integer = -1
                Dim sort As Integer = 0

                Dim sobjCheckTreePath As String = String.Empty
                Dim sobjCheckTreePathCompare As String = String.Empty
                sobjId = dlg.SObjectId
                adapter.SObjects_GetSObjectNameAndCode(sobjId, sobjName, sobjCode, sobjScode, parentId, sort, sobjCheckTreePath, sobjCheckTreePath)

                Dim tf As New TaskFields(SelectedTask)
                tf.Smeta = CStr(-CInt(sobjScode))
                tf.Justification = sobjCode
            End If
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Treats the active project as an estimate project only when its card has a code and its file
    ''' name matches "^[_]\d+[_]{2}". That pattern is an underscore, one or more digits, then two
    ''' underscores, so "_123__4_5" matches and "123__4" does not.
    ''' </summary>
    Private Shared Function IsSmetaProject() As Boolean
        If PPInterop.application.ActiveProject Is Nothing Then Return False

        Dim ph As New ProjectCard(PPInterop.application.ActiveProject)
        If String.IsNullOrEmpty(ph.Code) Then
            Return False 'не проставлен код проекта
        End If
        Dim curPrjFn As String = System.IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name)
        If Not System.Text.RegularExpressions.Regex.IsMatch(curPrjFn, "^[_]\d+[_]{2}") Then
            Return False 'неверный формат имени проекта 
        End If
        Return True
    End Function

    ''' <summary>
    ''' Shows the upload form modally. Errors go to the extended error dialog.
    ''' </summary>
    Public Sub SmetaSSUploadToKROSSClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            ' запуск формы 
            Dim frmUploadToKROSS As New UploadToKROSS
            frmUploadToKROSS.ShowDialog()
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a fixed project file as structured storage in shared-exclusive read mode, opens a
    ''' property set inside it, and reads two property values into local arrays.
    ''' </summary>
    Public Sub SmetaSSIntegrityMonitoringButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim CLSID_STATPROPSETSTG As New Guid("0000013A-0000-0000-C000-000000000046")


            Const STGM_READ As Int32 = &H0
            Const STGM_READWRITE As Int32 = &H2
            Const STGM_SHARE_EXCLUSIVE As Int32 = &H10

            Dim stg As StructuredStorageWrapper.IPropertySetStorage = Nothing

            Dim res As UInteger = StructuredStorageWrapper.ole32.StgOpenStorageEx("C:\Users\user\OneDrive\Excel\Портфель проектов\2016-01-22T10-42-36__1881__Объект\_2609___1_1061_6.mpp",
                 STGM_READ Or STGM_SHARE_EXCLUSIVE, StructuredStorageWrapper.STGFMT.FILE, 0, IntPtr.Zero, IntPtr.Zero, CLSID_STATPROPSETSTG, stg)

            ' A nonzero return from StgOpenStorageEx is an error code. It is raised as a
            ' Win32Exception and reported by the Catch below.
            If res <> 0 Then
                ' The unsigned code is reinterpreted bit for bit as Int32 through BitConverter,
                ' because a plain conversion would overflow for codes with the high bit set.
                Throw New System.ComponentModel.Win32Exception(BitConverter.ToInt32(BitConverter.GetBytes(res), 0))
            End If

            Dim CLSID_USERDEFINEDPROPERTIES = New Guid("D5CDD505-2E9C-101B-9397-08002B2CF9AE")

            Dim pstg As StructuredStorageWrapper.IPropertyStorage = Nothing
            stg.Open(New Guid("00000138-0000-0000-C000-000000000046"), STGM_READWRITE Or STGM_SHARE_EXCLUSIVE, pstg)

            Dim rgpspec(1) As StructuredStorageWrapper.PropSpec
            Dim rgpropvar(1) As StructuredStorageWrapper.PropVariant
            ' Both PropSpec entries are passed as created, with no fields set.
            pstg.ReadMultiple(2, rgpspec, rgpropvar)

        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The cleaning dialog opens only when current user server data is available. Otherwise the
    ''' click does nothing.
    ''' </summary>
    Public Sub MspClearButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)

        If DBSynch.GetCurrUserSrvData IsNot Nothing Then
            Try
                Dim dlg As MspClearForm = New MspClearForm()
                dlg.StartPosition = FormStartPosition.CenterParent
                dlg.ShowDialog()
            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString)
            End Try
        End If

    End Sub


#End Region

#Region " Properties "

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Turbo Planner Server интеграция со сметными системами"
        End Get
    End Property

#End Region

#Region " Subs "

    ''' <summary>
    ''' Registers the toolbar callbacks and always reports success.
    ''' </summary>
    Public Overrides Function Init() As Boolean
        AddButtons(PPInterop.toolbar)
        Return True
    End Function

    ''' <summary>
    ''' Binds button ids to handlers. The ids must match those that MenuVisible knows, or the
    ''' buttons get no handler or no visibility rule.
    ''' </summary>
    Friend Sub AddButtons(ByVal toolbar As ToolbarManager)
        CallbackRegistrator.RegisterCallback("SmetaSSAPROSLoad", AddressOf APROSLoadButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSSTM", AddressOf StmButtonClick, True, False)

        'Загружает проект СТМ из базы данных
        CallbackRegistrator.RegisterCallback("SmetaSSLoadSTMToProj", AddressOf LoadStmToProjButtonClick, True, False)

        CallbackRegistrator.RegisterCallback("SmetaSSLocalSmetaCards", AddressOf LocalSmetaCardsButtonClick, True, False)

        ' The "TC" ids are registered with the same handler as their plain counterparts, so both
        ' buttons behave the same.
        CallbackRegistrator.RegisterCallback("SmetaSSGoToSmeta", AddressOf GoToSmetaButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSGoToSmetaTC", AddressOf GoToSmetaButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSApplyIzm", AddressOf ApplyIzmButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSFixSTM", AddressOf SSFixSTMButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSFixSmeta", AddressOf SSFixSmetaButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSFixSTMNode", AddressOf SSFixSTMNodeButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSFixSTMNodeTC", AddressOf SSFixSTMNodeButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSInsertSmetaSubproject", AddressOf InsertSmetaSubprojectButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSIntegrityMonitoring", AddressOf SmetaSSIntegrityMonitoringButtonClick, True, False)
        CallbackRegistrator.RegisterCallback("SmetaSSUploadToKROSS", AddressOf SmetaSSUploadToKROSSClick, True, False)

        CallbackRegistrator.RegisterCallback("rb_Clear", AddressOf MspClearButtonClick, True, False)

    End Sub

#End Region

    ''' <summary>
    ''' One timephased period of an assignment. Work and ActualWork start at 0, so a period found in
    ''' only one series still gives a complete row.
    ''' </summary>
    Public Class TSPart
        Public Start As Date
        Public Finish As Date
        Public Work As Decimal = 0
        Public ActualWork As Decimal = 0
    End Class

    ''' <summary>
    ''' Snapshot of a task's five text, number and date custom fields plus Flag17, read once in the
    ''' constructor. PublishSmeta sends the values, so later changes to the task are not seen.
    ''' </summary>
    Public Class SmetaTaskFields

        Private t As Task

        Private _Text1 As String = String.Empty
        Private _Text2 As String = String.Empty
        Private _Text3 As String = String.Empty
        Private _Text4 As String = String.Empty
        Private _Text5 As String = String.Empty
        Private _Number1 As Double = 0
        Private _Number2 As Double = 0
        Private _Number3 As Double = 0
        Private _Number4 As Double = 0
        Private _Number5 As Double = 0
        ''' <summary>
        ''' Unreadable date fields keep the time of construction, and that time is published
        ''' instead.
        ''' </summary>
        Private _Date1 As Date = Date.Now
        Private _Date2 As Date = Date.Now
        Private _Date3 As Date = Date.Now
        Private _Date4 As Date = Date.Now
        Private _Date5 As Date = Date.Now
        Private _needPublish As Boolean = True

        Public Sub New(ByVal t As Task)
            Me.t = t

            ReadFields()
        End Sub

        ''' <summary>
        ''' Each field is read in its own Try, so one failing field keeps its default ("" for text,
        ''' 0 for numbers, the construction time for dates) without affecting the others.
        ''' </summary>
        Private Sub ReadFields()
            Try
                Text1 = t.Text1
            Catch ex As Exception

            End Try
            Try
                Text2 = t.Text2
            Catch ex As Exception

            End Try
            Try
                Text3 = t.Text3
            Catch ex As Exception

            End Try
            Try
                Text4 = t.Text4
            Catch ex As Exception

            End Try
            Try
                Text5 = t.Text5
            Catch ex As Exception

            End Try
            Try
                Number1 = t.Number1
            Catch ex As Exception

            End Try
            Try
                Number2 = t.Number2
            Catch ex As Exception

            End Try
            Try
                Number3 = t.Number3
            Catch ex As Exception

            End Try
            Try
                Number4 = t.Number4
            Catch ex As Exception

            End Try
            Try
                Number5 = t.Number5
            Catch ex As Exception

            End Try
            Try
                Date1 = t.Date1
            Catch ex As Exception

            End Try
            Try
                Date2 = t.Date2
            Catch ex As Exception

            End Try
            Try
                Date3 = t.Date3
            Catch ex As Exception

            End Try
            Try
                Date4 = t.Date4
            Catch ex As Exception

            End Try
            Try
                Date5 = t.Date5
            Catch ex As Exception

            End Try
            ' _needPublish is reset to False before the read, so a task whose Flag17 cannot be
            ' read is not marked for publishing, even though the field's declared default is True.
            Try
                _needPublish = False
                _needPublish = CBool(t.Flag17)
            Catch ex As Exception

            End Try
        End Sub

        Public Property Text1 As String
            Get
                Return _Text1
            End Get
            Set(ByVal value As String)
                _Text1 = value
            End Set
        End Property

        Public Property Text2 As String
            Get
                Return _Text2
            End Get
            Set(ByVal value As String)
                _Text2 = value
            End Set
        End Property

        Public Property Text3 As String
            Get
                Return _Text3
            End Get
            Set(ByVal value As String)
                _Text3 = value
            End Set
        End Property

        Public Property Text4 As String
            Get
                Return _Text4
            End Get
            Set(ByVal value As String)
                _Text4 = value
            End Set
        End Property

        Public Property Text5 As String
            Get
                Return _Text5
            End Get
            Set(ByVal value As String)
                _Text5 = value
            End Set
        End Property

        Public Property Number1 As Double
            Get
                Return _Number1
            End Get
            Set(ByVal value As Double)
                _Number1 = value
            End Set
        End Property

        Public Property Number2 As Double
            Get
                Return _Number2
            End Get
            Set(ByVal value As Double)
                _Number2 = value
            End Set
        End Property

        Public Property Number3 As Double
            Get
                Return _Number3
            End Get
            Set(ByVal value As Double)
                _Number3 = value
            End Set
        End Property

        Public Property Number4 As Double
            Get
                Return _Number4
            End Get
            Set(ByVal value As Double)
                _Number4 = value
            End Set
        End Property

        Public Property Number5 As Double
            Get
                Return _Number5
            End Get
            Set(ByVal value As Double)
                _Number5 = value
            End Set
        End Property

        Public Property Date1 As Date
            Get
                Return _Date1
            End Get
            Set(ByVal value As Date)
                _Date1 = value
            End Set
        End Property

        Public Property Date2 As Date
            Get
                Return _Date2
            End Get
            Set(ByVal value As Date)
                _Date2 = value
            End Set
        End Property

        Public Property Date3 As Date
            Get
                Return _Date3
            End Get
            Set(ByVal value As Date)
                _Date3 = value
            End Set
        End Property

        Public Property Date4 As Date
            Get
                Return _Date4
            End Get
            Set(ByVal value As Date)
                _Date4 = value
            End Set
        End Property

        Public Property Date5 As Date
            Get
                Return _Date5
            End Get
            Set(ByVal value As Date)
                _Date5 = value
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so it can be set only from the task's Flag17 during construction.
        ''' </summary>
        Public ReadOnly Property NeedPublish As Boolean
            Get
                Return _needPublish
            End Get
        End Property
    End Class

End Class

End Namespace
