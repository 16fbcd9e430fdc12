' Integrates the add-in into Microsoft Project: when the host raises Startup, the handler checks
' the Project build and then brings the add-in up in a fixed order. That order is interop,
' culture, settings stores, logging, toolbar, functional modules, event hooks, users and configs,
' ribbon refresh, an autostart script and the first-start wizard. Later steps depend on earlier
' ones: culture must be set before settings read a culture-dependent location string, and modules
' exist before events are hooked. Shared fields and the SM settings hold the results for the rest
' of the program. The generated VSTO members at the end assign Application and Globals before
' Startup fires.
Imports System.Windows.Forms
Imports Microsoft.Office.Interop.MSProject
Imports System.Threading

<System.Runtime.InteropServices.Guid("599211EC-E55A-4866-9CB2-BED441A425E4")>
<System.Runtime.InteropServices.ProgId("ConstructionProject.Connect")>
<System.Runtime.InteropServices.ComVisible(True)>
<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(0)>
<System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>
Public NotInheritable Class Connect

    Inherits Microsoft.Office.Tools.AddInBase
    ''' <summary>
    ''' Store for local copies of enterprise task fields. It is Nothing until SettingsInit creates
    ''' and loads it, so any Friend caller that runs before startup reaches that point sees Nothing.
    ''' </summary>
    Friend Shared localCopyesOfEnterpriseFieldsManager As LocalCopyesOfEnterpriseFieldsSettingsStore(Of Microsoft.Office.Interop.MSProject.Task) = Nothing
    ''' <summary>
    ''' Resource-field counterpart of the task store above, created and loaded in SettingsInit right
    ''' after it and likewise Nothing before then.
    ''' </summary>
    Friend Shared localCopyesOfEnterpriseResFieldsManager As LocalCopyesOfEnterpriseFieldsSettingsStore(Of Resource) =
        Nothing
    ''' <summary>
    ''' Reads the LCID of the current thread's UI culture, so it reports whatever the most recent
    ''' SetCulture call assigned on this thread.
    ''' </summary>
    Friend Shared ReadOnly Property CultureID() As Int32
        Get
            Return Thread.CurrentThread.CurrentUICulture.LCID
        End Get
    End Property
    ''' <summary>
    ''' The CultureInfo constructor throws for an LCID .NET does not recognise. Only these five
    ''' resource classes get an explicit Culture here; ApplicationDependentStrings and
    ''' ObjectDependentStrings are set separately in CultureInit. The thread's UI culture is changed
    ''' last, so unassigned resource lookups on this thread follow it too.
    ''' </summary>
    Friend Shared Sub SetCulture(ByVal cultureID As Int32)
        Dim Culture As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(cultureID)

        ' Set the default culture
        My.Resources.strings.Culture = Culture
        My.Resources.messages.Culture = Culture
        My.Resources.Exceptions.Culture = Culture
        My.Resources.DALREBEXLoc_messages.Culture = Culture
        My.Resources.DALREBEXLoc_strings.Culture = Culture

        ' Force My.Resources to use the new culture
        Thread.CurrentThread.CurrentUICulture = Culture
    End Sub
    ''' <summary>
    ''' Enum.Parse turns the name into an EnumLanguage member whose underlying value is used as the
    ''' LCID, so the enum values must be valid LCIDs. The match is case-sensitive, and an unknown
    ''' name throws ArgumentException. A numeric string such as "1033" parses straight to that
    ''' number even when no member has it.
    ''' </summary>
    Private Sub SetCulture(ByVal lang As String)
        SetCulture(CInt(System.Enum.Parse(GetType(ConstructionProject.EnumLanguage), lang)))
    End Sub

