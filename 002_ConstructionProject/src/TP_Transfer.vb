' Moves project templates in both directions between a local folder of .mpt files and templates
' opened and saved under the "<>\" prefix. LoadTemplates first imports pool-missing resources from
' a resource project file, then rebuilds each chosen .mpt task by task in a blank project,
' resolving every resource against the enterprise pool by name, and saves the result.
' SaveTemplates opens each chosen template by name, backs up its enterprise field values, writes
' it to the folder, and gathers its enterprise resources into the resource project file that
' LoadTemplates reads. Both routines set calculation to manual, hide the planning wizard and raise
' the shared programmaticallySaving flag, restoring all three at the end. Init registers a
' callback that runs the field backup on the active project.
Imports ixlemex.PPInterop
Imports ixlemex
Imports psiinterop

''' <summary>
''' The transfer routines are Shared and need no instance; an instance is only needed for Init, the
''' callback and Name.
''' </summary>
Friend Class TP_Transfer
    Inherits TPModule
    ''' <summary>
    ''' Read once, when the type is initialised. It names the resource project: SaveTemplates passes
    ''' it without an extension and saves as pjMPP, while LoadTemplates looks for it with ".mpp"
    ''' appended.
    ''' </summary>
    Private Shared resTransferProjName As String = My.Resources.ObjectDependentStrings.resTransferProjName
    Private copyTemplFieldsButton As Microsoft.Office.Core.CommandBarButton
    ''' <summary>
    ''' An empty folder means SM.TemplFolder is used; if the chosen path does not exist, a folder
    ''' dialog is shown instead.
    ''' </summary>
    Friend Shared Sub LoadTemplates(Optional ByVal folder As String = "")
        ' Both settings are captured here and written back after the outer Try, so they are
        ' restored after normal completion, after Exit Try and after a caught exception.
        Dim AppCalculation As Microsoft.Office.Interop.MSProject.PjCalculation = application.Calculation
        Dim DPW As Boolean = application.DisplayPlanningWizard
        programmaticallySaving = True
        Try
            ' Without a server URI, the message is the only effect; no project is opened.
            If PSI.PROJECT_SERVER_URI = String.Empty Then
                MsgBox(My.Resources.messages.MSP_connection_necessary_for_this_action)
            Else
                ' Manual calculation avoids a recalculation on every task, assignment and resource
                ' added below; CalculateProject runs once before each save.
                application.Calculation = Microsoft.Office.Interop.MSProject.PjCalculation.pjManual
                application.DisplayPlanningWizard = False
                ' Example: with folder "" and a SM.TemplFolder that does not exist, strTemplPath
                ' becomes empty and the dialog opens preselected on SM.TemplFolder.
                Dim strTemplPath As String = IIf(folder = "", SM.TemplFolder, folder)
                If strTemplPath <> String.Empty Then
                    strTemplPath = IIf(IO.Directory.Exists(strTemplPath), strTemplPath, String.Empty)
                End If
                If strTemplPath = String.Empty Then
                    Dim folderForm As New FolderBrowserDialog
                    folderForm.SelectedPath = SM.TemplFolder
                    ' Cancelling leaves through Exit Try, so the settings are still restored.
                    If folderForm.ShowDialog() <> DialogResult.OK Then Exit Try
                    strTemplPath = folderForm.SelectedPath
                End If
                ' When a resource project exists, its resources are imported up front and one pool
                ' snapshot serves all templates. Otherwise, resources are imported per template,
                ' and the snapshot is re-read before each template so that names imported for an
                ' earlier template are matched rather than added twice.
                Dim needToTakeResources As Boolean = True
                Dim i As String
                If IO.File.Exists(String.Concat(strTemplPath, "\", resTransferProjName, ".mpp")) Then
                    needToTakeResources = False
                    ' FileNew makes a blank project active, while oldResProject keeps the opened
                    ' resource file. The two closes below therefore shut the blank project first
                    ' and the resource file second, neither saved.
                    If application.FileOpenEx(String.Concat(strTemplPath, "\", resTransferProjName, ".mpp")) Then
                        Dim oldResProject As Microsoft.Office.Interop.MSProject.Project = application.ActiveProject
                        If application.FileNew Then
                            CopyProjOptions(application.ActiveProject, oldResProject)
                            Dim resdata As ResourceWS.ResourceDataSet
                            ' Resources are matched against this snapshot by name only, through
                            ' RES_NAME.
                            resdata = PSI.ResourceSvc.ReadResources("", False)
                            For Each res_tc As Microsoft.Office.Interop.MSProject.Resource In oldResProject.Resources
                                ' DataTable.Select filter syntax needs single quotes doubled, so a
                                ' name like Crew 'A' becomes the filter RES_NAME='Crew ''A'''.
                                If resdata.Resources.Select("RES_NAME='" & Replace(res_tc.Name, "'", "''") & "'").Length = 0 Then
                                    Dim newRes As Microsoft.Office.Interop.MSProject.Resource = application.ActiveProject.Resources.Add(res_tc.Name)
                                    newRes.Type = res_tc.Type
                                    Dim rtCount As Integer
                                    ' Only cost rate tables 1 and 2 are copied. In each table, the
                                    ' first pay rate always exists and is overwritten in place;
                                    ' later rates are added with their effective dates.
                                    For rtCount = 1 To 2
                                        Dim rt_old As Microsoft.Office.Interop.MSProject.CostRateTable = res_tc.CostRateTables(rtCount)
                                        Dim rt As Microsoft.Office.Interop.MSProject.CostRateTable = newRes.CostRateTables(rtCount)
                                        rt.PayRates(1).StandardRate = rt_old.PayRates(1).StandardRate
                                        rt.PayRates(1).OvertimeRate = rt_old.PayRates(1).OvertimeRate
                                        rt.PayRates(1).CostPerUse = rt_old.PayRates(1).CostPerUse
                                        Dim rtItem As Integer
                                        For rtItem = 2 To rt_old.PayRates.Count
                                            With rt_old.PayRates(rtItem)
                                                rt.PayRates.Add(.EffectiveDate, .StandardRate, .OvertimeRate, .CostPerUse)
                                            End With
                                        Next
                                    Next
                                    ' Local copies of enterprise field values are moved onto the
                                    ' new local resource before it is imported into the pool by
                                    ' its unique ID.
                                    localCopyesOfEnterpriseResFieldsManager.CopyLocalFieldsValues(newRes, res_tc)
                                    application.EnterpriseResourcesImportEx(newRes.UniqueID.ToString())
                                End If
                            Next
                            application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave)
                        End If
                        application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave)
                    End If
                End If
                ' Only *.mpt files directly in the folder are listed; with none found, the method
                ' leaves through Exit Try.
                Dim templList() As String = IO.Directory.GetFiles(strTemplPath, "*.mpt")
                If templList.Length = 0 Then
                    MsgBox(My.Resources.messages.No_templates_in_selected_folder)
                    Exit Try
                End If

                Dim temlForm As New SelectTemplates
                ' The loop variable is reused to hold the bare file name, which is later rebuilt
                ' into the path and reused as the saved template name; every entry starts checked.
                For Each i In templList
                    i = IO.Path.GetFileNameWithoutExtension(i)
                    temlForm.TemplatesList.Items.Add(i, True)
                Next

                ' And evaluates both sides, and a nonzero CheckedItems.Count converts to True, so
                ' the branch runs only on OK with at least one template checked.
                If temlForm.ShowDialog() = DialogResult.OK And temlForm.TemplatesList.CheckedItems.Count Then
                    Dim guidStack As New Stack(Of Guid)
                    For Each i In temlForm.TemplatesList.CheckedItems
                        Dim templGuid As Guid = Guid.Empty
                        If templGuid <> Guid.Empty Then
                            guidStack.Push(templGuid)
                        Else
                            Continue For
                        End If
                    Next
                    If guidStack.Count Then
                        Dim jobUid As Guid = Guid.NewGuid()
                        ' The job ID is generated locally so that the same ID can be handed to
                        ' Queue.WaitForQueue, which runs before any template is written.
                        PSI.ProjectSvc.QueueDeleteProjects(jobUid, True, guidStack.ToArray(), True)
                        Queue.WaitForQueue(jobUid)
                    End If
                    ' Read after the resource-project import, so resources imported there are
                    ' found by name below.
                    Dim resData As ResourceWS.ResourceDataSet = PSI.ResourceSvc.ReadResources("", False)
                    Dim errmsg As String = String.Empty
                    Dim logStream As IO.StreamWriter = Nothing
                    ' The log is optional: if the writer cannot be created, the exception is
                    ' swallowed and logStream stays Nothing, which every write checks. AutoFlush
                    ' keeps logged paths on disk even if a later template throws. An existing
                    ' TP_Transfer.log is overwritten.
                    Try
                        logStream = New IO.StreamWriter(String.Concat(strTemplPath, "\TP_Transfer.log"))
                        logStream.AutoFlush = True
                    Catch ex As Exception
                    End Try
                    For Each i In temlForm.TemplatesList.CheckedItems
                        ' Each template has its own Try, so a failure is added to errmsg and the
                        ' loop continues with the next template.
                        Try
                            Dim strFileName As String = $"{strTemplPath}\{i}.mpt"
                            If Not logStream Is Nothing Then logStream.WriteLine(strFileName)
                            ' The template opens read-only and is kept as newproj; FileNew then
                            ' makes a blank project active, and all copies go into that blank
                            ' project.
                            If application.FileOpenEx(strFileName, True) Then
                                Dim newproj As Microsoft.Office.Interop.MSProject.Project = application.ActiveProject
                                If application.FileNew Then
                                    CopyProjOptions(application.ActiveProject, newproj)
                                    If needToTakeResources Then resData = PSI.ResourceSvc.ReadResources("", False)
                                    Dim importFailed As Boolean = False
                                    ' Either branch leaves a resource with the template resource's
                                    ' name in the active project. If the name is missing from the
                                    ' pool, a local copy is built and imported; otherwise the pool
                                    ' resource is fetched by RES_ID. The assignment copy below
                                    ' looks resources up by that name.
                                    For Each projRes As Microsoft.Office.Interop.MSProject.Resource In newproj.Resources
                                        Dim foundObj() As DataRow = resData.Resources.Select("RES_NAME='" & Replace(projRes.Name, "'", "''") & "'")
                                        If foundObj.Length = 0 Then
                                            Dim newRes As Microsoft.Office.Interop.MSProject.Resource = application.ActiveProject.Resources.Add(projRes.Name)
                                            newRes.Type = projRes.Type
                                            Dim rtCount As Integer
                                            For rtCount = 1 To 2
                                                Dim rt_old As Microsoft.Office.Interop.MSProject.CostRateTable = projRes.CostRateTables(rtCount)
                                                Dim rt As Microsoft.Office.Interop.MSProject.CostRateTable = newRes.CostRateTables(rtCount)
                                                rt.PayRates(1).StandardRate = rt_old.PayRates(1).StandardRate
                                                rt.PayRates(1).OvertimeRate = rt_old.PayRates(1).OvertimeRate
                                                rt.PayRates(1).CostPerUse = rt_old.PayRates(1).CostPerUse
                                                Dim rtItem As Integer
                                                For rtItem = 2 To rt_old.PayRates.Count
                                                    With rt_old.PayRates(rtItem)
                                                        rt.PayRates.Add(.EffectiveDate, .StandardRate, .OvertimeRate, .CostPerUse)
                                                    End With
                                                Next
                                            Next
                                            localCopyesOfEnterpriseResFieldsManager.CopyLocalFieldsValues(newRes, projRes)
                                            application.EnterpriseResourcesImportEx(newRes.UniqueID.ToString())
                                        Else
                                            Dim NewResID As Integer = CType(foundObj(0), ResourceWS.ResourceDataSet.ResourcesRow).RES_ID
                                            application.EnterpriseResourceGet(NewResID)
                                            Dim newRes As Microsoft.Office.Interop.MSProject.Resource = application.ActiveProject.Resources.Item(projRes.Name)
                                        End If
                                    Next
                                    Dim successImport As Boolean = False
                                    ' Cleared per template, so the extra columns added after the
                                    ' task loop are not carried over from a previously processed
                                    ' template.
                                    localCopyesOfEnterpriseFieldsManager.fieldsToDisplay.Clear()
                                    For Each projTask As Microsoft.Office.Interop.MSProject.Task In newproj.Tasks
                                        ' A blank row in a template yields Nothing. importFailed
                                        ' then skips predecessors, columns and saving for this
                                        ' template, but both projects are still closed.
                                        If projTask Is Nothing Then
                                            MsgBox(Printf(My.Resources.messages.Empty_row_in_template, i))
                                            importFailed = True
                                            Exit For
                                        End If
                                        ' Tasks are added in template order, so task j in both
                                        ' projects is the same task, which the predecessor copy
                                        ' relies on. Fixed duration, not effort-driven, keeps the
                                        ' copied Duration when assignments are added; ASAP drops
                                        ' template constraints.
                                        Dim newTask As Microsoft.Office.Interop.MSProject.Task = application.ActiveProject.Tasks.Add(projTask.Name)
                                        newTask.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedDuration
                                        newTask.EffortDriven = False
                                        newTask.ConstraintType = Microsoft.Office.Interop.MSProject.PjConstraint.pjASAP
                                        newTask.OutlineLevel = projTask.OutlineLevel
                                        newTask.Duration = projTask.Duration
                                        newTask.Milestone = projTask.Milestone
                                        CopyProj_Fields(newTask, projTask)
                                        Dim resCf As Boolean = SetTaskCf(newTask, projTask, SM.cfWeightKoeff, SM.WeightKoeffFieldId, True)
                                        ' successImport becomes True if SetTaskCf returned True
                                        ' for any task, and it decides whether the weight column
                                        ' is added.
                                        successImport = successImport Or resCf
                                        For Each projAssignment As Microsoft.Office.Interop.MSProject.Assignment In projTask.Assignments
                                            ' Units are given when the assignment is created; Work
                                            ' and the cost rate table letter are copied
                                            ' afterwards.
                                            Dim newAssgn As Microsoft.Office.Interop.MSProject.Assignment = newTask.Assignments.Add(newTask.ID, application.ActiveProject.Resources.Item(projAssignment.ResourceName).ID, projAssignment.Units)
                                            newAssgn.Work = projAssignment.Work
                                            newAssgn.CostRateTable = projAssignment.CostRateTable
                                        Next
                                    Next
                                    If Not importFailed Then
                                        Dim taskCount As Integer = newproj.Tasks.Count
                                        ' Predecessor strings refer to task IDs, which match
                                        ' across the two projects because tasks were added in the
                                        ' same order. They are copied only after every task
                                        ' exists, since a predecessor can point to a later task.
                                        For j As Integer = 1 To taskCount
                                            application.ActiveProject.Tasks.Item(j).Predecessors = (newproj.Tasks.Item(j)).Predecessors
                                        Next
                                        Dim strTemplFieldName As String = localCopyesOfEnterpriseFieldsManager.GetLocalFieldName(SM.cfTemplate)
                                        ' This is the column position passed to TableEdit for the
                                        ' inserted columns, and it advances only after a
                                        ' successful edit. Example: with no EPS column and no
                                        ' weight column, Cost goes in at 3 and the first extra
                                        ' field at 4 if Cost succeeded. With both EPS and weight
                                        ' added, weight goes in at 4 and Cost at 5.
                                        Dim fieldTitles As Integer = 3
                                        Dim success As Boolean = False
                                        ' The EPS field is removed from fieldsToDisplay after its
                                        ' column is added, so the loop below does not add it a
                                        ' second time.
                                        If localCopyesOfEnterpriseFieldsManager.fieldsToDisplay.Contains(SM.cfTaskEPS) And SM.cfTaskEPS <> String.Empty Then
                                            success = application.TableEdit(SM.TableEntry, True, , , "", "", SM.cfTaskEPS, My.Resources.strings.TP_FIELDTITLE_EPS, _
                                                                            10, 2, True, True, _
                                                                            255, 1, 1, 1)
                                            localCopyesOfEnterpriseFieldsManager.fieldsToDisplay.Remove(SM.cfTaskEPS)
                                        End If
                                        fieldTitles += IIf(success, 1, 0)
                                        success = False
                                        If successImport And SM.cfWeightKoeff <> String.Empty Then
                                            success = application.TableEdit(SM.TableEntry, True, , , "", "", SM.cfWeightKoeff, My.Resources.strings.TP_FIELDTITLE_WEIGHTKOEFF, _
                                                                            10, 2, True, True, _
                                                                            255, 1, fieldTitles, 1)
                                        End If
                                        fieldTitles += IIf(success, 1, 0)
                                        success = application.TableEdit(SM.TableEntry, True, , , "", "", My.Resources.ApplicationDependentStrings.FIELD_COST, My.Resources.strings.TP_FIELDTITLE_COST, _
                                                                       10, 2, True, True, _
                                                                       255, 1, fieldTitles, 1)
                                        For Each strFieldName As String In localCopyesOfEnterpriseFieldsManager.fieldsToDisplay
                                            fieldTitles += IIf(success, 1, 0)
                                            success = application.TableEdit(SM.TableEntry, True, , , "", "", strFieldName, strFieldName, _
                                                                           10, 2, True, True, _
                                                                           255, 1, fieldTitles, 1)
                                        Next
                                        ' Whether the table is applied depends only on the last
                                        ' TableEdit result.
                                        If success Then application.TableApply(SM.TableEntry)
                                        application.ActiveProject.DisplayProjectSummaryTask = True
                                        application.CalculateProject()
                                        ' The rebuilt project is saved as a template under its
                                        ' original name with the "<>\" prefix, after one full
                                        ' calculation.
                                        application.FileSaveAs(String.Concat("<>\", i), Microsoft.Office.Interop.MSProject.PjFileFormat.pjMPT)
                                    End If
                                    ' This closes the rebuilt project, which is still active, with
                                    ' the check-in argument set; the next close shuts the
                                    ' read-only template.
                                    application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave, , True)
                                End If
                                application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave)
                            End If
                        Catch ex As Exception
                            ' Each failure records the template name and full exception text; all
                            ' failures are shown together after the loop.
                            errmsg = String.Concat(errmsg, vbCr & vbCr & vbCr, Printf(My.Resources.messages.Cannt_load_template, i, ex.ToString))
                        End Try
                    Next
                    If Not logStream Is Nothing Then logStream.Close()
                    ShowErrorDialog(errmsg)
                    ' The completion message appears only when no template failed.
                    If errmsg = String.Empty Then MsgBox(My.Resources.messages.Loading_compleated)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
        programmaticallySaving = False
        application.Calculation = AppCalculation
        application.DisplayPlanningWizard = DPW
    End Sub
    ''' <summary>
    ''' The folder is resolved as in LoadTemplates, with the dialog fallback. Templates are then
    ''' read by the names checked in SelectTemplates and written into that folder.
    ''' </summary>
    Friend Shared Sub SaveTemplates(Optional ByVal folder As String = "")
        Dim AppCalculation As Microsoft.Office.Interop.MSProject.PjCalculation = application.Calculation
        Dim DPW As Boolean = application.DisplayPlanningWizard
        programmaticallySaving = True
        Try
            If PSI.PROJECT_SERVER_URI = String.Empty Then
                MsgBox(My.Resources.messages.MSP_connection_necessary_for_this_action)
            Else
                application.Calculation = Microsoft.Office.Interop.MSProject.PjCalculation.pjManual
                application.DisplayPlanningWizard = False
                Dim strTemplPath As String = IIf(folder = "", SM.TemplFolder, folder)
                If strTemplPath <> String.Empty Then
                    strTemplPath = IIf(IO.Directory.Exists(strTemplPath), strTemplPath, String.Empty)
                End If
                If strTemplPath = String.Empty Then
                    Dim folderForm As New FolderBrowserDialog
                    folderForm.SelectedPath = SM.TemplFolder
                    If folderForm.ShowDialog() <> DialogResult.OK Then Exit Try
                    strTemplPath = folderForm.SelectedPath
                End If
                Dim temlForm As New SelectTemplates
                Dim templName As String
                Dim proj As Microsoft.Office.Interop.MSProject.Project = Nothing
                If temlForm.ShowDialog() = DialogResult.OK And temlForm.TemplatesList.CheckedItems.Count Then
                    If (temlForm.TemplatesList.CheckedItems.Count) Then
                        ' This blank project collects the enterprise resources of every saved
                        ' template. If FileNew fails, proj stays Nothing and the resource project
                        ' step is skipped.
                        If application.FileNew() Then proj = application.ActiveProject
                    End If
                    Dim resourceID As New Dictionary(Of String, Integer)
                    For Each templName In temlForm.TemplatesList.CheckedItems
                        If application.FileOpenEx(String.Concat("<>\", templName)) Then
                            If Not proj Is Nothing Then
                                For Each res As Microsoft.Office.Interop.MSProject.Resource In application.ActiveProject.Resources
                                    ' Only enterprise resources with a real enterprise ID are
                                    ' kept. When a name appears in several templates, the first ID
                                    ' seen is retained.
                                    If res.Enterprise And res.EnterpriseUniqueID <> -1 Then
                                        If Not resourceID.ContainsKey(res.Name) Then resourceID.Add(res.Name, res.EnterpriseUniqueID)
                                    End If
                                Next
                            End If
                            ' Enterprise field values of non-summary tasks are backed up before
                            ' the template is written to the folder.
                            CopyTemplFields()
                            application.FileSaveAs(String.Concat(strTemplPath, "\", templName), Microsoft.Office.Interop.MSProject.PjFileFormat.pjMPT)
                            ' The template opened with the "<>\" prefix is closed unsaved, with
                            ' the check-in argument set; its file copy was already written.
                            application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave, , True)
                            If Not proj Is Nothing Then
                                ' The collected project is re-activated so that missing resources
                                ' land in it. Resources.Item fails when the name is absent; the
                                ' fetch by enterprise ID runs only then, and its own failure is
                                ' ignored. Names added after earlier templates are found on later
                                ' passes, so each is fetched once.
                                proj.Activate()
                                For Each resID As KeyValuePair(Of String, Integer) In resourceID
                                    Dim rs As Microsoft.Office.Interop.MSProject.Resource
                                    Try
                                        rs = application.ActiveProject.Resources.Item(resID.Key)
                                    Catch ex As Exception
                                        Try
                                            application.EnterpriseResourceGet(resID.Value)
                                        Catch
                                        End Try
                                    End Try
                                Next
                            End If
                        End If
                    Next
                    If Not proj Is Nothing Then
                        ' The collected project is saved, closed and reopened from the file before
                        ' resource field values are backed up and saved into the same file.
                        If application.FileSaveAs(String.Concat(strTemplPath, "\", resTransferProjName), Microsoft.Office.Interop.MSProject.PjFileFormat.pjMPP) Then
                            If application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave, , True) Then
                                If application.FileOpenEx(String.Concat(strTemplPath, "\", resTransferProjName, ".mpp")) Then
                                    CopyResTemplFields()
                                    application.FileSave()
                                    application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave, , True)
                                End If
                            End If
                        End If
                    End If
                    ' Shown whenever the dialog was confirmed, including when some templates could
                    ' not be opened, since a failed FileOpenEx is skipped without a message.
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
        programmaticallySaving = False
        application.Calculation = AppCalculation
        application.DisplayPlanningWizard = DPW
    End Sub
    ''' <summary>
    ''' Works on whichever project is active; summary tasks are skipped.
    ''' </summary>
    Private Shared Sub CopyTemplFields()
        For Each templTask As Microsoft.Office.Interop.MSProject.Task In application.ActiveProject.Tasks
            If Not templTask.Summary Then localCopyesOfEnterpriseFieldsManager.BackupEnterpriseFieldsValues(templTask)
        Next
    End Sub
    ''' <summary>
    ''' Backs up enterprise field values for every resource of the active project, with no
    ''' filtering.
    ''' </summary>
    Private Shared Sub CopyResTemplFields()
        For Each resource As Microsoft.Office.Interop.MSProject.Resource In application.ActiveProject.Resources
            localCopyesOfEnterpriseResFieldsManager.BackupEnterpriseFieldsValues(resource)
        Next
    End Sub
    ''' <summary>
    ''' Does nothing when no project is active; any exception is shown to the user instead of
    ''' propagating to the caller.
    ''' </summary>
    Private Sub CopyTemplFieldsButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            CopyTemplFields()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    Friend Sub New()
    End Sub
    Public Overrides Function Init() As Boolean
        ' Links the callback ID "TP_BTN_OPTIMIZETEMPL" to the task field backup, so it can be run
        ' on the active project without a full save.
        CallbackRegistrator.RegisterCallback("TP_BTN_OPTIMIZETEMPL", AddressOf CopyTemplFieldsButtonClick, False, False)
    End Function

    Public Overrides ReadOnly Property Name() As String
        Get
            ' The fixed module name; it does not depend on resources or settings.
            Return "TP_Transfer"
        End Get
    End Property
End Class
