Imports System.Reflection
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports Microsoft.Office.Core
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' The add-in's start as the host runs it, in a domain of its own (a start sets the add-in's
''' shared state once a process): Connect created through the VSTO stand-in with the application
''' stand-in, Startup run to its end, the ribbons' markup loaded and every registered command put
''' through CallbackRegistrator.OnAction's checks.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartRunsToItsEndAndEveryCommandPassesOnActionsChecks()
        Dim registry = Microsoft.Win32.Registry.CurrentUser
        Dim keyName = TPRegistry.appRegistryKeyCurrentUser
        Dim saved = SaveKey(keyName)
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "cp-start-" & Guid.NewGuid().ToString("N"))
        Dim tests = GetType(StartRun).Assembly.Location
        Dim domain = AppDomain.CreateDomain("start", Nothing, New AppDomainSetup With {.ApplicationBase = IO.Path.GetDirectoryName(tests), .ConfigurationFile = tests & ".config"})
        Try
            Dim run = CType(domain.CreateInstanceAndUnwrap(GetType(StartRun).Assembly.FullName, GetType(StartRun).FullName), StartRun)
            Dim r = run.Run(folder)

            Assert.Empty(r.StartDialogs)
            Assert.Equal(2, r.ProjectsAfterStart)
            Assert.True(r.RibbonLoaded)
            Assert.Equal({"TurboPlannerTab", "DALREBEX_Tab"}, r.Tabs)
            Assert.NotEmpty(r.Registered)
            ' Without a database the commands that need one stop, each with a message; every
            ' other command reaches its handler.
            Assert.NotEmpty(r.NeedDB)
            Assert.Equal(r.Registered.Except(r.NeedDB).OrderBy(Function(x) x), r.Reached.OrderBy(Function(x) x))
            Assert.Equal(r.NeedDB.Count, r.Dialogs)
        Finally
            AppDomain.Unload(domain)
            registry.DeleteSubKeyTree(keyName, False)
            RestoreKey(keyName, saved)
            If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Serializable>
    Public Class StartResult
        Public StartDialogs As New List(Of String)
        Public ProjectsAfterStart As Integer
        Public RibbonLoaded As Boolean
        Public Tabs As New List(Of String)
        Public Registered As New List(Of String)
        Public NeedDB As New List(Of String)
        Public Reached As New List(Of String)
        Public Dialogs As Integer
    End Class

    ''' <summary>Runs in the test's own domain.</summary>
    Public Class StartRun
        Inherits MarshalByRefObject

        Private ReadOnly dialogs As New List(Of String)

        Public Function Run(folder As String) As StartResult
            Dim r As New StartResult
            Dim closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, AddressOf CloseDialogs
            closer.Start()

            ' What a first start leaves when the user has chosen a shared folder and ticked "do
            ' not show" in the first-start wizard.
            IO.Directory.CreateDirectory(folder)
            SM.RegDirectorySharingPath = folder
            SM.IsFirsInstallation = True
            Dim app As New MSProject.Application()
            app.FileNew()
            Dim wizardChoice As New SettingsStore(ConstructionProject.My.Resources.ObjectDependentStrings.settingsLocation, True, app)
            wizardChoice.Load()
            wizardChoice.SetItem("Not_ShowFirstStartScreen", "True")
            wizardChoice.Save()

            Dim host As New Host(app)
            Dim starts = {New Connect(New Microsoft.Office.Tools.Factory(), host), CType(New DALREBEX_AddIn(New Microsoft.Office.Tools.Factory(), host), Microsoft.Office.Tools.AddInBase)}
            ' The autostart script opens a second project.
            IO.File.WriteAllText(SM.LocalSettingsPath & "\autostart", "# a project to work on" & vbLf & "new" & vbLf)
            For Each entry As IEntryPoint In starts
                entry.Initialize()
                entry.InitializeDataBindings()
                entry.FinishInitialization()
            Next
            r.StartDialogs.AddRange(dialogs)
            r.ProjectsAfterStart = app.Projects.Count

            For Each start In starts
                Dim ribbon = CType(start.RequestService(GetType(IRibbonExtensibility).GUID), IRibbonExtensibility)
                Dim markup = XElement.Parse(ribbon.GetCustomUI("Microsoft.Project.Project"))
                Dim onLoad = ribbon.GetType().GetMethod(markup.Attribute("onLoad").Value)
                onLoad.Invoke(ribbon, {New RibbonUI()})
                r.Tabs.AddRange(markup.Descendants(markup.Name.Namespace + "tab").Select(Function(t) t.Attribute("id").Value))
            Next
            r.RibbonLoaded = TypeOf ConstructionProject.Ribbon.myRibbon Is RibbonUI

            Dim table = CType(GetType(CallbackRegistrator).GetField("callbacks", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing),
                              Dictionary(Of String, CallbackRegistrator.CallbackDescr))
            r.Registered.AddRange(table.Keys)
            r.NeedDB.AddRange(table.Values.Where(Function(d) d.NeedDBConnection).Select(Function(d) d.id))
            ' The commands' own work is not run here: each one records that it was reached.
            For Each d In table.Values
                d.Callback = Sub(x) r.Reached.Add(x.id)
            Next
            dialogs.Clear()
            For Each id In table.Keys.ToList()
                CallbackRegistrator.OnAction(id)
            Next
            r.Dialogs = dialogs.Count

            For Each entry As IEntryPoint In starts
                entry.OnShutdown()
            Next
            closer.Dispose()
            Return r
        End Function

        ''' <summary>Closes every modal window shown, as a user would, and notes it.</summary>
        Private Sub CloseDialogs(sender As Object, e As EventArgs)
            For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                dialogs.Add(f.GetType().Name & ": " & f.Text)
                f.Close()
            Next
        End Sub
    End Class

    Private Class Host
        Implements IServiceProvider
        Private ReadOnly app As MSProject.Application
        Public Sub New(app As MSProject.Application)
            Me.app = app
        End Sub
        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return If(serviceType.IsInstanceOfType(app), app, Nothing)
        End Function
    End Class

    Private Class RibbonUI
        Implements IRibbonUI
        Public Sub Invalidate() Implements IRibbonUI.Invalidate
        End Sub
        Public Sub InvalidateControl(ControlID As String) Implements IRibbonUI.InvalidateControl
        End Sub
    End Class

    Private Shared Function SaveKey(name As String) As Dictionary(Of String, Tuple(Of Object, Microsoft.Win32.RegistryValueKind))
        Using key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(name)
            If key Is Nothing Then Return Nothing
            Return key.GetValueNames().ToDictionary(Function(n) n, Function(n) Tuple.Create(key.GetValue(n), key.GetValueKind(n)))
        End Using
    End Function

    Private Shared Sub RestoreKey(name As String, values As Dictionary(Of String, Tuple(Of Object, Microsoft.Win32.RegistryValueKind)))
        If values Is Nothing Then Return
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(name)
            For Each v In values
                key.SetValue(v.Key, v.Value.Item1, v.Value.Item2)
            Next
        End Using
    End Sub

End Class