#Region "Designer Code"
    ''' <summary>
    ''' Created only when CreateMainToolbar finds no ribbon support; otherwise it stays Nothing.
    ''' </summary>
    Private Shared toolbar As ToolbarManager
    ''' <summary>
    ''' Holds the TP_Events instance built during startup so it stays referenced for the add-in's
    ''' lifetime.
    ''' </summary>
    Private Shared _tpEvents As TP_Events

#Region "Create toolbar"
    ''' <summary>
    ''' The user check runs only when a connect-server value is configured; an empty or Nothing
    ''' value skips it.
    ''' </summary>
    Private Shared Sub TurboPlannerServerInit()
        If Not String.IsNullOrEmpty(UltraXLS.CommonMisc.ConnectServer) Then
            UltraXLS.XlsUser.UserCheck()
        End If
    End Sub
    ''' <summary>
    ''' A failure to resolve the help path is reported through ShowExtError and swallowed, so module
    ''' initialisation still completes.
    ''' </summary>
    Private Sub DALREBEX_Init()
        Try
            DALREBEX_Main.HelpPathStr = DALREBEX_Help.GetHelpPath(My.Resources.strings.HelpFile)
        Catch ex As Exception
            ShowExtError(ex.Message, $"DALREBEX->{ControlChars.NewLine}{ex.ToString}")
        End Try
    End Sub
    ''' <summary>
    ''' Any exception is ignored. The flag is only ever switched off here, never back on.
    ''' </summary>
    Private Sub TestEnvInit()
        Try
            If SM.IsTestEnv Then
                DALREBEX_Handlers.PromtForProjectRecalculate = False
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#End Region


