' Runs the resource-budget calculation over an MS Project document and maintains the norm pool
' behind it. ProcessAllTasks walks the project's own tasks and hands each plain task to a
' TaskCalculator for plan or actual values. It opens each subproject and recurses into it through
' a fresh ProjectCalculator. Settings live as document properties: whether calculation, logging
' and coloring are on, and which norm pool files are bound. The editing routines load the single
' bound XML pool, change it through dialogs or rebuild its norms from a task's assignments, then
' save it back to the same source. Shared helpers prepare the Task Usage columns, filter and
' create resources, and clear local norms.
Imports ConstructionProject.ResourceBudget.GlobalLogger

Namespace ResourceBudget
Partial Class ProjectCalculator
    Inherits CustomProject
    ''' <summary>
    ''' Read once in the constructor. Actual calculation needs Period.IsSet; without it only an
    ''' error is logged and no actual values are computed.
    ''' </summary>
    Public ReadOnly Period As TotalPeriod
    Private Const msgPeriodNotSet As String = "Не задан период для расчета фактических значений"
    ''' <summary>
    ''' Lazy cache shared by all instances. It is filled on the first read of actualFields and never
    ''' rebuilt afterwards.
    ''' </summary>
    Private Shared m_actualFields As List(Of Microsoft.Office.Interop.MSProject.PjAssignmentField)
    ''' <summary>
    ''' If a requested field list holds any member of this list, ProcessTask switches from plan
    ''' calculation to actual calculation.
    ''' </summary>
    Private Shared ReadOnly Property actualFields As List(Of Microsoft.Office.Interop.MSProject.PjAssignmentField)
        Get
            If m_actualFields Is Nothing Then
                m_actualFields = New List(Of Microsoft.Office.Interop.MSProject.PjAssignmentField)
                m_actualFields.Add(Microsoft.Office.Interop.MSProject.PjAssignmentField.pjAssignmentActualCost)
                m_actualFields.Add(Microsoft.Office.Interop.MSProject.PjAssignmentField.pjAssignmentActualCost)
                m_actualFields.Add(Microsoft.Office.Interop.MSProject.PjAssignmentField.pjAssignmentActualFinish)
                m_actualFields.Add(Microsoft.Office.Interop.MSProject.PjAssignmentField.pjAssignmentActualOvertimeCost)
                m_actualFields.Add(Microsoft.Office.Interop.MSProject.PjAssignmentField.pjAssignmentActualOvertimeWork)
                m_actualFields.Add(Microsoft.Office.Interop.MSProject.PjAssignmentField.pjAssignmentActualStart)
                m_actualFields.Add(Microsoft.Office.Interop.MSProject.PjAssignmentField.pjAssignmentActualWork)
            End If
            Return m_actualFields
        End Get
    End Property
    ''' <summary>
    ''' Each calculator owns its own adapter. ProcessAllTasks calls ReadAllVC on every plain task
    ''' right after that task is calculated.
    ''' </summary>
    Private vcAdapter As VCAdapter = Modules.VisualColumns.CreateAdapter()
    ''' <summary>
    ''' Period is read from the application's active project, not from pProj. PoolFileNames is read
    ''' here and again when CheckPoolSelected binds a new pool.
    ''' </summary>
    Public Sub New(ByVal pProj As Microsoft.Office.Interop.MSProject.Project)
        MyBase.New(pProj)
        Period = New TotalPeriod(PPInterop.application.ActiveProject)
        PoolFileNames = PoolFileNamesVal
    End Sub

    ''' <summary>
    ''' Looks up the task custom fields by their configured names, then makes sure each one is a
    ''' column of the usage table in the Task Usage view. Any missing field is added with
    ''' right-aligned data, width 10 and a centered title. The view the user had is restored at the
    ''' end. SetPoolSource and CheckPoolSelected call this after binding a pool.
    ''' </summary>
    Public Shared Sub Prepare()
        Dim ppApp As Microsoft.Office.Interop.MSProject.Application = PPInterop.application
        Dim cfList As New List(Of Microsoft.Office.Interop.MSProject.PjField)
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBFormula, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBActualMode, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBCalcMode, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBNormCode, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBFixedExpense, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBProductivity, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBRate, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBQuantity, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBUtilization, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBCorrection, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        cfList.Add(ppApp.FieldNameToFieldConstant(SM.cfRBAssnResKind, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask))
        SyneVik.SetCFAliases()

        ' Captured before any ViewApply, because switching to Task Usage replaces the current view
        ' name.
        Dim curView As String = ppApp.ActiveProject.CurrentView
        AddResCols()
        If ppApp.ViewApply(My.Resources.ApplicationDependentStrings.PP_VIEW_TASKUSAGE) Then
            Dim tFields As Microsoft.Office.Interop.MSProject.TableFields = Nothing
            ' If the table is missing, tFields stays Nothing and the column step is skipped, but
            ' the original view is still reapplied.
            Try
                tFields = ppApp.ActiveProject.TaskTables.Item(My.Resources.ApplicationDependentStrings.TABLE_USAGE).TableFields
            Catch e As Exception
            End Try
            If Not tFields Is Nothing Then
                ' Each wanted field is compared with every existing column, so a field that is
                ' already present is not added a second time.
                For Each pjField As Microsoft.Office.Interop.MSProject.PjField In cfList
                    Dim found As Boolean = False
                    For Each fld As Microsoft.Office.Interop.MSProject.TableField In tFields
                        If fld.Field = pjField Then
                            found = True
                            Exit For
                        End If
                    Next
                    If Not found Then
                        tFields.Add(pjField, Microsoft.Office.Interop.MSProject.PjAlignment.pjRight, 10, "", Microsoft.Office.Interop.MSProject.PjAlignment.pjCenter, -1, True)
                    End If
                Next
                ' Reapplying the table makes the newly added columns show in the current view.
                ppApp.TableApply(My.Resources.ApplicationDependentStrings.TABLE_USAGE)
            End If
        End If
        ppApp.ViewApply(curView)
        ppApp = Nothing
    End Sub

    ''' <summary>
    ''' Calculates one task and returns at once when CheckResourceLimit reports true for the pool.
    ''' The fields list picks the mode: if any entry is in actualFields and a period is set, actual
    ''' values are calculated with closed periods off. A Nothing list, or one with no actual fields,
    ''' gives plan calculation. Example: a list holding only pjAssignmentActualWork leads to
    ''' CalculateTaskActual(t, False).
    ''' </summary>
    Public Sub ProcessTask(ByVal t As Microsoft.Office.Interop.MSProject.Task, ByVal fields As List(Of Microsoft.Office.Interop.MSProject.PjAssignmentField), ByRef normStore As NormPool, ByVal logger As CalcLogger)
        If TP_ResourceBudget.CheckResourceLimit(normStore) Then Exit Sub
        Dim tCalc As New TaskCalculator(normStore, proj, logger)
        Dim useActual As Boolean = False
        If Not fields Is Nothing Then
            For Each pjField As Microsoft.Office.Interop.MSProject.PjAssignmentField In fields
                If actualFields.Contains(pjField) Then
                    useActual = True
                End If
            Next
        End If
        ' Count taken before calculating. If the count differs afterwards, the calculator added or
        ' removed assignments, and only then is this task's ID recolored, provided coloring is
        ' enabled.
        Dim asnCount As Integer = t.Assignments.Count
        If useActual Then
            If Period.IsSet Then
                tCalc.CalculateActual = True
                tCalc.Period = Period
                tCalc.CalculateTaskActual(t, False)
            Else
                ' Nothing is calculated for the task; the error is logged against its ID.
                logger.Log(msgPeriodNotSet, t.ID, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
            End If
        Else
            tCalc.CalculateTaskPlan(t)
        End If
        If Not DisableColor And asnCount <> t.Assignments.Count Then ColorizeAssignments(SM.cfRBAssnResKind, t.ID)
    End Sub

    ''' <summary>
    ''' Opens the subproject file, which becomes the active project, and runs a new
    ''' ProjectCalculator over it with the same pool, logger and mode flags. The file is then closed
    ''' with pjDoNotSave, so this call writes nothing to disk. If FileOpenEx returns False, the
    ''' subproject is skipped without a log entry.
    ''' </summary>
    Private Sub ProcessSubproject(ByVal spTask As Microsoft.Office.Interop.MSProject.Task, ByVal useActual As Boolean, ByRef normStore As NormPool, ByRef logger As CalcLogger, Optional ByVal useClosedPeriods As Boolean = False, Optional ByVal useWithoutPeriods As Boolean = False)
        If PPInterop.application.FileOpenEx(spTask.Subproject) Then
            ' The constructor reads Period from the active project, which at this point is the
            ' subproject just opened.
            Dim calc As New ProjectCalculator(PPInterop.application.ActiveProject)
            calc.ProcessAllTasks(useActual, normStore, logger, useClosedPeriods, useWithoutPeriods)
            PPInterop.application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave)
        End If
    End Sub

    ''' <summary>
    ''' Whole-project pass. In actual mode with no set period, an error with task ID -1 is logged
    ''' and no task is calculated, though coloring still runs at the end. In actual mode,
    ''' useWithoutPeriods takes priority over useClosedPeriods. Plan mode ignores both flags for
    ''' local tasks but still passes them on to subprojects.
    ''' </summary>
    Public Sub ProcessAllTasks(ByVal useActual As Boolean, ByRef normStore As NormPool, ByRef logger As CalcLogger, Optional ByVal useClosedPeriods As Boolean = False, Optional ByVal useWithoutPeriods As Boolean = False)
        If TP_ResourceBudget.CheckResourceLimit(normStore) Then Exit Sub
        Dim tCalc As New TaskCalculator(normStore, proj, logger)
        If useActual Then
            If Not Period.IsSet Then
                logger.Log(msgPeriodNotSet, -1, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
            Else
                tCalc.CalculateActual = True
                tCalc.Period = Period
                For Each t As Microsoft.Office.Interop.MSProject.Task In proj.Tasks
                    ' Keeps only tasks whose Project equals this file's name without its
                    ' extension. For example, proj.Name "Site.mpp" matches tasks whose Project is
                    ' "Site".
                    If t.Project = System.IO.Path.GetFileNameWithoutExtension(proj.Name) Then
                        ' A non-empty Subproject marks an inserted-project task. Its file is
                        ' opened and processed on its own instead of being calculated here.
                        If t.Subproject = "" Then
                            If useWithoutPeriods Then
                                tCalc.CalculateTaskActualWithoutPeriod(t)
                            Else
                                tCalc.CalculateTaskActual(t, useClosedPeriods)
                            End If
                            vcAdapter.ReadAllVC(t)
                        Else
                            ProcessSubproject(t, useActual, normStore, logger, useClosedPeriods, useWithoutPeriods)
                        End If
                    End If
                Next
            End If
        Else
            For Each t As Microsoft.Office.Interop.MSProject.Task In proj.Tasks
                If t.Project = System.IO.Path.GetFileNameWithoutExtension(proj.Name) Then
                    If t.Subproject = "" Then
                        tCalc.CalculateTaskPlan(t)
                        vcAdapter.ReadAllVC(t)
                    Else
                        ProcessSubproject(t, useActual, normStore, logger, useClosedPeriods, useWithoutPeriods)
                    End If
                End If
            Next
        End If
        ' Whole-project coloring passes ID 0, whereas ProcessTask passes the single task's ID.
        If Not DisableColor Then ColorizeAssignments(SM.cfRBAssnResKind, 0)
    End Sub

    ''' <summary>
    ''' Built from the active project's Name, so any extension stays in the result.
    ''' CheckPoolSelected puts the project folder in front when the project has a path.
    ''' </summary>
    Public Shared ReadOnly Property NormPoolDefaultName() As String
        Get
            Return PPInterop.application.ActiveProject.Name & "-ПулНорм.xml"
        End Get
    End Property

#Region "Settings as Document Properties"
    ''' <summary>
    ''' Titles of the document properties that hold the settings. The boolean settings are stored as
    ''' the trueValue and falseValue strings.
    ''' </summary>
    Private Const poolNameDPTitle As String = "RBM: Norm pool filename"
    Private Const enableCalcDPTitle As String = "RBM: Enable calculation"
    Private Const disableLogDPTitle As String = "RBM: Disable log"
    Private Const disableColorDPTitle As String = "RBM: Disable color"
    Private Const trueValue As String = "yes"
    Private Const falseValue As String = "no"

    Public Enum EPoolSource As Byte
        ByDefault = 0
        XML = 3
    End Enum

    ''' <summary>
    ''' Defaults to True. Only a stored value equal to falseValue turns calculation off, so a
    ''' missing or unexpected value means enabled.
    ''' </summary>
    Public Property EnableCalculation() As Boolean
        Get
            If getStringDP(enableCalcDPTitle) = falseValue Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(ByVal value As Boolean)
            setStringDP(enableCalcDPTitle, IIf(value, trueValue, falseValue))
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. An empty value or falseValue keeps logging on; any other stored text
    ''' disables it.
    ''' </summary>
    Public Property DisableLog() As Boolean
        Get
            Dim value As String = getStringDP(disableLogDPTitle)
            If value = falseValue Or value = "" Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(ByVal value As Boolean)
            setStringDP(disableLogDPTitle, IIf(value, trueValue, falseValue))
        End Set
    End Property

    ''' <summary>
    ''' Defaults to True. An empty value counts as disabled, so coloring runs only once some value
    ''' other than trueValue has been stored.
    ''' </summary>
    Public Property DisableColor() As Boolean
        Get
            Dim value As String = getStringDP(disableColorDPTitle)
            If value = trueValue Or value = "" Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            setStringDP(disableColorDPTitle, IIf(value, trueValue, falseValue))
        End Set
    End Property

    ''' <summary>
    ''' Reads the document property list directly, not PoolFileNames, so web settings are not
    ''' consulted here. It returns ByDefault when no name is stored, and XML when the first stored
    ''' name ends in ".xml", compared without regard to case. Only the first entry is checked.
    ''' </summary>
    Public ReadOnly Property PoolSource() As EPoolSource
        Get
            Dim res As List(Of Object) = getStringDPList(poolNameDPTitle)
            If res.Count = 0 Then
                Return EPoolSource.ByDefault
            Else
                If res.Item(0).EndsWith(".xml", StringComparison.InvariantCultureIgnoreCase) Then
                    Return EPoolSource.XML
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Snapshot of PoolFileNamesVal taken at construction. Entries are path strings from document
    ''' properties or, with web settings, objects with a name member. The editing routines require
    ''' exactly one entry.
    ''' </summary>
    Public PoolFileNames As List(Of Object)

    ''' <summary>
    ''' SM.IsSettingsInWeb chooses the source: the web service's pool list, or the pool-name
    ''' document property list.
    ''' </summary>
    Private ReadOnly Property PoolFileNamesVal As List(Of Object)
        Get
            If SM.IsSettingsInWeb Then
                Return CType(WebServiceManager.LoadPulNormList(), List(Of Object))
            Else
                Return getStringDPList(poolNameDPTitle)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Joins the bound names with ";". For example, entries "a.xml" and "b.xml" give "a.xml;b.xml",
    ''' and an empty list gives "".
    ''' </summary>
    Public ReadOnly Property PoolSourceStr() As String
        Get
            Dim res As String = ""
            For Each fn As Object In PoolFileNames
                If SM.IsSettingsInWeb Then
                    ' Late-bound member access that relies on web entries exposing a name member.
                    fn = fn.name
                End If
                If res = "" Then
                    res = CStr(fn)
                Else
                    res = res & ";" & fn
                End If
            Next
            Return res
        End Get
    End Property
    ''' <summary>
    ''' Stores names under the pool-name document property, then runs Prepare. PoolFileNames is not
    ''' refreshed here; CheckPoolSelected reassigns it after this call on its Yes path.
    ''' </summary>
    Public Sub SetPoolSource(ByVal source As EPoolSource, ByVal names As List(Of Object))
        setStringDPList(poolNameDPTitle, names)
        ProjectCalculator.Prepare()
    End Sub
#End Region

    ''' <summary>
    ''' Works only on a task that has assignments. A throwaway TaskCalculator with an empty pool and
    ''' a new logger lists the task's local norms, and each listed assignment is deleted by its
    ''' UniqueID. When any were deleted, Duration is set to 480 minutes, which is 8 hours in MS
    ''' Project's minute units. A task with no local norms keeps its duration.
    ''' </summary>
    Private Shared Sub clearLocalNorms(ByVal proj As Microsoft.Office.Interop.MSProject.Project, ByVal task As Microsoft.Office.Interop.MSProject.Task)
        If task Is Nothing OrElse task.Assignments.Count = 0 Then Exit Sub

        Dim pool As New NormPool
        Dim log As New CalcLogger
        Dim calc As New TaskCalculator(pool, proj, log)
        Dim localNormList As LocalNormReaders = calc.GetLocalNorms(task)
        If localNormList.Count > 0 Then
            For Each localNorm As LocalNormReader In localNormList
                task.Assignments.UniqueID(localNorm.UniqueID).Delete()
            Next
            task.Duration = 8 * 60
        End If
    End Sub

    ''' <summary>
    ''' Runs the per-task overload for every task between AppState.Disable and AppState.Revert. The
    ''' context returned by Disable must be handed back to Revert to restore the state. Blank task
    ''' rows reach the per-task guard as Nothing and are skipped there.
    ''' </summary>
    Public Shared Sub clearLocalNorms(ByVal proj As Microsoft.Office.Interop.MSProject.Project, ByVal tasks As Microsoft.Office.Interop.MSProject.Tasks)
        Dim context As AppState = AppState.Disable(True, True, False)
        For Each task As Microsoft.Office.Interop.MSProject.Task In tasks
            clearLocalNorms(proj, task)
        Next
        AppState.Revert(context)
    End Sub

    ''' <summary>
    ''' Adds the resource columns first. An empty kind clears the filter. Otherwise a resource
    ''' filter named after the kind is created or overwritten, testing the resource-kind custom
    ''' field for equality with kind, and is then applied. Errors go to ShowExtError and are not
    ''' rethrown.
    ''' </summary>
    Public Shared Sub FilterResSheet(Optional ByVal kind As String = "")
        Try
            Dim ppApp As Microsoft.Office.Interop.MSProject.Application = PPInterop.application
            If ppApp.ActiveProject Is Nothing Then Exit Sub
            AddResCols()
            If kind = "" Then
                ppApp.FilterClear()
            Else
                ppApp.FilterEdit(kind, False, True, True, , , SM.RBM.rcfRBResKind, , My.Resources.ApplicationDependentStrings.FILTER_EQUALS, kind)
                ppApp.FilterApply(kind)
            End If
            ppApp = Nothing
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Linear scan of the active project's resource filter names using exact, case-sensitive
    ''' equality. It returns False when the list is empty.
    ''' </summary>
    Private Shared Function resFilterExists(ByVal kind As String) As Boolean
        For Each flt As String In PPInterop.application.ActiveProject.ResourceFilterList
            If flt = kind Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Collects every existing resource name, skipping blank rows that come back as Nothing.
    ''' NormPool.MakeNameUnique then derives the result from base against that list.
    ''' </summary>
    Private Shared Function genUniqueResName(ByVal base As String) As String
        Dim resNames As New List(Of String)
        For Each r As Microsoft.Office.Interop.MSProject.Resource In PPInterop.application.ActiveProject.Resources
            If Not r Is Nothing Then resNames.Add(r.Name)
        Next
        Return NormPool.MakeNameUnique(resNames, base)
    End Function

    ''' <summary>
    ''' Two paths. Without res, default properties for kind get a unique name and are added as a new
    ''' resource of the active project. With res, its properties are loaded, its kind is switched,
    ''' its own name is kept as the base when non-empty and made unique, and name and properties are
    ''' written back between AppState.Disable and AppState.Revert. Errors go to ShowExtError.
    ''' </summary>
    Public Shared Sub CreateResource(Optional ByVal res As Microsoft.Office.Interop.MSProject.Resource = Nothing, Optional ByVal kind As String = Nothing)
        Try
            Dim ppApp As Microsoft.Office.Interop.MSProject.Application = PPInterop.application
            If ppApp.ActiveProject Is Nothing Then Exit Sub

            ' In VB, comparing a string with Nothing is also true for "", so an empty kind falls
            ' back to the current filter name as well. This matches FilterResSheet, which names
            ' filters after kinds.
            If kind = Nothing Then
                kind = ppApp.ActiveProject.CurrentFilter
            End If

            Dim r As New ResProperties(kind, Nothing)
            If res Is Nothing Then
                r.Name = genUniqueResName(r.Name)
                r.AddToProject(ppApp.ActiveProject)
            Else
                r = ResProperties.Load(res)
                r.SetKind(kind)
                If res.Name <> "" Then r.Name = res.Name
                ' res itself is among the active project's resources, so its current name is in
                ' the list passed to MakeNameUnique.
                r.Name = genUniqueResName(r.Name)
                Dim context As AppState = AppState.Disable(False, False, True)
                res.Name = r.Name
                r.SaveToRes(res)
                AppState.Revert(context)
            End If

            ppApp = Nothing
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True at once when a pool is bound. Otherwise the NoPool dialog decides. Yes lets the
    ''' user pick a save path for a new empty pool, then binds and saves it. No creates the pool
    ''' next to the project without asking, but an unsaved project is first offered SaveAs and False
    ''' is returned. Both set EnableCalculation. Exceptions give False, and any other dialog result
    ''' ends with the function's default False.
    ''' </summary>
    Public Function CheckPoolSelected() As Boolean
        If PoolFileNames.Count = 0 Then
            Dim f As New NoPool
            f.ShowDialog()
            If f.DialogResult = Windows.Forms.DialogResult.Yes Then
                Try
                    EnableCalculation = True
                    Dim pool As New NormPool
                    Dim path As String = NormPoolDefaultName
                    ' An unsaved project has an empty Path, so the default name alone becomes the
                    ' suggested path.
                    If proj.Path <> "" Then path = proj.Path & "\" & path
                    If XMLNormPool.ChooseSavePath(path) Then
                        ' With web settings the pool is saved as a PulNormItem with id 0 and the
                        ' path, and SetPoolSource is skipped. The web list is re-read into
                        ' PoolFileNames just below.
                        If SM.IsSettingsInWeb Then
                            XMLNormPool.Save(pool, New PulNormItem(0, path))
                        Else
                            Dim name As New List(Of Object)
                            name.Add(path)
                            SetPoolSource(ProjectCalculator.EPoolSource.XML, name)
                            XMLNormPool.Save(pool, path)
                        End If
                        ' Refreshes the snapshot so the rest of this instance sees the newly bound
                        ' pool.
                        PoolFileNames = PoolFileNamesVal
                        Prepare()
                    End If
                    Return True
                Catch ex As Exception
                    Return False
                End Try
            ElseIf f.DialogResult = Windows.Forms.DialogResult.No Then
                EnableCalculation = True
                If proj.Path = "" Then
                    Try
                        ' Even after a successful SaveAs this call returns False. The pool is
                        ' created on a later call, once proj.Path is set.
                        proj.SaveAs()
                    Catch ex As Exception

                    End Try
                    Return False
                Else
                    Try
                        If proj.Path <> "" Then
                            Dim pool As New NormPool
                            Dim path = proj.Path & "\" & NormPoolDefaultName
                            If SM.IsSettingsInWeb Then
                                XMLNormPool.Save(pool, New PulNormItem(0, path))
                            Else
                                Dim name As New List(Of Object)
                                name.Add(path)
                                SetPoolSource(ProjectCalculator.EPoolSource.XML, name)
                                XMLNormPool.Save(pool, path)
                            End If
                            Prepare()
                        End If
                        Return True
                    Catch ex As Exception
                        Return False
                    End Try
                End If
            Else
                If f.DialogResult = Windows.Forms.DialogResult.Cancel And EnableCalculation = True Then
                End If
            End If
        Else
            Return True
        End If
    End Function
    Public Const MsgNormPoolNotSelected As String = "Для текущего проекта не выбран справочник нормативов"

    ''' <summary>
    ''' Starts from the pool's codes and appends the code of each project resource that has both a
    ''' kind and a code. Underscores in those codes are first rewritten to "~" on the resource
    ''' itself, so "A_1" becomes "A~1" in the project. The returned list is what GenerateCode
    ''' receives as the codes already in use.
    ''' </summary>
    Private Function collectCodes(ByVal pool As NormPool) As List(Of String)
        Dim codes As List(Of String) = pool.GetCodes()
        For Each r As Microsoft.Office.Interop.MSProject.Resource In proj.Resources
            ' AndAlso guards against a Nothing row. The non-short-circuit And inside is safe
            ' because r is known to be set by then.
            If Not r Is Nothing AndAlso (ResProperties.GetKind(r) <> "" And r.Code <> "") Then
                r.Code = r.Code.Replace("_"c, "~"c)
                codes.Add(r.Code)
            End If
        Next
        Return codes
    End Function

    ''' <summary>
    ''' Merges the pool's resources with project resources that have a kind and whose name is not
    ''' yet present, so pool entries win on a name clash. Two pool resources with the same name make
    ''' resDict.Add throw.
    ''' </summary>
    Private Function getResList(ByVal pNormPool As NormPool, ByVal pProj As Microsoft.Office.Interop.MSProject.Project) As List(Of ResProperties)
        Dim resList As List(Of ResProperties) = pNormPool.GetResources()
        Dim resDict As New Dictionary(Of String, ResProperties)
        For Each r As ResProperties In resList
            resDict.Add(r.Name, r)
        Next
        For Each r As Microsoft.Office.Interop.MSProject.Resource In pProj.Resources
            If Not r Is Nothing Then
                If ResProperties.GetKind(r) <> "" AndAlso Not resDict.ContainsKey(r.Name) Then
                    Dim rp As ResProperties = ResProperties.Load(r)
                    resDict.Add(r.Name, rp)
                    resList.Add(rp)
                End If
            End If
        Next
        Return resList
    End Function

    ''' <summary>
    ''' Takes the resource under the active cell; any failure reading it counts as no selection. It
    ''' then ensures a pool is bound and continues only when exactly one is. The kind chooses the
    ''' team editor, the cost-center editor or the complex-resource editor. On OK the pool is saved
    ''' to the same source and returned through activePool; on cancel nothing is saved.
    ''' </summary>
    Public Sub EditSelectedRes(ByRef activePool As NormPool)
        Dim ppApp As Microsoft.Office.Interop.MSProject.Application = PPInterop.application
        Dim res As Microsoft.Office.Interop.MSProject.Resource = Nothing
        Try
            res = ppApp.ActiveCell.Resource
        Catch ex As Exception
        End Try
        If res Is Nothing Then
            MsgBox("Не выбран ресурс")
            Exit Sub
        End If

        CheckPoolSelected()
        ' CheckPoolSelected's result is not used here. This count decides, and zero or several
        ' bound pools end the method without a message.
        If PoolFileNames.Count = 1 Then
            ' A resource without a kind is first turned into one of kind "3.ТРУД" before the pool
            ' is loaded.
            If ResProperties.GetKind(res) = String.Empty Then CreateResource(res, "3.ТРУД")
            Dim sourceName = PoolFileNames(0)
            Dim logger As New CalcLogger
            ' On a failed load, CheckForErrors reports what the logger collected and nothing is
            ' changed.
            Dim pool As NormPool = XMLNormPool.Load(sourceName, logger)
            If pool Is Nothing Then
                logger.CheckForErrors()
                Exit Sub
            End If
            Dim codes As List(Of String) = collectCodes(pool)
            ' Every kinded resource that lacks a code gets one. Each new code is appended to codes
            ' so the next generated code sees it.
            For Each r As Microsoft.Office.Interop.MSProject.Resource In proj.Resources
                If Not r Is Nothing AndAlso (ResProperties.GetKind(r) <> "" And r.Code = "") Then
                    r.Code = NormPool.GenerateCode(codes, r.Name)
                    codes.Add(r.Code)
                End If
            Next
            ' Team path: the team is looked up by the resource's name. If it is absent, one is
            ' built from the resource's properties, and the method stops when that team is not
            ' valid.
            If ResProperties.GetKind(res) = "5.КОМАНДЫ" Then
                'teams block
                Dim teamToEdit As ResourceTeam = Nothing
                For Each t As ResourceTeam In pool.Teams
                    If t.Name = res.Name Then
                        teamToEdit = t
                        Exit For
                    End If
                Next
                If teamToEdit Is Nothing Then
                    Dim rProp As ResProperties = ResProperties.Load(res)
                    teamToEdit = New ResourceTeam(pool, rProp)
                    If Not teamToEdit.IsValid Then Exit Sub
                    ' The lookup above matched on res.Name, while this check uses the new team's
                    ' own Name before adding it.
                    If Not pool.ContainsTeamName(teamToEdit.Name) Then pool.AddTeam(teamToEdit)
                End If
                Dim editTeamForm As New EditTeam(teamToEdit, getResList(pool, proj), pool)
                If editTeamForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    XMLNormPool.Save(pool, sourceName)
                    activePool = pool
                End If
            Else
                'complex resource block
                Dim cr As ComplexResource
                If pool.ContainsResName(res.Name) Then
                    cr = pool.GetCRByName(res.Name)
                    ' An existing pool entry takes the project resource's current code, which may
                    ' have been generated just above.
                    cr.Resource.Code = res.Code
                Else
                    Dim rProp As ResProperties = ResProperties.Load(res)
                    cr = New ComplexResource(pool, rProp)
                    If Not cr.IsValid Then Exit Sub
                    If Not pool.ContainsResName(cr.Name) Then pool.AddCR(cr)
                End If

                ' Cost centers get their own editor. On OK the kind of every pool resource is
                ' written into the project via SaveResKind before the selected resource is
                ' updated.
                If cr.Resource.Category = ResProperties.Categories.Center Then
                    'cost center dialog
                    Dim costCenterEditor As New EditCostCenter(cr, getResList(pool, proj), pool)
                    If costCenterEditor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        For Each poolRes As ComplexResource In pool.Resources
                            poolRes.Resource.SaveResKind(proj)
                        Next
                        ' The name is written before the properties, since the pool entry's name
                        ' may have been changed in the dialog.
                        res.Name = cr.Resource.Name
                        cr.Resource.SaveToRes(res)
                        XMLNormPool.Save(pool, sourceName)
                        activePool = pool
                    End If
                Else
                    'complex resource dialog
                    Dim resourceEditor As New EditComplexRes(cr, getResList(pool, proj), pool)
                    If resourceEditor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        res.Name = cr.Resource.Name
                        cr.Resource.SaveToRes(res)
                        XMLNormPool.Save(pool, sourceName)
                        activePool = pool
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds one task's norms from its current assignments. A selection and exactly one bound
    ''' pool are required. Only the first task in tasks that has assignments is used: its volume and
    ''' complex resource come from the volume assignment, its machine, labor and material norms are
    ''' rewritten, its local norms are cleared and its plan is recalculated. The pool is saved and
    ''' returned even when no task qualified.
    ''' </summary>
    Public Sub UpdatePoolByTasks(ByRef activePool As NormPool, ByVal tasks As Microsoft.Office.Interop.MSProject.Tasks)
        ' The guard reads ppApp.ActiveSelection rather than checking the tasks argument.
        If ppApp.ActiveSelection.Tasks Is Nothing Then
            MsgBox("Не выбрана задача, ресурсы которой будут рассчитаны.")
            Exit Sub
        End If
        If PoolFileNames.Count = 0 Then
            MsgBox("К проекту должен быть привязан справочник для расчета его нормативов.")
            Exit Sub
        End If
        If PoolFileNames.Count > 1 Then
            MsgBox("К проекту должен быть привязан только один справочник для расчета его нормативов.")
            Exit Sub
        End If
        Dim sourceName = PoolFileNames(0)
        Dim logger As New CalcLogger
        Dim pool As NormPool = XMLNormPool.Load(sourceName, logger)
        If pool Is Nothing Then
            logger.CheckForErrors()
            Exit Sub
        End If
        For Each t As Microsoft.Office.Interop.MSProject.Task In tasks
            If Not t Is Nothing AndAlso t.Assignments.Count <> 0 Then
                Dim codes As List(Of String) = collectCodes(pool)
                ' Setting a Decimal to Nothing gives 0, so vol stays 0 when no volume assignment
                ' is found, and the check below catches that.
                Dim vol As Decimal = Nothing
                Dim cr As ComplexResource = Nothing
                ' The first assignment of kind "0.ОБЪЕМЫ" gives the volume (its Work, the quantity
                ' times 60) and the complex resource whose norms are rebuilt. It is taken from the
                ' pool or added to it.
                For Each a As Microsoft.Office.Interop.MSProject.Assignment In t.Assignments
                    If a.ResourceName <> "" Then
                        Dim r As Microsoft.Office.Interop.MSProject.Resource = AssignmentHelper.GetResource(proj, a)
                        If ResProperties.GetKind(r) = "0.ОБЪЕМЫ" Then
                            vol = a.Work / 60
                            If pool.ContainsResName(r.Name) Then
                                cr = pool.GetCRByName(r.Name)
                            Else
                                If r.Code = "" Then
                                    r.Code = NormPool.GenerateCode(codes, r.Name)
                                    codes.Add(r.Code)
                                End If
                                Dim rp As ResProperties = ResProperties.Load(r)
                                cr = New ComplexResource(pool, rp)
                                pool.AddCR(cr)
                            End If
                            Exit For
                        End If
                    End If
                Next
                ' With no volume, no norms change, but the code after this block still clears
                ' local norms and recalculates the task.
                If vol = 0 Then
                    MsgBox("На выбранной задаче отсутствует физ. объем.")
                Else
                    For Each a As Microsoft.Office.Interop.MSProject.Assignment In t.Assignments
                        If a.ResourceName <> "" Then
                            Dim r As Microsoft.Office.Interop.MSProject.Resource = AssignmentHelper.GetResource(proj, a)
                            ' Machines and labor. A new norm splits the assignment units into a
                            ' whole Quantity and a Utilization fraction. For example, units 2.5
                            ' give Quantity 3 and Utilization 2.5 / 3 ≈ 0.833.
                            If ResProperties.GetCategory(r) = ResProperties.Categories.Machine Or ResProperties.GetCategory(r) = ResProperties.Categories.Work Then
                                If r.Code = "" Then
                                    r.Code = NormPool.GenerateCode(codes, r.Name)
                                    codes.Add(r.Code)
                                End If
                                Dim rp As ResProperties = ResProperties.Load(r)
                                Dim norm As SourceNorm
                                If cr.ContainsCode(rp.Code) Then
                                    norm = cr.NormByCode(rp.Code)
                                Else
                                    norm = New SourceNorm(rp)
                                    norm.Quantity = Math.Ceiling(a.Units)
                                    norm.Utilization = a.Units / norm.Quantity
                                    cr.AddNorm(rp, norm)
                                End If

                                ' Hours per unit of volume times crew size. For example, Duration
                                ' 4800 minutes (80 h), vol 40 and Quantity × Utilization = 2.5
                                ' give 80 / 40 × 2.5 = 5. An existing norm keeps its stored
                                ' Quantity and Utilization instead of the assignment's units.
                                norm.Rate = t.Duration / 60 / vol * norm.Quantity * norm.Utilization
                            ElseIf ResProperties.GetCategory(r) = ResProperties.Categories.Material Then
                                If r.Code = "" Then
                                    r.Code = NormPool.GenerateCode(codes, r.Name)
                                    codes.Add(r.Code)
                                End If
                                Dim rp As ResProperties = ResProperties.Load(r)
                                Dim norm As SourceNorm
                                If cr.ContainsCode(rp.Code) Then
                                    norm = cr.NormByCode(rp.Code)
                                Else
                                    norm = New SourceNorm(rp)
                                    cr.AddNorm(rp, norm)
                                End If
                                ' Quantity per unit of volume. For example, work 12000 (a quantity
                                ' of 200) and vol 40 give 5.
                                norm.Rate = a.Work / 60 / vol
                            End If
                        End If
                    Next
                End If
                ' Local-norm assignments are removed, and the duration is reset, before the plan
                ' is recalculated against the updated pool.
                clearLocalNorms(proj, t)
                Dim calc As New TaskCalculator(pool, proj, logger)
                calc.CalculateTaskPlan(t)
                ' Only the first task with assignments is processed; the remaining tasks are not
                ' visited.
                Exit For
            End If
        Next
        ' Saved back to the same source and handed to the caller through activePool.
        XMLNormPool.Save(pool, sourceName)
        activePool = pool
        MsgBox("Справочник нормативов обновлен.")
    End Sub
End Class
End Namespace
