Imports System.Text
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Jobs of the add-in that nothing started or that a slip stopped: the DALREBEX project matching,
''' the autostart script's field settings, the Excel exports by schema, the act file of the
''' estimate, the project cards and the DALREBEX value check; the estimate, subproject and
''' subtask jobs with the installer's settings.
''' </summary>
Public Class AddInJobsTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "AddInJobsTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly savedSchemas As String
    ''' <summary>The crew that marks documents; a WBS export builds them in a folder of its name under the temporary folder.</summary>
    Private ReadOnly crew As String = "Crew " & Guid.NewGuid().ToString("N").Substring(0, 6)

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
        savedSchemas = If(File.Exists(SM.ExcelSchemasPath), File.ReadAllText(SM.ExcelSchemasPath), Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(dir, True)
        If Directory.Exists(Path.Combine(Path.GetTempPath(), crew)) Then Directory.Delete(Path.Combine(Path.GetTempPath(), crew), True)
        If savedSchemas Is Nothing Then File.Delete(SM.ExcelSchemasPath) Else File.WriteAllText(SM.ExcelSchemasPath, savedSchemas)
    End Sub

    ''' <summary>Opening a project makes it the one the DALREBEX and estimate jobs work on.</summary>
    <Fact>
    Public Sub OpeningAProjectMakesItTheCurrentDalrebexProject()
        DALREBEX_Main.CurPj = Nothing

        OpenExample(dir)

        Assert.Same(App.ActiveProject, DALREBEX_Main.CurPj)
    End Sub

    ''' <summary>The autostart command load_custom_fields loads a field set from a file beside the script.</summary>
    <Fact>
    Public Sub AutostartScriptLoadsCustomFieldSettings()
        Dim row = SM.FieldSettings.Rows.Add("ON", "Text7", "Бригада", "--", "OFF")
        Try
            SM.FieldSettings.SaveToXml(Path.Combine(dir, "fields.xml"), "CustomFieldSet")
            SM.FieldSettings.Rows.Remove(row)
            File.WriteAllText(Path.Combine(dir, "autostart"), "load_custom_fields fields.xml" & vbLf)

            Dim log As New CalcLogger
            Call New ScriptedTest(True).Run(dir & "\autostart", log)

            Assert.Contains(SM.FieldSettings.Rows.Cast(Of DataRow)(), Function(r) CStr(r(1)) = "Text7" AndAlso CStr(r(2)) = "Бригада")
        Finally
            For Each r In SM.FieldSettings.Rows.Cast(Of DataRow)().Where(Function(x) CStr(x(1)) = "Text7").ToList()
                SM.FieldSettings.Rows.Remove(r)
            Next
        End Try
    End Sub

    ''' <summary>
    ''' The act of an estimate is written beside the estimate's file, named after the estimate's
    ''' task and today's date, whatever the culture's date separator; it carries the actual work
    ''' of its position per day (Excavation: 48 h over three days, 24 h of it done, started a day
    ''' after the project's start, as the file gives it 50 % complete, where it stays when the
    ''' project is calculated) and a row for
    ''' the estimate row its assignment's notes link, also after the file is saved and opened.
    ''' </summary>
    <Fact>
    Public Sub ActualsOfAnEstimateGoToAnActFileBesideTheEstimate()
        Dim example = Path.Combine(dir, "example.xml")
        File.WriteAllText(example, File.ReadAllText(RepoFile("stubs", "ProjectHost", "example.xml")).Replace(
            "<Start>2025-03-03T08:00:00</Start>" & vbLf & "      <Finish>2025-03-05T17:00:00</Finish>",
            "<Start>2025-03-04T08:00:00</Start><PercentComplete>50</PercentComplete><Finish>2025-03-06T17:00:00</Finish>"))
        App.FileOpenEx(example)
        Dim estimate = App.ActiveProject.Tasks(1)
        estimate.Text18 = dir & "\smeta.xml"
        estimate.Text19 = Guid.NewGuid().ToString()
        Dim position = App.ActiveProject.Tasks(2)
        position.Text19 = Guid.NewGuid().ToString()
        position.Assignments(1).Flag20 = True
        position.Assignments(1).ActualWork = 24 * 60
        Dim linked = Guid.NewGuid().ToString().ToUpper()
        position.Assignments(1).Notes = linked & "," & vbNewLine
        App.FileSave()
        CloseAll()
        App.FileOpenEx(example)
        App.CalculateProject()

        Dim seen = Run("SmetaSendActual", Sub(f) f.DialogResult = DialogResult.Yes)

        Dim act = Path.Combine(dir, "Foundation_FACT(" & Date.Today.ToString("dd.MM.yyyy") & ").xml")
        Assert.True(File.Exists(act), String.Join("; ", seen))
        Assert.Contains(estimate.Text19, File.ReadAllText(act))
        Dim days = XDocument.Load(act).Descendants("TIMEPHASED").Select(Function(d) d.@ST & " " & d.@FACT)
        Assert.Equal({"2025.03.04 960", "2025.03.05 480", "2025.03.06 0"}, days)
        Assert.Contains(XDocument.Load(act).Descendants("RASCENKA"), Function(r) r.@ID = linked AndAlso r.@LINKEDR = position.Text19.ToUpper())
    End Sub

    ''' <summary>"Экспорт" in the schema list packs the ticked schemas into an archive.</summary>
    <Fact>
    Public Sub SchemaListExportPacksTheTickedSchemaIntoAnArchive()
        OpenExample(dir)
        WriteSchemas()

        Dim seen = Run("Excel_ExportToFile",
                       Sub(f)
                           If TypeOf f Is SelectSchema Then
                               CType(f, SelectSchema).tsbExport.PerformClick()
                               f.DialogResult = DialogResult.Cancel
                           ElseIf TypeOf f Is ExportSchema Then
                               Dim form = CType(f, ExportSchema)
                               form.dgvShemas.Rows(0).Cells(form.colSelected.Name).Value = True
                               form.tbPath.Text = dir
                               form.tbName.Text = "crews"
                               Click(f, "bExport")
                           Else
                               f.Close()
                           End If
                       End Sub)

        Using zip = Ionic.Zip.ZipFile.Read(Path.Combine(dir, "crews.zip"))
            Assert.Contains("ID=""Crews""", New StreamReader(zip("ExcelSchemas.xml").OpenReader()).ReadToEnd())
        End Using
        Assert.Contains("message:" & ConstructionProject.My.Resources.messages.ExportSchema_ExportSuccessfully, seen)
    End Sub

    ''' <summary>
    ''' Exporting the documents to a file asks for a schema and a file, then writes one document
    ''' per crew marked in a summary task, in the crew's folder beside the file.
    ''' </summary>
    <Fact>
    Public Sub DocumentsExportWritesADocumentPerMarkedCrewBesideTheChosenFile()
        OpenExample(dir)
        WriteSchemas()
        MarkCrew()

        Dim seen = Run("Excel_ExportDocsToFile", AddressOf ChooseSchemaAndFile)

        Assert.True(File.Exists(Path.Combine(dir, crew, "EXAMPLE_Foundation_Crews.xlsx")), String.Join("; ", seen))
    End Sub

    ''' <summary>
    ''' A detail request exports the selected task's form into the folder of the chosen file, named
    ''' with the task's value of the request field.
    ''' </summary>
    <Fact>
    Public Sub DetailRequestExportWritesItsDocumentInTheChosenFolder()
        OpenExample(dir)
        WriteSchemas()
        File.WriteAllText(SM.ExcelSchemasPath, File.ReadAllText(SM.ExcelSchemasPath).Replace("GroupReport>", "DetalizationRequest>"))
        MarkCrew()
        App.SelectTaskRow(2)

        Dim seen = Run("Excel_ExportToFile", AddressOf ChooseSchemaAndFile)

        Assert.True(File.Exists(Path.Combine(dir, "Crews_plan_" & crew & ".xlsx")), String.Join("; ", seen))
    End Sub

    ''' <summary>Runs the WBS export with the exchange forms' folder set to the test's folder.</summary>
    Private Function ExportByWbs() As List(Of String)
        Dim saved = SM.settingsStoreManager.GetItem("LFExFormFolder")
        Try
            SM.settingsStoreManager.SetItem("LFExFormFolder", dir)
            SM.LoadSettings()
            Return Run("Excel_ExportByWBS", AddressOf ChooseSchemaAndFile)
        Finally
            SM.settingsStoreManager.SetItem("LFExFormFolder", saved)
            ' The export saves the settings (its exchange folders), this folder with them.
            SM.settingsStoreManager.Save()
        End Try
    End Function

    ''' <summary>
    ''' The export by WBS asks for its schema, then puts one document per crew marked in a summary
    ''' task in the crew's folder of the local exchange folder.
    ''' </summary>
    <Fact>
    Public Sub WbsExportPutsTheDocumentsOfTheChosenSchemaInTheExchangeFolder()
        OpenExample(dir)
        WriteSchemas()
        MarkCrew()

        Dim seen = ExportByWbs()

        Assert.Equal("SelectSchema", seen(0))
        Assert.True(File.Exists(Path.Combine(dir, crew, "EXAMPLE_Foundation_Crews.xlsx")), String.Join("; ", seen))
    End Sub

    ''' <summary>An unknown field name in the project-card settings is named to the user.</summary>
    <Fact>
    Public Sub ProjectCardsNameAnUnknownFieldOfTheSettings()
        OpenExample(dir)
        Dim saved = {SM.CustomFields, SM.TaskCustomFields}
        Try
            SM.CustomFields = "Text3;NoSuchField"
            SM.TaskCustomFields = "Text4;Text5"

            Dim seen = Run("TP_BTN_UPDPRJCARD", Sub(f) f.Close())

            Assert.Equal({"message:" & ConstructionProject.My.Resources.messages.invalidFieldNames & " 'NoSuchField'"}, seen)
        Finally
            SM.CustomFields = saved(0)
            SM.TaskCustomFields = saved(1)
        End Try
    End Sub

    ''' <summary>
    ''' In a project made a construction project, "Проверка значений" names the tasks whose type or
    ''' unit is not in that field's value list.
    ''' </summary>
    <Fact>
    Public Sub ValueCheckNamesTheTasksWhoseTypeOrUnitIsNotInItsList()
        OpenExample(dir)
        Assert.True(DALREBEX_Main.CopySMRprjFieldsAndViewsIntoTargetProject(App.ActiveProject))
        Dim tasks = App.ActiveProject.Tasks
        tasks(2).Text29 = ConstructionProject.My.Resources.DALREBEXLoc_strings.SMR
        tasks(2).Text30 = ConstructionProject.My.Resources.DALREBEXLoc_strings.ML_m3
        tasks(3).Text30 = "бочка"
        tasks(4).Text29 = "Разное"

        Dim seen As List(Of String)
        Using answerer As New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn6_Test_Click(Nothing)
            seen = answerer.Seen
        End Using

        Dim message = Assert.Single(seen)
        Assert.Contains("3 Concrete footings", message)
        Assert.Contains("бочка", message)
        Assert.Contains("4 Steel frame", message)
        Assert.DoesNotContain("Excavation", message)
    End Sub

    ''' <summary>
    ''' With the installer's resource-budget fields, loading an estimate into the resource budget
    ''' adds its chapters and positions, each position's volume and the work and materials its
    ''' norms give: 5 m3 of concrete work at 3 h/m3 of a worker and 1 m3/m3 of concrete, and the
    ''' position's materials of 600 per m3 that the concrete (500) leaves unlisted cost their 500.
    ''' </summary>
    <Fact>
    Public Sub EstimateLoadedIntoTheResourceBudgetGivesTheNormsAssignments()
        OpenExample(dir)
        Dim estimate = Path.Combine(dir, "est.arp")
        File.WriteAllLines(estimate, {
            "1#АРПС#Prog#1.10", "10#1#1#Земляные работы",
            "20#1#E01-01#м3#Разработка грунта#0#10#5#0#4#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#2#0#0#0",
            "30#1-100#чел.-ч#Рабочий#0#2#10#10#10", "10#1#2#Бетонные работы",
            "20#2#E06-01#м3#Бетонирование#0#10#5#0#600#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#5#0#0#0",
            "30#1-100#чел.-ч#Рабочий#0#3#10#10#10", "30#401-0001#м3#Бетон#2#1#500#500#500"}, Encoding.GetEncoding(866))
        Dim savedPath = SM.SmetaFilePath
        Try
            SM.SmetaFilePath = estimate
            WithShippedSettings({"cfRBNormCode", "cfRBFormula", "cfRBActualMode", "cfRBCalcMode", "cfRBAssnResKind", "cfRBFixedExpense",
                                 "cfRBProductivity", "cfRBRate", "cfRBQuantity", "cfRBUtilization", "cfRBCorrection"},
                                Sub() Run("SmetaLoadRBProj", Sub(f) ChooseFile(f, If(FileDialogOf(f) Is Nothing, Nothing, Path.Combine(dir, "norms.xml")))))
        Finally
            SM.SmetaFilePath = savedPath
        End Try

        Dim tasks = App.ActiveProject.Tasks.Cast(Of MSProject.Task)().ToDictionary(Function(t) CStr(t.Name))
        Assert.True(tasks("Бетонные работы").Summary)
        Dim concrete = tasks("Бетонирование").Assignments.Cast(Of MSProject.Assignment)().ToDictionary(Function(a) CStr(a.ResourceName))
        Assert.Equal(5, CDbl(concrete("Бетонирование").Units), 3)
        Assert.Equal(15 * 60, CDbl(concrete("Рабочий").Work), 3)
        Assert.Equal(5, CDbl(concrete("Бетон").Units), 3)
        Assert.Equal(500, CDbl(concrete("Прочие материалы").Cost), 3)
        Assert.Equal(4 * 60, CDbl(tasks("Разработка грунта").Assignments.Cast(Of MSProject.Assignment)().Single(Function(a) a.ResourceName = "Рабочий").Work), 3)
    End Sub

    ''' <summary>
    ''' With the installer's settings, recalculating a summary's subtasks rounds their durations
    ''' to whole hours when rounding is on: 150 minutes become 120.
    ''' </summary>
    <Fact>
    Public Sub RecalculatingSubtasksRoundsTheirDurationsToWholeHours()
        OpenExample(dir)
        App.ActiveProject.Tasks(2).Duration = 150
        App.SelectTaskRow(1)
        Dim saved = SM.settingsStoreManager.GetItem("needRound")
        Try
            SM.settingsStoreManager.SetItem("needRound", "True")
            WithShippedSettings({"cfWeightKoeff"}, Sub() Run("TP_BTN_RECALCSUBTASKS", Sub(f) f.Close()))
        Finally
            SM.settingsStoreManager.SetItem("needRound", saved)
        End Try

        Assert.Equal(120, CDbl(App.ActiveProject.Tasks(2).Duration))
    End Sub

    ''' <summary>
    ''' With the installer's settings, undoing a subproject, after the project cards' update has
    ''' shown both subprojects' tasks, puts a task of the subproject's name in its place, keeps the
    ''' later tasks' links and deletes the subproject's file.
    ''' </summary>
    <Fact>
    Public Sub UndoingASubprojectPutsATaskInItsPlaceAndDeletesItsFile()
        Dim first = Path.Combine(dir, "Roof - example.mpp")
        Dim subproject = Path.Combine(dir, "Steel frame - example.mpp")
        File.Copy(RepoFile("stubs", "ProjectHost", "example.xml"), first)
        File.Copy(first, subproject)
        OpenExample(dir)
        App.SelectTaskRow(5)
        App.ConsolidateProjects(first & "," & subproject, AttachToSources:=True, HideSubtasks:=True)
        App.ActiveProject.Tasks.Add("Finish works").Predecessors = "6"
        App.ActiveProject.Tasks.Add("Inspect").Predecessors = "5"
        Run("TP_BTN_UPDPRJCARD", Sub(f) f.Close())
        App.SelectTaskRow(App.ActiveProject.Tasks(6).Index)

        Dim seen As List(Of String) = Nothing
        WithShippedSettings({"cfCost"}, Sub() seen = Run("TP_BTN_UNDOSUBPROJ", Sub(f) If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.Close()))

        Assert.Equal({"message:" & ConstructionProject.My.Resources.messages.Delete_subproject}, seen)
        Assert.Equal("", CStr(App.ActiveProject.Tasks(6).Subproject))
        Assert.Equal({"6", "5"}, {CStr(App.ActiveProject.Tasks("Finish works").Predecessors), CStr(App.ActiveProject.Tasks("Inspect").Predecessors)})
        Assert.False(File.Exists(subproject))
    End Sub

    ''' <summary>
    ''' Updating the project cards of a saved master project gives its inserted project's row the
    ''' value of the task field paired with each project field; saved with the master, it reaches
    ''' the subproject's file, and the second subproject's (after a first whose row is named apart
    ''' from its file), as do an assignment added to a shown task (with the file's next UniqueID),
    ''' one removed from it and a task added after it in its project. "Расчет проекта" runs on the
    ''' master, first subproject shown and second collapsed, with no message (the shown tasks,
    ''' more than the master's own, counted as the master's rows overflow its progress).
    ''' </summary>
    <Fact>
    Public Sub ProjectCardsGiveTheSubprojectTaskThePairedFieldsValue()
        Dim subproject = Path.Combine(dir, "Steel frame - example.mpp")
        Dim second = Path.Combine(dir, "Roof - example.mpp")
        File.Copy(RepoFile("stubs", "ProjectHost", "example.xml"), subproject)
        File.Copy(subproject, second)
        App.FileOpenEx(subproject)
        For Each name In {"Walls", "Floors", "Windows", "Doors"}
            App.ActiveProject.Tasks.Add(name)
        Next
        App.FileCloseEx(MSProject.PjSaveType.pjSave)
        Dim master = OpenExample(dir)
        App.SelectTaskRow(4)
        App.ConsolidateProjects(subproject & "," & second, AttachToSources:=True, HideSubtasks:=True)
        Dim task = App.ActiveProject.Tasks(4)
        task.Name = "Steel frame"
        task.Text3 = "Card"
        App.ActiveProject.Tasks(5).Text3 = "Roof card"
        task.OutlineShowSubTasks()
        For Each construction In {App.ActiveProject.ProjectSummaryTask, task, App.ActiveProject.Tasks(5)}
            construction.Flag18 = True
        Next
        Using answerer As New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
            Assert.Empty(answerer.Seen.Where(Function(s) s <> NameOf(ShowProgress)))
        End Using
        Dim saved = {SM.CustomFields, SM.TaskCustomFields}
        Try
            SM.CustomFields = "Text4"
            SM.TaskCustomFields = "Text3"

            Assert.Empty(Run("TP_BTN_UPDPRJCARD", Sub(f) f.Close()))
        Finally
            SM.CustomFields = saved(0)
            SM.TaskCustomFields = saved(1)
        End Try

        Assert.Equal("Card", task.Text4)
        Dim excavation = App.ActiveProject.Tasks.Cast(Of MSProject.Task)().ElementAt(task.Index + 1)
        excavation.Assignments(1).Delete()
        excavation.Assignments.Add(ResourceID:=excavation.Parent.Resources.Add("Setka").ID)
        excavation.Parent.Tasks.Add("Rebar", excavation.ID + 1)
        Using New DialogAnswerer(Sub(f) f.DialogResult = DialogResult.No)
            App.FileSave()
        End Using
        Assert.DoesNotContain("Rebar", File.ReadAllText(master))
        App.FileOpenEx(subproject)
        Assert.Equal("Rebar", CStr(App.ActiveProject.Tasks(3).Name))
        Assert.Equal("Card", CStr(App.ActiveProject.ProjectSummaryTask.Text4))
        Assert.Equal({"Setka 1048580"}, App.ActiveProject.Tasks("Excavation").Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) a.ResourceName & " " & a.UniqueID))
        App.FileOpenEx(second)
        Assert.Equal("Roof card", CStr(App.ActiveProject.ProjectSummaryTask.Text4))
    End Sub

    ''' <summary>
    ''' "Расчет проекта" of a construction master whose inserted subproject is calculated in the
    ''' run: the master's rows written after it are written with the add-in's change checks held off
    ''' and in silence mode, as before it; both come back when the run ends.
    ''' </summary>
    <Fact>
    Public Sub MasterRowsAfterItsSubprojectAreWrittenWithTheChangeChecksHeldOff()
        Dim subproject = Path.Combine(dir, "Steel frame - example.mpp")
        File.Copy(RepoFile("stubs", "ProjectHost", "example.xml"), subproject)
        OpenExample(dir)
        Dim master = App.ActiveProject
        App.SelectTaskRow(4)
        App.ConsolidateProjects(subproject, AttachToSources:=True, HideSubtasks:=True)
        master.ProjectSummaryTask.Flag18 = True
        master.Tasks(4).Flag18 = True
        Dim checksOn As New List(Of String)
        Dim record As MSProject._EProjectApp2_ProjectBeforeTaskChangeEventHandler =
            Sub(t, field, value, info)
                If t.Parent Is master AndAlso (DALREBEX_Handlers.ResBeforeChangeEventAllow OrElse DALREBEX_Handlers.AsgBeforeChangeEventAllow OrElse Not SM.SilenceMode) Then checksOn.Add(t.Name & " " & field.ToString())
            End Sub
        AddHandler App.ProjectBeforeTaskChange, record
        Try
            Using answerer As New DialogAnswerer(Sub(f) f.Close())
                Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
                Assert.Contains(NameOf(ShowProgress), answerer.Seen)
            End Using
        Finally
            RemoveHandler App.ProjectBeforeTaskChange, record
        End Try

        Assert.Empty(checksOn)
        Assert.Equal({True, True, False}, {DALREBEX_Handlers.ResBeforeChangeEventAllow, DALREBEX_Handlers.AsgBeforeChangeEventAllow, SM.SilenceMode})
    End Sub

    ''' <summary>
    ''' "Расчет проекта" stopped early (the master is no construction project) after reading its
    ''' subproject; the subproject's file opened then gives what the master shows, and a task renamed
    ''' there is what the master's save writes into that file.
    ''' </summary>
    <Fact>
    Public Sub SubprojectOpenedAfterAStoppedCalculationKeepsItsEditThroughTheMastersSave()
        Dim subproject = Path.Combine(dir, "Steel frame - example.mpp")
        File.Copy(RepoFile("stubs", "ProjectHost", "example.xml"), subproject)
        OpenExample(dir)
        Dim master = App.ActiveProject
        App.SelectTaskRow(4)
        App.ConsolidateProjects(subproject, AttachToSources:=True, HideSubtasks:=True)
        master.Tasks(4).OutlineShowSubTasks()
        Using New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
        End Using
        App.FileOpenEx(subproject)
        Assert.Equal(subproject, App.ActiveProject.FullName)
        App.ActiveProject.Tasks("Excavation").Name = "Digging"
        master.Activate()
        Using New DialogAnswerer(Sub(f) f.DialogResult = DialogResult.No)
            App.FileSave()
        End Using
        Assert.Contains("Digging", File.ReadAllText(subproject))
    End Sub

    ''' <summary>
    ''' The export by WBS with the shipped task form, which groups by no field, puts its one
    ''' document in the local exchange folder itself.
    ''' </summary>
    <Fact>
    Public Sub WbsExportWithTheShippedTaskFormPutsTheFormInTheExchangeFolder()
        OpenExample(dir)
        Using zip = Ionic.Zip.ZipFile.Read(RepoFile("002_ConstructionProject", "Help", "SampleExchangeForm.xlsx"))
            zip("ExcelSchemas.xml").Extract(Path.GetDirectoryName(SM.ExcelSchemasPath), Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
        End Using
        Dim seen = ExportByWbs()

        Assert.True(File.Exists(Path.Combine(dir, "Форма задач_example.xlsx")), String.Join("; ", seen))
    End Sub

    ''' <summary>"Сохранить" of the settings window keeps the template panel's "Округлять" tick.</summary>
    <Fact>
    Public Sub TemplatePanelSavesTheRoundingTick()
        Dim saved = SM.settingsStoreManager.GetItem("needRound")
        Try
            Dim panel As New TemplatesStandardFragmentsWorksControl()
            panel.LoadSettings()
            panel.needRound.Checked = Not panel.needRound.Checked
            panel.SaveSettings()

            Assert.Equal(panel.needRound.Checked, SM.settingsStoreManager.GetBool("needRound"))
        Finally
            SM.settingsStoreManager.SetItem("needRound", saved)
        End Try
    End Sub

    #Region "Harness"
    ''' <summary>Runs the job with these settings as the installer ships them (InitalTPSettings), then puts the former values back.</summary>
    Private Shared Sub WithShippedSettings(names As String(), job As Action)
        Dim ns = XNamespace.Get("http://schemas.microsoft.com/office/project/server/webservices/LookupTableDataSet/")
        Dim shipped = XDocument.Load(RepoFile("002_ConstructionProject", "InitalTPSettings", "Settings_SyneVik")).Root.Elements(ns + "LookupTableTrees").
            ToDictionary(Function(e) e.Element(ns + "LT_VALUE_TEXT").Value, Function(e) CStr(e.Element(ns + "LT_VALUE_DESC")))
        Dim saved = names.Select(Function(n) SM.settingsStoreManager.GetItem(n)).ToList()
        Try
            For Each n In names
                SM.settingsStoreManager.SetItem(n, If(shipped.ContainsKey(n), shipped(n), ""))
            Next
            SM.LoadSettings()
            job()
        Finally
            For i = 0 To names.Length - 1
                SM.settingsStoreManager.SetItem(names(i), saved(i))
            Next
            SM.LoadSettings()
        End Try
    End Sub

    ''' <summary>
    ''' The schema file as the schema editor writes it, with one schema: the task names grouped
    ''' into documents by the crew in Text5, one document a summary task.
    ''' </summary>
    Private Shared Sub WriteSchemas()
        File.WriteAllText(SM.ExcelSchemasPath,
            "<Schemas><Schema ID=""Crews""><Entity type=""Task"" name=""TS"">" &
            "<Fields><Field name=""ID"" cfName=""Unique ID"" type=""String"" style=""sRO"" toLoad=""False"" SummaryRows=""True"" />" &
            "<Field name=""Name"" cfName=""Name"" type=""String"" style=""sTXT"" toLoad=""False"" SummaryRows=""True"" /></Fields>" &
            "<GroupReport><Field Name=""Text5"" /></GroupReport><Subfolder /><ByWBSOptions><FormNameFormula>[Name]</FormNameFormula></ByWBSOptions>" &
            "<FileFormat Type=""OpenXml"" /><TSData><ShowTSData>False</ShowTSData><PlanDataType>0</PlanDataType><Period Type=""Entire"" /></TSData>" &
            "<Finance><Show>False</Show><DiscountRate>0</DiscountRate></Finance><Detalisation><Show>True</Show><Type>Fixed</Type><Size>0</Size></Detalisation>" &
            "</Entity></Schema></Schemas>")
    End Sub

    ''' <summary>A crew is marked on Excavation, under the summary task Foundation (the project's current date as the host keeps it).</summary>
    Private Sub MarkCrew()
        App.ActiveProject.CurrentDate = #3/10/2025#
        App.ActiveProject.Tasks(2).Text5 = crew
        App.ActiveProject.Tasks(2).Estimated = True
    End Sub

    Private Sub ChooseSchemaAndFile(f As Form)
        If TypeOf f Is SelectSchema Then
            f.DialogResult = DialogResult.OK
        ElseIf FileDialogOf(f) IsNot Nothing Then
            ChooseFile(f, Path.Combine(dir, "plan.xlsx"))
        Else
            f.Close()
        End If
    End Sub
#End Region
End Class