#Region "ThisAddIn_Startup"
    ''' <summary>
    ''' The wizard is shown modally unless the settings flag suppresses it, and the Using block
    ''' disposes the form once the dialog closes.
    ''' </summary>
    Private Sub ShowStarWizard()
        If False = SM.Not_ShowFirstStartScreen Then
            Using wizard As New FisrtStartWizard()
                wizard.ShowDialog()
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Handles the Startup event that FinishInitialization raises through OnStartup.
    ''' </summary>
    Private Sub ThisAddIn_Startup() Handles Me.Startup
        Try
            ' On an unsupported build the ribbon is hidden and nothing else is initialised, so
            ' every shared field and store stays in its default state.
            If Not ProjectVersionChecked() Then
                Ribbon.HideTurbo()
                Return
            End If

            ' Installed first so that failures in the later steps go through the add-in's handler.
            UnhandledExceptionHandler.Init()
            ' Clearing the server URI before CultureInit makes CultureInit skip its
            ' server-language lookup on this path.
            ProjectServerInit()

            ' Opens the key writable only to test that it exists. When it is missing an empty key
            ' is created and disposed at once; Using tolerates the Nothing result.
            Using addinKey = My.Computer.Registry.CurrentUser.OpenSubKey(
                "Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", True)
                If addinKey Is Nothing Then
                    My.Computer.Registry.CurrentUser.CreateSubKey(
                        "Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect")?.Dispose()
                End If
            End Using

            ' Must precede CultureInit and SettingsInit, which read PPInterop.application.
            PPInterop.Init(Application)

            ' Runs before SettingsInit because the settings location is read from
            ' ObjectDependentStrings, whose culture is set here.
            CultureInit()


            SettingsInit()
            LogsInit()
            ' Depends on PPInterop.Version, which needs the interop set up above.
            CreateMainToolbar()

            FunctionalModulesInit()
            ' Hooked only after the functional modules are registered.
            _tpEvents = New TP_Events(Application)

            ' A False result means no sharing folder was chosen; the ribbon is already hidden
            ' inside that method and the remaining steps are skipped.
            If Not UsersAndConfigsInit() Then Return

            ' Makes Office re-query the ribbon callbacks now that modules, user and configs are
            ' loaded.
            If Ribbon.myRibbon IsNot Nothing Then Ribbon.myRibbon.Invalidate()

            ' Run autostart test script if needed
            Dim s As New ScriptedTest(True)
            s.Run(SM.LocalSettingsPath & "\autostart", Nothing)

            TestEnvInit()

            ' UsersAndConfigsInit has already read this flag earlier in this run, so setting it
            ' here does not change that run's CopyConfFromDistr decision.
            SM.IsFirsInstallation = True
            ShowStarWizard()
            ' Mono has no Evidence.AddHostEvidence, so FixAppDomain cannot be compiled there.
            If Type.GetType("Mono.Runtime") Is Nothing Then EpReport.FixAppDomain()
        Catch exc As Exception
            ' Any exception from the steps above ends startup at that point and shows its full
            ' text; whatever was initialised before the failure stays in place.
            System.Windows.Forms.MessageBox.Show(exc.ToString(), My.Resources.strings.TurboPlanner,
                                                                       System.Windows.Forms.MessageBoxButtons.OK,
                                                                       System.Windows.Forms.MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Only the interop window is released on shutdown, and only if it was created.
    ''' </summary>
    Private Shared Sub ThisAddIn_ShutDown() Handles Me.Shutdown
        If PPInterop.window IsNot Nothing Then PPInterop.window.Dispose()

    End Sub

    ''' <summary>
    ''' Worked examples: build "15.0.4569.1506" passes, "15.0.4420.1017" fails because 4420 &lt;
    ''' 4569, and "14.0.7015.1000" fails because Major is not 15. Any Major of 16 or more skips the
    ''' check and passes. An unparsable Build string or any exception also leaves Result True, so
    ''' only a parsed, too-old build blocks startup, after the warning box is shown.
    ''' </summary>
    Private Function ProjectVersionChecked() As Boolean
        Dim Result As Boolean = True
        Try

            Dim AppVersion As Version = Nothing
            If System.Version.TryParse(application.Build, AppVersion) Then
                If AppVersion.Major <= 15 Then
                    'off>=16.0
                    'On <= 15.0.4569

                    If AppVersion.Major <> 15 OrElse AppVersion.Minor <> 0 OrElse AppVersion.Build < 4569 Then
                        MsgBox(String.Format(My.Resources.messages.MSProjectVersionNotSupported, AppVersion.ToString()),
                           MsgBoxStyle.Exclamation, Nothing)
                        Result = False
                    End If
                End If
            End If

        Catch ex As Exception

        End Try

        Return Result

    End Function

    ''' <summary>
    ''' Each call adds another pair of listeners, so calling it twice would duplicate every log
    ''' line.
    ''' </summary>
    Private Sub LogsInit()
        GlobalLogger.Log("CTP build " & BuildInfo.Build, Nothing, GlobalLogger.Messages.LogLevel.Info, Nothing)

        ixlemex.Log.Listeners.Add(New ixlemex.TextLogListener)
        ixlemex.Log.Listeners.Add(New ixlemex.XMLLogListener)
    End Sub
    ''' <summary>
    ''' Takes Project's LocaleID and falls back to 1033 when the culture's two-letter name is not an
    ''' EnumLanguage name (compared case-insensitively). The parsed value serves only as that test
    ''' and is then replaced by Any. An LCID unknown to .NET makes the CultureInfo constructor
    ''' throw, which the Startup handler's Catch reports.
    ''' </summary>
    Private Sub CultureInit()
        Dim appLocaleID As Integer = PPInterop.application.LocaleID
        Dim Culture = New System.Globalization.CultureInfo(appLocaleID)
        Dim Language As EnumLanguage
        If Not [Enum].TryParse(Culture.TwoLetterISOLanguageName, True, Language) Then
            appLocaleID = 1033
            Culture = New System.Globalization.CultureInfo(appLocaleID)
        End If
        Language = EnumLanguage.Any

        ' Set the default culture
        My.Resources.ApplicationDependentStrings.Culture = Culture
        My.Resources.ObjectDependentStrings.Culture = Culture
        SetCulture(appLocaleID)

        ' Only when a server URI is set, the server strings take the first language returned by
        ' the server, which assumes at least one is installed.
        If psiinterop.PSI.PROJECT_SERVER_URI <> String.Empty Then
            My.Resources.ServerDependentStrings.Culture =
                New System.Globalization.CultureInfo(psiinterop.PSI.AdminSvc.ListInstalledLanguages()(0))

        End If

    End Sub
    ''' <summary>
    ''' Both settings stores share one location and differ only in the Boolean flag. Each
    ''' enterprise-field store is loaded right after construction, so both are usable when this
    ''' returns.
    ''' </summary>
    Private Sub SettingsInit()
        Dim settingsLocation As String = My.Resources.ObjectDependentStrings.settingsLocation

        SM.usersSettingsStoreManager = New SettingsStore(settingsLocation, False, PPInterop.application)
        SM.settingsStoreManager = New SettingsStore(settingsLocation, True, PPInterop.application)

        localCopyesOfEnterpriseFieldsManager =
            New LocalCopyesOfEnterpriseFieldsSettingsStore(Of Microsoft.Office.Interop.MSProject.Task)(
                My.Resources.ObjectDependentStrings.localCopyesOfEnterpriseFieldsManager, Application, PjFieldType.pjTask)
        localCopyesOfEnterpriseFieldsManager.Load()

        localCopyesOfEnterpriseResFieldsManager =
            New LocalCopyesOfEnterpriseFieldsSettingsStore(Of Resource)(
                My.Resources.ObjectDependentStrings.localCopyesOfEnterpriseResFieldsManager, Application, PjFieldType.pjResource)
        localCopyesOfEnterpriseResFieldsManager.Load()

        ' Runs last so the saved language overrides the Project locale for the five resource sets
        ' SetCulture covers; ApplicationDependentStrings and ObjectDependentStrings keep the
        ' CultureInit culture. A value that is not an EnumLanguage name throws and aborts the rest
        ' of startup.
        SetCulture(SM.Language)

    End Sub
    Private Sub ProjectServerInit()
        ' An empty URI is the value the culture code tests to skip server-dependent strings.
        psiinterop.PSI.PROJECT_SERVER_URI = ""

    End Sub
    ''' <summary>
    ''' Modules kept in Modules fields are assigned before registering so other code can reach them
    ''' directly; the rest are only registered. TPModulesRegistrator.Init is called once, after
    ''' every RegisterModule call, and the help-path setup comes last.
    ''' </summary>
    Private Sub FunctionalModulesInit()
        Modules.TurboMaster = New TurboMaster
        TPModulesRegistrator.RegisterModule(Modules.TurboMaster)
        TPModulesRegistrator.RegisterModule(New TP_UpDown)
        Modules.ResourceBudget = New TP_ResourceBudget
        TPModulesRegistrator.RegisterModule(Modules.ResourceBudget)
        Modules.VisualColumns = New TP_VisualColumns()
        TPModulesRegistrator.RegisterModule(Modules.VisualColumns)
        TPModulesRegistrator.RegisterModule(New TpImportExport)
        TPModulesRegistrator.RegisterModule(New TP_TurboRiskManager)
        Modules.ModuleSmeta = New TP_Smeta
        TPModulesRegistrator.RegisterModule(Modules.ModuleSmeta)

        TPModulesRegistrator.RegisterModule(New UltraRibbon)
        TPModulesRegistrator.RegisterModule(New ResLeveling)

        TPModulesRegistrator.RegisterModule(New Smeta.SmetaPM)
        TPModulesRegistrator.RegisterModule(New Smeta.SmetaSS)

        TPModulesRegistrator.RegisterModule(New Milestones)

        TPModulesRegistrator.RegisterModule(New TPOther)
        TPModulesRegistrator.RegisterModule(New ImpExp)

        TPModulesRegistrator.Init()

        DALREBEX_Init()
    End Sub

    ''' <summary>
    ''' Returns False only when no directory-sharing path exists after the dialog; every other path
    ''' returns True.
    ''' </summary>
    Private Function UsersAndConfigsInit() As Boolean
        Dim Result As Boolean = True
        ' The value name comes from SM.RegIsSettingsInWeb and is reset to False on every startup.
        My.Computer.Registry.SetValue(
            "HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect",
            SM.RegIsSettingsInWeb, False)

        ' Captured before anything below can change the flag, and used at the end to decide
        ' whether configs are copied from the distribution.
        Dim justInstalled As Boolean = SM.IsFirsInstallation

        SM.UserList = User.LoadList
        SM.CurrentUser = User.LoadCurrentUser

        ' A stored non-default user with an empty SID is discarded. Both operands of And are
        ' evaluated, which is harmless because the user is already known not to be Nothing.
        If (Not SM.CurrentUser Is Nothing) AndAlso (Not SM.CurrentUser.IsDefault And
                                                    String.IsNullOrEmpty(
                                                        SM.CurrentUser.SID)) Then SM.CurrentUser = Nothing

        ' Falls back to the first default user in the list and clears its SID. If no default user
        ' exists, CurrentUser stays Nothing and Autoriz still runs.
        If (SM.CurrentUser Is Nothing) AndAlso (SM.UserList IsNot Nothing) Then
            For Each User As User In SM.UserList
                If User.IsDefault Then
                    SM.CurrentUser = User
                    SM.CurrentUser.SID = String.Empty
                    Exit For
                End If
            Next
        End If
        User.Autoriz()

        WebServiceManager.LoadCommonSettings()
        ' The sharing path comes from the registry. When it is empty, the dialog is expected to
        ' fill it, and it is checked again after the dialog closes.
        SM.DirectorySharingPath = SM.RegDirectorySharingPath

        If SM.DirectorySharingPath = String.Empty Then
            Using ds As DirectorySharing = New DirectorySharing()
                ds.ShowDialog()
            End Using
            ' Cancelling the dialog without a folder stops startup: the error is shown, the ribbon
            ' hidden and False returned, so commands and configs are never loaded.
            If SM.DirectorySharingPath = String.Empty Then
                MessageBox.Show(My.Resources.messages.DirSharing_NoRootFolderSpecified, My.Resources.strings.ConstructionProject, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Ribbon.HideTurbo()
                Result = False
                Return Result
            End If
            Dim p As String = SM.ProjPortfolioFolder
        End If



        ' Commands are refreshed before the main configs are loaded.
        Dim cr As New CommandReader
        cr.Update()

        ' Distribution configs are copied only when the installation flag was false at entry; the
        ' main configs are loaded on every run.
        If Not justInstalled Then ConfigManager.CopyConfFromDistr()
        ConfigManager.LoadMainConfigs()
        Return Result
    End Function
    ''' <summary>
    ''' Ribbon mode is chosen for host version 14 or later. For example, 15 sets Ribbon True and
    ''' creates no toolbar, while 12 builds and shows the command-bar toolbar. Errors are reported
    ''' and not rethrown.
    ''' </summary>
    Private Sub CreateMainToolbar()
        Try
            CallbackRegistrator.Ribbon = (PPInterop.Version >= 14)
            If (Not CallbackRegistrator.Ribbon) Then
                toolbar = New ToolbarManager(PPInterop.application, My.Resources.strings.TurboPlanner)
                toolbar.Show()
            End If
        Catch exc As Exception
            ShowExtError("", exc.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Performs the startup steps inline in a single method. It has no Handles clause, so it runs
    ''' only when called explicitly. It does no build check and stops with a message on an
    ''' unsupported locale rather than falling back to 1033. It assigns PPInterop fields directly
    ''' instead of calling PPInterop.Init, and it also removes LoadBehavior and calls
    ''' ModuleSmeta.CheckVisibility.
    ''' </summary>
    Private Sub ThisAddIn_Startup_old()
        Try
            UnhandledExceptionHandler.Init()


            If My.Computer.Registry.CurrentUser.OpenSubKey(
                "Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", True) Is Nothing Then _
                My.Computer.Registry.CurrentUser.CreateSubKey(
                    "Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect")

            ' Cleared before the culture code below, so its server-language branch is skipped.
            psiinterop.PSI.PROJECT_SERVER_URI = ""
            GlobalLogger.Log("TurboPlanner build " & BuildInfo.Build, Nothing, GlobalLogger.Messages.LogLevel.Info, Nothing)
            ixlemex.Log.Listeners.Add(New ixlemex.TextLogListener)
            ixlemex.Log.Listeners.Add(New ixlemex.XMLLogListener)

            PPInterop.application = Me.Application
            PPInterop.application.ScreenUpdating = True

            CallbackRegistrator.Ribbon = (PPInterop.Version >= 14)

            PPInterop.window = New ProjectWinAPI()

            Dim Culture = New System.Globalization.CultureInfo(PPInterop.application.LocaleID)
            Dim Language As EnumLanguage
            ' Unlike CultureInit there is no fallback here: an unmatched language name shows the
            ' message and ends this startup.
            If Not [Enum].TryParse(Culture.TwoLetterISOLanguageName, True, Language) Then
                MsgBox(
                    $"Your locale ({Culture.TwoLetterISOLanguageName}) is unsupported. The only supported locales are Russian (ru), Ukrainian (ua) and English (en)")
                Return
            End If
            Language = EnumLanguage.Any

            ' Set the default culture
            My.Resources.ApplicationDependentStrings.Culture = Culture
            My.Resources.ObjectDependentStrings.Culture = Culture
            SetCulture(PPInterop.application.LocaleID)

            Dim settingsLocation As String = My.Resources.ObjectDependentStrings.settingsLocation

            If psiinterop.PSI.PROJECT_SERVER_URI <> String.Empty Then
                My.Resources.ServerDependentStrings.Culture =
                    New System.Globalization.CultureInfo(psiinterop.PSI.AdminSvc.ListInstalledLanguages()(0))

            End If

            SM.usersSettingsStoreManager = New SettingsStore(settingsLocation, False, PPInterop.application)
            SM.settingsStoreManager = New SettingsStore(settingsLocation, True, PPInterop.application)

            localCopyesOfEnterpriseFieldsManager =
                New LocalCopyesOfEnterpriseFieldsSettingsStore(Of Microsoft.Office.Interop.MSProject.Task)(
                    My.Resources.ObjectDependentStrings.localCopyesOfEnterpriseFieldsManager, Application,
                    PjFieldType.pjTask)
            localCopyesOfEnterpriseFieldsManager.Load()

            localCopyesOfEnterpriseResFieldsManager =
                New LocalCopyesOfEnterpriseFieldsSettingsStore(Of Resource)(
                    My.Resources.ObjectDependentStrings.localCopyesOfEnterpriseResFieldsManager, Application,
                    PjFieldType.pjResource)
            localCopyesOfEnterpriseResFieldsManager.Load()

            Modules._trm = New TP_TurboRiskManager

            CreateMainToolbar()

            ' Applied after the stores exist, overriding the Project locale for the resource sets
            ' SetCulture covers.
            SetCulture(SM.Language)

            Modules.ResourceBudget = New TP_ResourceBudget
            Modules.ModuleSmeta = New TP_Smeta
            Modules.Ultra = New UltraRibbon

            _tpEvents = New TP_Events(Application)

            My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect",
                SM.RegIsSettingsInWeb, False)
            Dim justInstalled As Boolean = SM.IsFirsInstallation

            SM.UserList = User.LoadList
            SM.CurrentUser = User.LoadCurrentUser

            If (Not SM.CurrentUser Is Nothing) AndAlso (Not SM.CurrentUser.IsDefault And
                                                        String.IsNullOrEmpty(
                                                            SM.CurrentUser.SID)) Then SM.CurrentUser = Nothing

            If SM.CurrentUser Is Nothing Then
                For Each User As User In SM.UserList
                    If User.IsDefault Then
                        SM.CurrentUser = User
                        SM.CurrentUser.SID = String.Empty
                        Exit For
                    End If
                Next
            End If
            User.Autoriz()
            If Not String.IsNullOrEmpty(UltraXLS.CommonMisc.ConnectServer) Then UltraXLS.XlsUser.UserCheck()

            WebServiceManager.LoadCommonSettings()
            SM.DirectorySharingPath = SM.RegDirectorySharingPath
            ' Startup continues whether or not the dialog supplied a path.
            If SM.DirectorySharingPath = String.Empty Then
                Dim ds As DirectorySharing = New DirectorySharing()
                ds.ShowDialog()
            End If

            Dim cr As New CommandReader
            cr.Update()

            If Not justInstalled Then ConfigManager.CopyConfFromDistr()
            ConfigManager.LoadMainConfigs()

            ' Runs after the main configs are loaded.
            Modules.ModuleSmeta.CheckVisibility()

            Dim regSubKey =
                    My.Computer.Registry.CurrentUser.OpenSubKey(
                        "Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", True)
            ' Removes the LoadBehavior value from the add-in key only when the key opens and the
            ' value is present.
            If (Not regSubKey Is Nothing) AndAlso regSubKey.GetValueNames.Contains("LoadBehavior") Then _
                regSubKey.DeleteValue("LoadBehavior")

            If Ribbon.myRibbon IsNot Nothing Then Ribbon.myRibbon.Invalidate()

            ' Run autostart test script if needed
            Dim s As New ScriptedTest(True)
            s.Run(SM.LocalSettingsPath & "\autostart", Nothing)

            Try
                DALREBEX_Main.HelpPathStr = DALREBEX_Help.GetHelpPath(My.Resources.strings.HelpFile)
            Catch exc As Exception
                ShowExtError(exc.Message, $"DALREBEX->{ControlChars.NewLine}{exc.ToString}")
            End Try

            Try
                If SM.IsTestEnv Then DALREBEX_Handlers.PromtForProjectRecalculate = False
            Catch exc As Exception
            End Try

            SM.IsFirsInstallation = True
            If False = SM.Not_ShowFirstStartScreen Then
                Dim wizard As New FisrtStartWizard()
                wizard.ShowDialog()

            End If

        Catch exc As Exception
            System.Windows.Forms.MessageBox.Show(exc.ToString(), My.Resources.strings.TurboPlanner,
                                                 System.Windows.Forms.MessageBoxButtons.OK,
                                                 System.Windows.Forms.MessageBoxIcon.Error)

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Called by the VSTO runtime to obtain the ribbon; each call returns a new Ribbon.
    ''' </summary>
    Protected Overrides Function CreateRibbonExtensibilityObject() As Microsoft.Office.Core.IRibbonExtensibility

        Return New Ribbon()

    End Function

#Region "VSTO generated code"
    ''' <summary>
    ''' Assigned in Initialize through GetHostItem. WithEvents lets handlers in this class attach to
    ''' the host's events.
    ''' </summary>
    Friend WithEvents Application As Microsoft.Office.Interop.MSProject.Application

    ''' <summary>
    ''' Keeps the factory in Globals so other code can build VSTO objects from it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Sub New(ByVal factory As Microsoft.Office.Tools.Factory, ByVal serviceProvider As System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "AddIn", "ThisAddIn")
        Globals.Factory = factory
    End Sub

    ''' <summary>
    ''' The host Application and Globals.Connect are assigned before the cache, controls and data
    ''' are initialised. Visual styles are enabled before any form in the add-in is created.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Me.Application = MyBase.GetHostItem(Of Microsoft.Office.Interop.MSProject.Application)(GetType(Microsoft.Office.Interop.MSProject.Application), "Application")
        Globals.Connect = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Protected Overrides Sub FinishInitialization()
        ' OnStartup raises Startup, which runs ThisAddIn_Startup.
        Me.OnStartup()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Protected Overrides Sub InitializeDataBindings()
        ' Data binding is wrapped between BeginInit and EndInit.
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Sub InitializeCachedData()
        ' Cached data is filled only when a DataHost exists and its cache is already initialised.
        If (Not (MyBase.DataHost) Is Nothing) AndAlso MyBase.DataHost.IsCacheInitialized Then
            MyBase.DataHost.FillCachedData(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Sub InitializeData()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Sub BindToData()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
    Private Sub StartCaching(ByVal MemberName As String)
        ' This and the following caching helpers pass straight through to DataHost with this
        ' instance as the owner.
        MyBase.DataHost.StartCaching(Me, MemberName)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
    Private Sub StopCaching(ByVal MemberName As String)
        MyBase.DataHost.StopCaching(Me, MemberName)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return MyBase.DataHost.IsCached(Me, MemberName)
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Sub BeginInitialization()
        Me.BeginInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Sub EndInitialization()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Sub InitializeControls()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "17.0.0.0")>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Sub InitializeComponents()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return MyBase.DataHost.NeedsFill(Me, MemberName)
    End Function
#End Region

End Class
