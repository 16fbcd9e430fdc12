Imports System.Windows.Forms
Imports System.Xml.Linq
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports WinFrame.WinGrid
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' The installer's files that ship in the add-in's folder (InitalTPSettings, Help): the first start
''' copies the settings and its wizard opens the template and the demo project; the exchange form
''' from Help exports a project's tasks.
''' </summary>
Public Class InstallerFilesTests

    <Fact>
    Public Sub FirstStartCopiesTheSettingsAndTheWizardOpensTheNewAndTheDemoProject()
        Dim folder = Path.Combine(Path.GetTempPath(), "cp-first-" & Guid.NewGuid().ToString("N"))
        Dim key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(TPRegistry.appRegistryKeyCurrentUser)
        Dim saved = key.GetValueNames().ToDictionary(Function(n) n, Function(n) key.GetValue(n))
        Dim tests = GetType(FirstStart).Assembly.Location
        Dim domain = AppDomain.CreateDomain("first start", Nothing, New AppDomainSetup With {.ApplicationBase = Path.GetDirectoryName(tests), .ConfigurationFile = tests & ".config"})
        Try
            Dim r = CType(domain.CreateInstanceAndUnwrap(GetType(FirstStart).Assembly.FullName, GetType(FirstStart).FullName), FirstStart).Run(folder)

            ' No "Failed to copy settings" message and no error form: only the wizard shows.
            Assert.Equal({"FisrtStartWizard"}, r.Dialogs)
            Assert.True(File.Exists(Path.Combine(folder, "Settings", "User", "TurboPlanner Settings.xml")))
            Assert.Equal({"Text13", "Number5", "Text5"}, r.Settings)
            Assert.Equal(2, r.VisualColumns)
            ' "Новый проект": the template's construction-project mark; "Демонстрационный проект": its tasks.
            Assert.Equal({"True", "0"}, r.NewProject)
            Assert.Equal({"Фундамент", "Разработка котлована", "Бетонирование фундаментов", "Каркас", "Монтаж металлоконструкций", "Устройство кровли"}, r.DemoTasks)
            Assert.Equal({"Отчёт по задачам", "Форма задач"}, XDocument.Load(Path.Combine(folder, "Settings", "ExcelSchemas.xml")).Root.Elements("Schema").Select(Function(s) s.Attribute("ID").Value))
        Finally
            AppDomain.Unload(domain)
            For Each n In key.GetValueNames().Except(saved.Keys)
                key.DeleteValue(n)
            Next
            For Each v In saved
                key.SetValue(v.Key, v.Value)
            Next
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Serializable>
    Public Class FirstStartResult
        Public Dialogs As List(Of String)
        Public Settings As String()
        Public VisualColumns As Integer
        Public NewProject As String()
        Public DemoTasks As String()
    End Class

    ''' <summary>A first start with a shared folder chosen, in the test's own domain; the user takes both choices of the wizard.</summary>
    Public Class FirstStart
        Inherits MarshalByRefObject

        Public Function Run(folder As String) As FirstStartResult
            Directory.CreateDirectory(folder)
            SM.RegDirectorySharingPath = folder
            SM.IsFirsInstallation = False
            Dim app As New MSProject.Application()
            app.FileNew()
            Dim r As New FirstStartResult
            Using answerer As New DialogAnswerer(AddressOf TakeBothChoices)
                Dim start As IEntryPoint = New Connect(New Microsoft.Office.Tools.Factory(), New Host(app))
                start.Initialize()
                start.InitializeDataBindings()
                start.FinishInitialization()
                r.Dialogs = answerer.Seen
            End Using
            r.Settings = {SM.cfRBFormula, SM.cfRBUtilization, SM.settingsStoreManager.GetItem("cfTaskType")}
            Modules.VisualColumns.LoadSettings()
            r.VisualColumns = Modules.VisualColumns.SettingsPool.Count
            Dim newProject = app.Projects(2)
            r.NewProject = {CStr(newProject.ProjectSummaryTask.Flag18), CStr(newProject.Tasks.Count)}
            r.DemoTasks = app.Projects(3).Tasks.Cast(Of MSProject.Task)().Select(Function(t) CStr(t.Name)).ToArray()
            Return r
        End Function

        Private Shared Sub TakeBothChoices(f As Form)
            Dim wizard = TryCast(f, FisrtStartWizard)
            If wizard Is Nothing Then f.Close() : Return
            For Each choice In {"NewPj", "Demo"}
                wizard.MainGrid.SelectRow(wizard.MainGrid.Rows.Single(Function(row) CStr(row.Tag) = choice))
                wizard.Button_OK.PerformClick()
            Next
            wizard.Button1_Close.PerformClick()
        End Sub
    End Class

    ''' <summary>
    ''' The demo project exported to a file with the exchange form of Help/SampleExchangeForm.xlsx,
    ''' imported in the schema dialog, holds each of its tasks with its percent complete (a fraction
    ''' in the percent cell), and the form imported back gives each task its percent.
    ''' </summary>
    <Fact>
    Public Sub ExportWithTheShippedExchangeFormWritesTheProjectsTasks()
        StartAddIn()
        Dim dir = Path.Combine(Path.GetTempPath(), "cp-form-" & Guid.NewGuid().ToString("N"))
        Dim sharing = TPPath.DirectorySharingPath
        Dim language = Threading.Thread.CurrentThread.CurrentUICulture, locale = App.LocaleID
        Directory.CreateDirectory(dir)
        TPPath.DirectorySharingPath = dir
        Try
            Dim demo = Path.Combine(dir, "demo.mpp")
            File.Copy(DALREBEX_Help.GetHelpPath(ConstructionProject.My.Resources.strings.CP_SampleLocation), demo)
            App.FileOpenEx(demo)
            App.ActiveProject.Tasks(3).PercentComplete = 40

            Run("Excel_ExportToFile",
                Sub(f)
                    If TypeOf f Is SelectSchema Then
                        CType(f, SelectSchema).tsbImport.PerformClick()
                        f.Close()
                    ElseIf FileDialogOf(f) IsNot Nothing Then
                        ChooseFile(f, DALREBEX_Help.GetHelpPath(ConstructionProject.My.Resources.strings.CP_SampleExFormLocation))
                    End If
                End Sub)
            Dim seen = Run("Excel_ExportToFile",
                           Sub(f)
                               If TypeOf f Is SelectSchema Then
                                   ClickExchangeForm(f).tsbSendSchema.PerformClick()
                               ElseIf FileDialogOf(f) IsNot Nothing Then
                                   ChooseFile(f, Path.Combine(dir, "demo.xlsx"))
                               ElseIf Not TypeOf f Is ProgressControlForm Then
                                   f.Close()
                               End If
                           End Sub)

            Assert.Equal({"SelectSchema", "file:demo.xlsx", "message:" & ConstructionProject.My.Resources.messages.Saving_finished}, seen.Where(Function(s) s <> "ProgressControlForm"))
            ' The form is named after its schema: "<schema>_demo.xlsx" beside the name chosen.
            Using book As New OfficeOpenXml.ExcelPackage(New FileInfo(Directory.GetFiles(dir, "*.xlsx").Single()))
                Dim texts = book.Workbook.Worksheets.SelectMany(Function(ws) ws.Cells.Select(Function(c) CStr(c.Value))).ToList()
                For Each t As MSProject.Task In App.ActiveProject.Tasks
                    Assert.Contains(t.Name, texts)
                Next
                Dim cells = book.Workbook.Worksheets(1).Cells
                Dim row = cells.First(Function(c) Trim(CStr(c.Value)) = App.ActiveProject.Tasks(3).Name).Start.Row
                Assert.Equal(0.4, cells(row, cells.First(Function(c) CStr(c.Value) = "% завершения").Start.Column).Value)
            End Using
            ' Imported back in a Russian session (the form's headers are its field names), each task takes its percent again.
            App.ActiveProject.Tasks(3).PercentComplete = 0
            App.LocaleID = 1049
            Connect.SetCulture(1049)
            Run("Excel_ImportFromFile", ExcelImportTests.Answer(Directory.GetFiles(dir, "*.xlsx").Single()))
            Assert.Equal(40.0, CDbl(App.ActiveProject.Tasks(3).PercentComplete))
        Finally
            App.LocaleID = locale
            Connect.SetCulture(locale)
            Threading.Thread.CurrentThread.CurrentUICulture = language
            CloseAll()
            TPPath.DirectorySharingPath = sharing
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
