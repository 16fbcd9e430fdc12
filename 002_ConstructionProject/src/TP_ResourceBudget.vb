' Adds a resource and budget calculation module to a Microsoft Project add-in, with commands to
' load norm pools, edit norms and resources, assign resources to tasks, filter the resource sheet
' and calculate plan or actual values. Each command is registered with CallbackRegistrator under a
' ribbon id, or placed on a command bar when the host has no ribbon, and every handler except the
' log views first checks that the module's custom-field settings are filled. The loaded NormPool
' is cached in normStore and reused by updateNormStore while the project's pool source is
' unchanged. Calculations run between AppState.Disable and AppState.Revert, write to the shared
' CalcLogger, and publish the running ProjectCalculator through SM so that nested calls reuse it.
Imports System.Runtime.InteropServices
Imports ConstructionProject.ResourceBudget
Imports Microsoft.Office.Interop.MSProject

Partial Class TP_ResourceBudget
    Inherits ConstructionProject.TPModule

    ''' <summary>
    ''' Command bar used only when CallbackRegistrator.Ribbon is false; it stays Nothing in ribbon
    ''' mode.
    ''' </summary>
    Private toolbar As ToolbarManager
    Private filterResList As Microsoft.Office.Core.CommandBarComboBox
    Private createResButton As Microsoft.Office.Core.CommandBarButton
    Private editResButton As Microsoft.Office.Core.CommandBarButton
    Private createCRButton, addToCRButton As Microsoft.Office.Core.CommandBarButton
    Private editNormsButton, assignResButton As Microsoft.Office.Core.CommandBarButton
    Private editTaskButton As Microsoft.Office.Core.CommandBarButton
    Private calculateButton As Microsoft.Office.Core.CommandBarButton
    Private factButtons As Microsoft.Office.Core.CommandBarComboBox
    Private factButton As Microsoft.Office.Core.CommandBarButton
    Private logButton, taskLogButton As Microsoft.Office.Core.CommandBarButton
    Private reloadButton As Microsoft.Office.Core.CommandBarButton
    Private colorizeButton As Microsoft.Office.Core.CommandBarButton
    Private settingsButton As Microsoft.Office.Core.CommandBarButton
    ''' <summary>
    ''' Application captured in Init; every handler reads the active project, cell and selection
    ''' through it.
    ''' </summary>
    Private ppApp As Application
    ''' <summary>
    ''' One logger shared by all calculations: each run calls Init to clear it, and the log views
    ''' show whatever the latest run left in it.
    ''' </summary>
    Private logger As CalcLogger
    ''' <summary>
    ''' Cached norm pool. updateNormStore replaces it when the project's pool source changes,
    ''' editNormsClick replaces it with the edited pool, and editResClick and calcNormsClick use it
    ''' as it stands.
    ''' </summary>
    Private normStore As NormPool

    ''' <summary>
    ''' Message shown when a command needs an active project and none is open.
    ''' </summary>
    Const msgProjNotOpen = "Расcчитываемый проект должен быть открыт"
    Const msgNoSelection = "Необходимо выделить задачу"

    ''' <summary>
    ''' Public license messages for team, volume and labour-resource editing; this class does not
    ''' use them itself.
    ''' </summary>
    Public Const msgLicenseNoTeams = "Лицензионное ограничение: редактирование команд недоступно"
    Public Const msgLicenseNoVolumes = "Лицензионное ограничение: редактирование физ. объемов недоступно"
    Public Const msgLicenseNoWorkRes = "Лицензионное ограничение: редактирование трудовых ресурсов недоступно"

    '**************** CALLBACKS ****************

    ''' <summary>
    ''' Toolbar of hosts without a ribbon: the module's main commands as buttons. Each button is
    ''' registered under the ribbon's id, and its click runs that command.
    ''' </summary>
    Private Sub addButtons()
        Dim commands As New List(Of KeyValuePair(Of String, CallbackRegistrator.Callback)) From {
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_ProjSettings", AddressOf selectPoolClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_ReloadNorms", AddressOf reloadClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_EditNorms", AddressOf editNormsClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_CreateRes", AddressOf createResClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_EditRes", AddressOf editResClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_AssignRes", AddressOf assignResClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_EditTask", AddressOf editTaskClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_CalculatePlan", AddressOf calculateClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_CalculateFactWithPeriod", AddressOf factClick),
            New KeyValuePair(Of String, CallbackRegistrator.Callback)("RB_BTN_Colorize", AddressOf colorizeClick)}
        ' Each pair's key is both the ribbon id and the caption key for the button, so the toolbar
        ' offers a subset of the ribbon commands with the same handlers.
        For Each c In commands
            ' Registration gives the descriptor that OnAction later resolves by key; the button is
            ' stored in it so the registrator can reach the control.
            Dim cbDescr = CallbackRegistrator.RegisterCallback(c.Key, c.Value, False, False)
            cbDescr.ctrl = toolbar.AddButton(c.Key)
            If cbDescr.ctrl IsNot Nothing Then
                ' The key is kept in Tag so one shared lambda can work out which command was
                ' clicked.
                cbDescr.ctrl.Tag = c.Key
                ' Every button routes through OnAction with its Tag, so a click follows the same
                ' callback path as the matching ribbon button.
                AddHandler cbDescr.ctrl.Click, Sub(ctrl As Microsoft.Office.Core.CommandBarButton, ByRef cancel As Boolean) CallbackRegistrator.OnAction(CStr(ctrl.Tag))
            End If
        Next
        ' Shown only after all buttons are added, so the bar appears complete.
        toolbar.Show()
    End Sub

    Private Sub createToolBar()
        Try
            ' In ribbon mode only callbacks are registered; the ribbon markup supplies the
            ' controls and calls back by these ids. The ids must match the markup exactly, or the
            ' button does nothing.
            If CallbackRegistrator.Ribbon Then
                '################################### RIBBON ####################################################

                CallbackRegistrator.RegisterCallback("RB_BTN_ProjSettings", New CallbackRegistrator.Callback(AddressOf selectPoolClick), False, False)

                CallbackRegistrator.RegisterCallback("RB_BTN_ReloadNorms", New CallbackRegistrator.Callback(AddressOf reloadClick), False, False)

                CallbackRegistrator.RegisterCallback("RB_BTN_AssignVol", New CallbackRegistrator.Callback(AddressOf assignOperClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_AssignRes", New CallbackRegistrator.Callback(AddressOf assignResClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_EditTask", New CallbackRegistrator.Callback(AddressOf editTaskClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_ClearLocal", New CallbackRegistrator.Callback(AddressOf clearLocalClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_ClearLocalSelected", New CallbackRegistrator.Callback(AddressOf clearLocalSelClick), False, False)

                CallbackRegistrator.RegisterCallback("RB_BTN_CalculatePlan", New CallbackRegistrator.Callback(AddressOf calculateClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_CalculateFactWithPeriod", New CallbackRegistrator.Callback(AddressOf factClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_CalculateFactAllPeriods", New CallbackRegistrator.Callback(AddressOf factClickAllPeriods), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_CalculateFactWithoutPeriod", New CallbackRegistrator.Callback(AddressOf factClickWithoutPeriods), False, False)

                CallbackRegistrator.RegisterCallback("RB_BTN_ShowLog", New CallbackRegistrator.Callback(AddressOf logClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_ShowTaskLog", New CallbackRegistrator.Callback(AddressOf taskLogClick), False, False)

                CallbackRegistrator.RegisterCallback("RB_BTN_Colorize", New CallbackRegistrator.Callback(AddressOf colorizeClick), False, False)


                CallbackRegistrator.RegisterCallback("RB_BTN_FilterVolume", New CallbackRegistrator.Callback(AddressOf filterVolumeClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterWork", New CallbackRegistrator.Callback(AddressOf filterWorkClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterHelper", New CallbackRegistrator.Callback(AddressOf filterHelperClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterDriver", New CallbackRegistrator.Callback(AddressOf filterDriverClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterMaterial", New CallbackRegistrator.Callback(AddressOf filterMaterialClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterMaterialSet", New CallbackRegistrator.Callback(AddressOf filterMaterialSetClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterComponent", New CallbackRegistrator.Callback(AddressOf filterComponentClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterMachine", New CallbackRegistrator.Callback(AddressOf filterMachineClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterItem", New CallbackRegistrator.Callback(AddressOf filterItemClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterPayment", New CallbackRegistrator.Callback(AddressOf filterPaymentClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterCC", New CallbackRegistrator.Callback(AddressOf filterCCClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterWC", New CallbackRegistrator.Callback(AddressOf filterWCClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterMC", New CallbackRegistrator.Callback(AddressOf filterMCClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterTeam", New CallbackRegistrator.Callback(AddressOf filterTeamClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterFinLimit", New CallbackRegistrator.Callback(AddressOf filterFinLimitClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_FilterDlvLimit", New CallbackRegistrator.Callback(AddressOf filterDlvLimitClick), False, False)

                CallbackRegistrator.RegisterCallback("RB_BTN_ResetFilter", New CallbackRegistrator.Callback(AddressOf resetFilterClick), False, False)

                CallbackRegistrator.RegisterCallback("RB_BTN_EditNorms", New CallbackRegistrator.Callback(AddressOf editNormsClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_EditRes", New CallbackRegistrator.Callback(AddressOf editResClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_CreateRes", New CallbackRegistrator.Callback(AddressOf createResClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_LocalNorms", New CallbackRegistrator.Callback(AddressOf localNormsClick), False, False)
                CallbackRegistrator.RegisterCallback("RB_BTN_CalcNorms", New CallbackRegistrator.Callback(AddressOf calcNormsClick), False, False)

                ' The test id only runs the settings check, so it shows which module settings are
                ' still missing.
                CallbackRegistrator.RegisterCallback("TestRBM", New CallbackRegistrator.Callback(AddressOf testRBMClick), False, False)

                '################################### RIBBON ####################################################
            Else
                '################################### TOOLBAR ####################################################

                toolbar = New ToolbarManager(ppApp, "TP Resource and Budget")

                ' Builds the command bar buttons from the shared command list.
                addButtons()

                '################################### TOOLBAR ####################################################
            End If

        Catch ex As Exception
            ' Any failure while registering callbacks or building the bar is shown, and Init still
            ' goes on to create the logger.
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns true only when all eleven custom-field settings of the module are non-empty.
    ''' Otherwise it collects the names of the empty ones and, unless quiet, lists them one per
    ''' line; with RBRate and RBFormula empty the box shows the heading line followed by those two
    ''' names.
    ''' </summary>
    Private Shared Function settingsValid(Optional ByVal quiet As Boolean = False) As Boolean
        Dim ar As New List(Of String)

        If cfRBNormCode = String.Empty Then ar.Add("RBNormCode")
        If cfRBFixedExpense = String.Empty Then ar.Add("RBFixedExpense")
        If cfRBProductivity = String.Empty Then ar.Add("RBProductivity")
        If cfRBRate = String.Empty Then ar.Add("RBRate")
        If cfRBQuantity = String.Empty Then ar.Add("RBQuantity")
        If cfRBUtilization = String.Empty Then ar.Add("RBUtilization")
        If cfRBCorrection = String.Empty Then ar.Add("RBCorrection")
        If cfRBActualMode = String.Empty Then ar.Add("RBActualMode")
        If cfRBAssnResKind = String.Empty Then ar.Add("RBAssnResKind")
        If cfRBCalcMode = String.Empty Then ar.Add("RBCalcMode")
        If cfRBFormula = String.Empty Then ar.Add("RBFormula")

        ' An empty list means every required setting is present.
        If ar.Count = 0 Then
            Return True
        Else
            ' Quiet mode lets ResIsVirtual run the check without raising a message box on every
            ' call.
            If Not quiet Then
                Dim s As String = "Не заданы следующие настройки модуля:"
                For Each item In ar
                    s += vbCrLf + item
                Next
                MsgBox(s)
            End If
            Return False
        End If
    End Function

    ''' <summary>
    ''' Plan calculation: settings check, warning about local resources on server projects, then
    ''' Calculate with all flags false.
    ''' </summary>
    Private Sub calculateClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ' The result is not used; the only effect that stops the calculation is the exception
        ' thrown when the user declines.
        checkMultipleOpenedProjects()
        Calculate()
    End Sub

    Private Sub factClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        ' The EDU license blocks both fact modes that are checked here; the handler for
        ' calculation without periods makes no such check.
        If Activation.License = EnumLicenseType.EDU.ToString Then
            MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_FactCalcMode), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Not settingsValid() Then Exit Sub
        checkMultipleOpenedProjects()
        ' Fact calculation with only useActual set.
        Calculate(True)
    End Sub

    Private Sub factClickAllPeriods(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Activation.License = EnumLicenseType.EDU.ToString Then
            MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_FactCalcMode), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Not settingsValid() Then Exit Sub
        checkMultipleOpenedProjects()
        ' Fact calculation that also takes closed periods into account.
        Calculate(True, True)
    End Sub

    Private Sub factClickWithoutPeriods(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        checkMultipleOpenedProjects()
        ' Fact calculation with the without-periods flag set and closed periods left false.
        Calculate(True, , True)
    End Sub

    ''' <summary>
    ''' Opens the calculation settings dialog for the active project and saves the settings only
    ''' when the dialog ends with OK.
    ''' </summary>
    Private Sub selectPoolClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            Dim p As Project = application.ActiveProject
            If p Is Nothing Then
                MsgBox(msgProjNotOpen)
                Exit Sub
            End If

            ' ProjectCalculator here is used as a settings holder for the active project, which
            ' the dialog reads and writes.
            Dim settings = New ProjectCalculator(p)
            Dim form = New CalcSettings(settings)
            form.ShowDialog()
            ' Cancel or close leaves the stored settings unchanged.
            If form.DialogResult = System.Windows.Forms.DialogResult.OK Then
                form.SaveSettings(settings)
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Forces the norm pools to reload from the project's pool files even when the cached store
    ''' already matches, unlike updateNormStore.
    ''' </summary>
    Private Sub reloadClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            Dim p As Project = ppApp.ActiveProject
            If p Is Nothing Then
                MsgBox(msgProjNotOpen)
                Exit Sub
            End If

            Dim settings = New ProjectCalculator(p)
            ' Pool file names come from the project settings; an empty list means no norm pool is
            ' chosen.
            Dim normStoreFiles = settings.PoolFileNames

            If normStoreFiles.Count = 0 Then
                MsgBox("Для текущего проекта не выбран справочник нормативов")
            Else
                ' Clears the shared log so the error check below reports only this load.
                logger.Init()
                normStore = New NormPool
                For Each poolFile In normStoreFiles
                    ' Every file is loaded and merged into one new NormPool, in the order the
                    ' settings list them.
                    normStore.AddPool(XMLNormPool.Load(poolFile, logger))
                Next
                ' The success message appears only when the error check finds nothing; otherwise
                ' the check itself reports the problems.
                If Not logger.CheckForErrors Then
                    MsgBox("Справочник нормативов успешно загружен")
                End If
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Shared body of the two assign commands. It requires a selected non-summary task, makes sure
    ''' norms are loaded, lets the user pick a resource of the given dialog type and assigns it to
    ''' the task with the entered work.
    ''' </summary>
    Private Sub assignRes(ByVal formType As AssignResDlg.DlgType)
        Try
            Dim task As Task
            Try
                ' ActiveCell can throw when no cell is active, so a throw counts the same as no
                ' task.
                task = ppApp.ActiveCell.Task
            Catch ex As Exception
                MsgBox(msgNoSelection)
                Exit Sub
            End Try
            If task Is Nothing Then
                MsgBox(msgNoSelection)
                Exit Sub
            End If
            ' Summary tasks are rejected before the dialog opens, so no resource gets added to the
            ' project for them.
            If task.Summary Then
                MsgBox("Назначение на суммарную задачу невозможно")
                Exit Sub
            End If

            Dim project = ppApp.ActiveProject
            Dim settings = New ProjectCalculator(project)

            ' Loud mode tells the user when the project has no norm pool chosen.
            If updateNormStore(settings, True) Then
                Dim d As New AssignResDlg(normStore, formType)
                If Not d.ShowDialog = System.Windows.Forms.DialogResult.OK Then Exit Sub
                Dim localRes = d.SelectedRes
                ' The chosen norm resource is copied into the project's resource sheet, and the
                ' project resource is what gets assigned.
                Dim projectRes = localRes.AddToProject(project)
                ' The norm code is copied onto the project resource so later calculations can
                ' match it back to the pool.
                projectRes.Code = localRes.Code
                ' Only the third disable flag is set around creating the assignment, and the saved
                ' state is restored right after.
                Dim s = AppState.Disable(False, False, True)
                Dim assn = AssignmentHelper.GetOrCreateAssnByRes(task, projectRes)
                AppState.Revert(s)
                ' Project stores assignment work in minutes, so hours from the dialog are
                ' multiplied by 60; 7.5 hours becomes 450 minutes.
                assn.Work = d.Work * 60D
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub assignOperClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        assignRes(AssignResDlg.DlgType.Volume)
    End Sub

    Private Sub assignResClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        assignRes(AssignResDlg.DlgType.ComplexRes)
    End Sub

    Private Sub logClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        ' Shows the log of the last calculation or load, or the given message when it is empty.
        logger.PrepareLogWindow.ShowNotEmpty("Журнал последнего расчёта пуст")
    End Sub

    Private Sub taskLogClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim t As Task
            Try
                t = ppApp.ActiveCell.Task
            Catch ex As Exception
                MsgBox(msgNoSelection)
                Exit Sub
            End Try
            If t Is Nothing Then
                MsgBox(msgNoSelection)
                Exit Sub
            End If

            ' The log view is prepared from the shared logger and then narrowed to one task.
            Dim lw As GlobalLogView = logger.PrepareLogWindow()
            ' Entries are matched on the task's UniqueID as text, so the filter works even after
            ' tasks are renumbered.
            lw.objFilter = t.UniqueID.ToString
            lw.updateLog()
            lw.ShowNotEmpty("В журнале отсутствуют записи об указанной задаче")
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Makes sure normStore holds the pools chosen for the project behind settings. It returns
    ''' false when the project has no pool files; otherwise it reuses the cached store when its
    ''' Source equals the project's pool source string and is non-empty, and loads and merges all
    ''' pool files when it does not.
    ''' </summary>
    Private Function updateNormStore(ByRef settings As ProjectCalculator, Optional ByVal loud As Boolean = False) As Boolean
        '1. Справочники не используются для текущего проекта
        Dim poolFiles = settings.PoolFileNames
        ' No pool files: calculation can't use norms, which is logged as a warning and, in loud
        ' mode, shown to the user.
        If poolFiles.Count = 0 Then
            ' Also drops the shared flag that tells CalculateTasks and ResIsVirtual to reuse the
            ' running calculator, so later calls build their own.
            SM.RBMKeepProjCalc = False
            logger.Log("Для текущего проекта не выбран справочник нормативов", -1, GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
            If loud Then
                MsgBox("Для текущего проекта не выбран справочник нормативов")
            End If
            Return False
        End If

        '2. Справочники загружены и брать из него
        Dim prevPoolSource As String = ""
        ' With no store loaded yet the previous source stays empty, which forces a load below.
        If normStore IsNot Nothing Then prevPoolSource = normStore.Source

        ' Reuse needs a non-empty cached source equal to the project's; a project that switched to
        ' other pool files gets a fresh load.
        If prevPoolSource <> "" And prevPoolSource = settings.PoolSourceStr Then
            logger.Log("Используется загруженный справочник нормативов: " & prevPoolSource, -1, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        Else
            '3. Загрузка справочника нормативов
            normStore = New NormPool
            ' Load problems go to the logger and don't stop the loop; callers see them through
            ' CheckForErrors.
            For Each poolFile In poolFiles
                normStore.AddPool(XMLNormPool.Load(poolFile, logger))
            Next
            If normStore Is Nothing Then Return False
        End If

        Return True
    End Function

    Sub Calculate(Optional ByVal useActual As Boolean = False, Optional ByVal useClosedPeriods As Boolean = False, Optional ByVal useWithoutPeriods As Boolean = False)
        '------------------------------------
        If LicenseRestrictions.CheckRestrictionsRBM(True) Then
            ' The RBM license check returns true when the license restricts this module, and then
            ' no calculation runs.
            Exit Sub
        End If
        '------------------------------------

        If ppApp.ActiveProject IsNot Nothing AndAlso ppApp.ActiveProject.Path = "" Then
            ' A project that was never saved has an empty Path. Saving ends the command either
            ' way, so the user has to start the calculation again after saving.
            If MsgBox("Для продолжения нужно сохранить проект. Сохранить?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                application.FileSave()
                Exit Sub
            Else
                Exit Sub
            End If
        End If

        Try
            Dim calculatedProject = ppApp.ActiveProject
            If calculatedProject Is Nothing Then
                MsgBox(msgProjNotOpen)
                Exit Sub
            End If

            ' All three disable flags are set for the whole calculation; the saved state is
            ' restored after success, and on failure everything is enabled again instead.
            Dim stateStorage = AppState.Disable(True, True, True)

            ' Clears the log so that it and the error check below cover only this run.
            logger.Init()

            Dim calc As New ProjectCalculator(calculatedProject)
            ' The project's own setting can turn logging off for its runs.
            logger.Disable = calc.DisableLog

            ' While this flag is true, CalculateTasks and ResIsVirtual take the calculator from SM
            ' instead of building a new one, so nested calls during ProcessAllTasks share this
            ' instance.
            SM.RBMKeepProjCalc = True
            Try
                ' Published before the norms load so that any nested call sees the same settings.
                SM.RBMProjCalcCopy = calc

                If updateNormStore(calc) Then
                    '3. Рассчет
                    calc.ProcessAllTasks(useActual, normStore, logger, useClosedPeriods, useWithoutPeriods)
                End If
            Catch
                Throw
            Finally
                ' The flag is cleared even when the calculation throws, so a failed run does not
                ' leave a stale calculator for later calls.
                SM.RBMKeepProjCalc = False
            End Try

            ' Reports errors collected during the run; the return value is not used here.
            logger.CheckForErrors()

            ' Restores the state saved before the calculation.
            AppState.Revert(stateStorage)

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            ' After an error the saved state is not restored; everything is switched back on
            ' instead.
            AppState.EnableAll()
        End Try
    End Sub

    ''' <summary>
    ''' For every resource in the Limit category, replaces its availability list with monthly values
    ''' taken from the resource's own cumulative work. It walks from the first day of the start
    ''' month to the project finish and gives each month's total, in hours, as the availability of
    ''' the following month.
    ''' </summary>
    Private Sub CalcAvailabilitys(ByVal calculatedProject As Microsoft.Office.Interop.MSProject.Project)
        'пересчитать проект, чтобы можно было получить суммарные объемы в ресурсах лимита
        application.CalculateProject()

        ' Raw text of the timescaled value; an empty string means no work in that month.
        Dim data As String
        Dim cumWorkVol As Double = 0.0

        Dim DateToCalculate As Date
        '-------------перебираем все ресурсы проекта-------------
        For Each res As Resource In calculatedProject.Resources
            'для ресурсов лимитов (объема или ресурсы с БИТ) учитываем фактическую рабочую силу
            If ResProperties.GetCategory(res) = ResProperties.Categories.Limit Then
                'очищаем прежние доступности
                For Each avail As Availability In res.Availabilities
                    avail.Delete()
                Next
                '---------- проходим все месяцы проекта и устанавливаем доступности-------
                DateToCalculate = calculatedProject.ProjectStart
                ' Moves to the first of the month: a start on the 17th gives AddDays(-16), which
                ' lands on the 1st.
                DateToCalculate = DateToCalculate.AddDays(-DateToCalculate.Day + 1)
                ' Each pass covers one calendar month. A month with 4800 minutes of cumulative
                ' work gives 80 hours, set as availability from the first to the last day of the
                ' next month; months with no work add nothing.
                While DateToCalculate <= calculatedProject.ProjectFinish
                    cumWorkVol = 0.0
                    '-------- для месяца получаем суммарную трудоемкость ---------
                    data = res.TimeScaleData(DateToCalculate, DateToCalculate.AddMonths(1), PjResourceTimescaledData.pjResourceTimescaledCumulativeWork, PjTimescaleUnit.pjTimescaleMonths, 1)(1).Value
                    ' Forces collection after each timescale query so the COM objects it returned
                    ' are released before the next month.
                    GC.Collect() : GC.WaitForPendingFinalizers()
                    ' Empty data is treated as zero work, which leaves that month without an
                    ' availability entry.
                    If data = "" Then
                        cumWorkVol = 0.0
                    Else
                        'в минутах переводим в часы
                        cumWorkVol = CType(data, Double) / 60.0
                    End If
                    '------------------------
                    If cumWorkVol > 0.0 Then
                        'задаем доступности начиная с начала месяца (DateToCalculate.AddMonths(1)) до конца месяца (DateToCalculate.AddMonths(2).AddDays(-1)) со скоростью начисления cumWorkVol
                        res.Availabilities.Add(DateToCalculate.AddMonths(1), DateToCalculate.AddMonths(2).AddDays(-1), cumWorkVol)
                    End If
                    '-----получаем следующий месяц ресурса---------------------------------------------------------------
                    DateToCalculate = DateToCalculate.AddMonths(1)
                    '--------------------------------------
                End While
                'устанавливаем дату окончания доступности в NA для последнего периода
                If res.Availabilities(res.Availabilities.Count).AvailableTo > calculatedProject.ProjectFinish Then
                    ' The last entry can reach past the project finish because it covers the month
                    ' after the last one processed; its end is then set to the undefined date,
                    ' leaving it open.
                    res.Availabilities(res.Availabilities.Count).AvailableTo = My.Resources.ApplicationDependentStrings.UndefinedDate
                End If
            End If
        Next
    End Sub

    Private Sub colorizeClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            If ppApp.ActiveProject Is Nothing Then MsgBox(msgProjNotOpen) : Exit Sub
            Dim stateStorage = AppState.Disable(False, True, False)
            CustomProject.ColorizeAssignments(SM.cfRBAssnResKind, 0)
            AppState.Revert(stateStorage)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            AppState.EnableAll()
        End Try
    End Sub

    ''' <summary>
    ''' For assignments whose resource kind is not "0.ОБЪЕМЫ", stores the fact actualization mode in
    ''' the assignment's ActualMode field. Nothing is written when the actual-mode setting is empty.
    ''' </summary>
    Sub DisableActualCalculation(ByRef a As Microsoft.Office.Interop.MSProject.Assignment)
        ' Volume resources keep their current actual mode.
        If ResProperties.GetKind(a.Resource) <> "0.ОБЪЕМЫ" Then
            Dim s = AppState.Disable(False, False, True)
            ' The setting being non-empty means the ActualMode field is configured in the project.
            If SM.cfRBActualMode <> "" Then
                XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "ActualMode", LocalNorm.ActualModeToStr(LocalNorm.ActualizationMode.fact))
            End If
            AppState.Revert(s)
        End If
    End Sub

    ''' <summary>
    ''' Calculates one task. When the task belongs to an inserted subproject, it opens that
    ''' subproject's file and finds the matching task there before running the calculator on it.
    ''' </summary>
    Sub CalculateTask(ByVal p As Project, ByVal t As Microsoft.Office.Interop.MSProject.Task, Optional ByVal fields As List(Of PjAssignmentField) = Nothing)
        Try
            '1. проверка, что запускается на задаче из открытого проекта
            Dim calculatedProject As Project
            Dim calculatedTask As Microsoft.Office.Interop.MSProject.Task

            ' t.Project holds the name of the project that owns the task; for a task of the master
            ' project itself it equals the master file name without extension, e.g. "Main" for
            ' "Main.mpp".
            If t.Project = IO.Path.GetFileNameWithoutExtension(p.Name) Then
                'запускается на задаче из текущего проекта
                calculatedProject = p
                calculatedTask = t
            Else
                calculatedProject = Nothing
                calculatedTask = Nothing
                'запускается на задаче из вложенного проекта
                Try
                    ' The subproject file is expected in the same folder as the master, e.g. the
                    ' master's Path & "\Sub" for a task owned by "Sub".
                    If application.FileOpenEx(p.Path & "\" & t.Project) Then
                        calculatedProject = application.ActiveProject
                        For Each vpt As Task In calculatedProject.Tasks
                            ' A task counts as the same one only when it belongs to the opened
                            ' file and matches on both ID and Name.
                            If vpt.Project = IO.Path.GetFileNameWithoutExtension(calculatedProject.Name) AndAlso (vpt.ID = t.ID And vpt.Name = t.Name) Then
                                calculatedTask = vpt
                                Exit For
                            End If
                        Next
                    End If
                Catch ex As Exception
                End Try
                'если вложенный проект не открылся, выходим
                If calculatedTask Is Nothing Then
                    ' If the file did not open, threw, or held no matching task, nothing is
                    ' calculated and no message is shown.
                    Exit Sub
                End If
            End If

            '4. Настраиваем калькулятор
            Dim calc As New ProjectCalculator(calculatedProject)
            ' The project's settings can switch calculation off, and then the task is left
            ' unchanged.
            If Not calc.EnableCalculation Then Exit Sub

            Dim stateStorage = AppState.Disable(True, True, True)
            logger.Init()
            logger.Disable = calc.DisableLog

            '------------------------------------
            ' Рассчет норм
            '------------------------------------
            If updateNormStore(calc) Then calc.ProcessTask(calculatedTask, fields, normStore, logger)

            logger.CheckForErrors()

            AppState.Revert(stateStorage)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            AppState.EnableAll()
        End Try

    End Sub

    ''' <summary>
    ''' Recalculates the given tasks from the norms, refreshes their visual columns, and colours
    ''' assignments unless the project turns colouring off. Nested inside a running Calculate, it
    ''' reuses the calculator published in SM.
    ''' </summary>
    Sub CalculateTasks(ByRef p As Project, ByVal tasks As Dictionary(Of Integer, Task))
        Try
            '2. Предварительная синхронизация таблицы нормативов
            ' 2.1. Получение справочников из проекта
            Dim calc As ProjectCalculator
            ' The shared calculator is taken only while Calculate has its flag set; otherwise one
            ' is built for p.
            If SM.RBMKeepProjCalc Then
                calc = SM.RBMProjCalcCopy
            Else
                calc = New ProjectCalculator(p)
            End If

            ' A project with calculation switched off is left unchanged.
            If Not calc.EnableCalculation Then Exit Sub

            ' The adapter is created before the loop so it can refresh each task right after its
            ' plan is calculated.
            Dim vc = Modules.VisualColumns.CreateAdapter
            Dim stateStorage = AppState.Disable(True, True, True)
            logger.Init()
            logger.Disable = calc.DisableLog

            If updateNormStore(calc) Then
                ' CheckResourceLimit is true only when no norm store is loaded, and then no task
                ' is calculated.
                If CheckResourceLimit(normStore) Then Exit Sub
                '------------------------------------
                ' Рассчет норм
                '------------------------------------

                Dim taskCalc As New TaskCalculator(normStore, p, logger)

                ' Tasks are calculated in the dictionary's value order, and each one's visual
                ' columns are read straight after its own calculation.
                For Each t In tasks.Values
                    taskCalc.CalculateTaskPlan(t)
                    ' Refreshes the visual columns so they show the values just written.
                    vc.ReadAllVC(t)
                Next

                'colorize
                If Not calc.DisableColor Then CustomProject.ColorizeAssignments(SM.cfRBAssnResKind, 0)
            End If

            logger.CheckForErrors()

            AppState.Revert(stateStorage)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            AppState.EnableAll()
        End Try
    End Sub

    Private Sub createResClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.CreateResource(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Combo-box form of the resource filters: the selected item's text is compared with each
    ''' filter caption and the matching kind code is applied. Text that matches no caption leaves
    ''' the sheet unfiltered as before.
    ''' </summary>
    Private Sub filterResourceClick(ByVal ctrl As Microsoft.Office.Core.CommandBarComboBox)
        If Not settingsValid() Then Exit Sub
        Dim txt As String
        ' Reads the item text at the selected index through the combo box's default indexed
        ' member.
        txt = ctrl(ctrl.ListIndex)
        ' Captions come from resources, so a changed caption text changes which branch matches.
        If txt = My.Resources.strings.RB_BTN_FilterVolume Then
            ProjectCalculator.FilterResSheet("0.ОБЪЕМЫ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterWork Then
            ProjectCalculator.FilterResSheet("3.ТРУД")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterHelper Then
            ProjectCalculator.FilterResSheet("3.ПОМОЩН")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterDriver Then
            ProjectCalculator.FilterResSheet("3.ВОДИТ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterMaterial Then
            ProjectCalculator.FilterResSheet("2.МАТ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterMaterialSet Then
            ProjectCalculator.FilterResSheet("2.КОМПЛ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterComponent Then
            ProjectCalculator.FilterResSheet("2.ПОЛУФ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterMachine Then
            ProjectCalculator.FilterResSheet("4.МАШ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterItem Then
            ProjectCalculator.FilterResSheet("1.СТАТЬИ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterPayment Then
            ProjectCalculator.FilterResSheet("1.ОПЛАТА")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterCC Then
            ProjectCalculator.FilterResSheet("6.ЦЕНТРЫ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterWC Then
            ProjectCalculator.FilterResSheet("6.ЦТРУД")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterMC Then
            ProjectCalculator.FilterResSheet("6.ЦМАТ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterTeam Then
            ProjectCalculator.FilterResSheet("5.КОМАНДЫ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterFinLimit Then
            ProjectCalculator.FilterResSheet("7.ЛИМИТЫ")
        ElseIf txt = My.Resources.strings.RB_BTN_FilterDlvLimit Then
            ProjectCalculator.FilterResSheet("7.ЛИМПОСТ")
        End If
    End Sub

    ''' <summary>
    ''' Each filter command applies one fixed resource-kind code to the resource sheet; the codes
    ''' must match the kinds stored on resources.
    ''' </summary>
    Private Sub filterVolumeClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("0.ОБЪЕМЫ")
    End Sub

    Private Sub filterWorkClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("3.ТРУД")
    End Sub

    Private Sub filterHelperClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("3.ПОМОЩН")
    End Sub

    Private Sub filterDriverClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("3.ВОДИТ")
    End Sub

    Private Sub filterItemClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("1.СТАТЬИ")
    End Sub

    Private Sub filterPaymentClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("1.ОПЛАТА")
    End Sub

    Private Sub filterMaterialClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("2.МАТ")
    End Sub

    Private Sub filterMaterialSetClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("2.КОМПЛ")
    End Sub

    Private Sub filterComponentClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("2.ПОЛУФ")
    End Sub

    Private Sub filterMachineClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("4.МАШ")
    End Sub

    Private Sub filterTeamClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("5.КОМАНДЫ")
    End Sub

    Private Sub filterCCClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("6.ЦЕНТРЫ")
    End Sub

    Private Sub filterWCClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("6.ЦТРУД")
    End Sub

    Private Sub filterMCClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("6.ЦМАТ")
    End Sub

    Private Sub filterFinLimitClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("7.ЛИМИТЫ")
    End Sub

    Private Sub filterDlvLimitClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ProjectCalculator.FilterResSheet("7.ЛИМПОСТ")
    End Sub

    Private Sub resetFilterClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        ' An empty kind code removes the kind filter.
        ProjectCalculator.FilterResSheet("")
    End Sub

    ''' <summary>
    ''' Lets the user pick one of the project's pool files, edit it in PoolEditor and, after
    ''' confirming, save it. The edited pool then becomes the cached store.
    ''' </summary>
    Private Sub editNormsClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            Dim calc = New ProjectCalculator(ppApp.ActiveProject)
            ' Checks the project's pool choice before the list of files is read below.
            calc.CheckPoolSelected()
            If calc.PoolFileNames.Count > 0 Then
                Dim sf As New SelectPool(calc.PoolFileNames)
                If sf.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Dim source As Object = Nothing
                    Try
                        ' Reading the selected name can throw when nothing was picked; source then
                        ' stays Nothing and nothing is loaded.
                        source = sf.SelectedFileName
                    Catch
                        MsgBox("Не выбран файл для редактирования")
                    End Try

                    If Not source Is Nothing Then
                        Dim log As New CalcLogger
                        ' A separate logger keeps load errors of this editor out of the
                        ' calculation log.
                        Dim pool = XMLNormPool.Load(source, log)
                        If pool Is Nothing Then
                            log.CheckForErrors()
                            Exit Sub
                        End If
                        Dim e As New PoolEditor(pool)
                        e.ShowDialog()
                        If MsgBox("Сохранить изменения?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            ' The question comes after the editor closes however it was closed, so
                            ' the answer alone decides whether the file is written.
                            XMLNormPool.Save(pool, source)
                            ' After saving, the single edited pool replaces the cached store, even
                            ' when the project uses several pool files.
                            normStore = pool
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the norm store for p, or for the active project when p is omitted, loading it if
    ''' needed. It returns Nothing when settings are incomplete, the project has no pools, or the
    ''' load throws.
    ''' </summary>
    Function GetNormStore(Optional ByVal p As Project = Nothing) As NormPool
        If p Is Nothing Then p = Me.ppApp.ActiveProject

        ' Incomplete settings are reported by the check itself, and the function returns Nothing.
        If settingsValid() Then
            Try
                Dim calc = New ProjectCalculator(p)
                If updateNormStore(calc, True) Then
                    Return normStore
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Misc.ShowExtError("", ex.ToString)
                Return Nothing
            End Try
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Switches to the task usage view before ProjectCalculator.Prepare runs, so its work starts in
    ''' that view.
    ''' </summary>
    Private Sub localNormsClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            If ppApp.ActiveProject Is Nothing Then
                Exit Sub
            End If
            ppApp.ViewApply(My.Resources.ApplicationDependentStrings.PP_VIEW_TASKUSAGE)
            ProjectCalculator.Prepare()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub clearLocalClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            ' Clears local norms on every task of the active project.
            ProjectCalculator.clearLocalNorms(ppApp.ActiveProject, ppApp.ActiveProject.Tasks)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub clearLocalSelClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            ' Only the selected tasks are cleared; when the selection has no tasks nothing
            ' happens.
            If ppApp.ActiveSelection.Tasks IsNot Nothing Then
                ProjectCalculator.clearLocalNorms(ppApp.ActiveProject, ppApp.ActiveSelection.Tasks)
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the task editor for the selected task with the project's norms. Like Calculate, it
    ''' first needs the project saved, and saving ends the command.
    ''' </summary>
    Private Sub editTaskClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If ppApp.ActiveProject.Path = "" Then
            If MsgBox("Для продолжения нужно сохранить проект. Сохранить?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                application.FileSave()
                Exit Sub
            Else
                Exit Sub
            End If
        End If

        If Not settingsValid() Then Exit Sub
        Try
            Dim t As Task = Nothing
            Try
                ' A failed ActiveCell read is treated as no selection.
                t = ppApp.ActiveCell.Task
            Catch ex As Exception
            End Try
            If t Is Nothing Then
                MsgBox(msgNoSelection)
                Exit Sub
            End If

            Dim project = ppApp.ActiveProject

            Dim settings = New ProjectCalculator(project)

            ' Loud mode shows why the editor does not open when no pool is chosen.
            If updateNormStore(settings, True) Then
                Dim e As New EditTask(project, t, normStore)
                e.ShowDialog()
            End If
        Catch ex As Exception
            Misc.ShowException(ex, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Edits the selected resource using the store as it was last loaded; it is not refreshed here,
    ''' so it is Nothing until a pool has been loaded.
    ''' </summary>
    Private Sub editResClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            Dim calc = New ProjectCalculator(ppApp.ActiveProject)
            ' The calculator is built for the active project and works on the resource sheet
            ' selection.
            calc.EditSelectedRes(normStore)
        Catch ex As Exception
            Misc.ShowException(ex, Nothing)
        End Try
    End Sub

    Private Sub calcNormsClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not settingsValid() Then Exit Sub
        Try
            Dim calc = New ProjectCalculator(ppApp.ActiveProject)
            ' Passes the selected tasks and the cached store, which this command does not reload.
            calc.UpdatePoolByTasks(normStore, ppApp.ActiveSelection.Tasks)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    '############################################################################################################
    '############################################################################################################

    Public Sub CheckResourceKind(ByVal pj As Project, ByVal res As Resource)
        ' For a resource with no kind, opens the create-resource path for it, but only while the
        ' active project's current filter maps to a category other than General.
        If ResProperties.CategoryByKind(application.ActiveProject.CurrentFilter) <> ResProperties.Categories.General Then
            If ResProperties.GetKind(res) = "" Then
                ProjectCalculator.CreateResource(res, Nothing)
            End If
        End If
    End Sub

    '------------------------------------------------------------------------
    ' Метод проверки, что открыт только 1 проект
    '------------------------------------------------------------------------
    Private Function checkMultipleOpenedProjects() As Boolean
        ' The warning applies only to projects whose path contains "<>", and only when a server
        ' URI is configured.
        Dim warningNeeded = False
        Try
            ' Without an active project this access throws NullReferenceException, which leaves
            ' the warning off.
            If application.ActiveProject.Path.Contains("<>") Then warningNeeded = True
        Catch ex2 As NullReferenceException
        End Try

        ' Both conditions are evaluated, and the warning needs them both.
        If psiinterop.PSI.PROJECT_SERVER_URI <> "" And warningNeeded Then
            If application.Projects.Count > 1 Then
                For Each res As Resource In application.ActiveProject.Resources
                    If res IsNot Nothing Then
                        If Not res.Enterprise Then
                            ' The first non-enterprise resource triggers a single question; later
                            ' resources are not checked.
                            If MsgBox("Расчёт с использованием локальных ресурсов для проектов с сервера может привести к ошибкам. Продолжить?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                                ' Declining throws, which leaves the calling click handler before
                                ' Calculate runs.
                                Throw New Exception("aborted")
                            End If
                            ' True means local resources were found and the user chose to
                            ' continue.
                            Return True
                        End If
                    End If
                Next
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' True means calculation must stop; here that is only the case of no loaded norm store.
    ''' </summary>
    Public Shared Function CheckResourceLimit(ByVal normStore As NormPool) As Boolean
        If normStore Is Nothing Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Tells whether the norm pool's complex resource with this name is marked virtual. Any failed
    ''' precondition returns false: settings incomplete, no pools, or a name not in the pool.
    ''' </summary>
    Function ResIsVirtual(ByVal name As String) As Boolean
        ' Quiet check, so repeated calls do not open message boxes.
        If Not settingsValid(True) Then Return False

        Dim project = ppApp.ActiveProject
        Dim settings As ProjectCalculator = Nothing
        ' Inside a running Calculate the shared calculator is used, so the norms are the ones that
        ' run loaded.
        If SM.RBMKeepProjCalc Then
            settings = SM.RBMProjCalcCopy
        Else
            settings = New ProjectCalculator(project)
        End If

        If updateNormStore(settings) Then
            ' The name is looked up first so GetCRByName is only called for names the pool has.
            If normStore.ContainsResName(name) Then
                Return normStore.GetCRByName(name).Resource.Virtual
            Else
                Return False
            End If
        End If

        Return False
    End Function

    Private Sub testRBMClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        settingsValid()
    End Sub

    ''' <summary>
    ''' Module start-up: keeps the application, registers commands or builds the command bar, then
    ''' creates the logger. It always returns true, because failures inside createToolBar are shown
    ''' rather than thrown.
    ''' </summary>
    Public Overrides Function Init() As Boolean
        '1. Инициализация ToolBar
        ppApp = application

        ' Must follow the ppApp assignment because toolbar mode passes ppApp to ToolbarManager.
        createToolBar()
        ' Created after the commands are registered; handlers touch the logger only when clicked.
        logger = New CalcLogger

        Return True
    End Function

    ''' <summary>
    ''' Display name of the module, as it returns it.
    ''' </summary>
    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Старый ресурсный модуль"
        End Get
    End Property

End Class
