Imports System.Windows.Forms
Imports ConstructionProject
Imports DocumentFormat.OpenXml.Packaging
Imports OX = DocumentFormat.OpenXml.Spreadsheet
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' The Excel import jobs run by their ids through CallbackRegistrator on a workbook that the
''' matching export job wrote from the example project and a user then changed.
''' </summary>
Public Class ExcelImportTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "ExcelImportTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly saved As New Dictionary(Of String, Byte())
    Private ReadOnly settings As New Dictionary(Of String, String)

    Public Sub New()
        StartAddIn()
        ' The settings as the start reads them after choosing the shared folder.
        SM.LoadSettings()
        Directory.CreateDirectory(dir)
        ' The exchange-form schema and an open period, as the schema editor and the period
        ' editor write them; the user's own files are put back afterwards.
        Keep(SM.ExcelSchemasPath, SchemaXml)
        Keep(SM.TimesheetPeriodsFile, PeriodsXml)
        BulkOfPeriods.Reload()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        For Each kept In saved
            If kept.Value Is Nothing Then File.Delete(kept.Key) Else File.WriteAllBytes(kept.Key, kept.Value)
        Next
        For Each kept In settings
            SM.settingsStoreManager.SetItem(kept.Key, kept.Value)
        Next
        ' An export saves the settings (its exchange folders), the test's with them.
        If settings.Count > 0 Then SM.settingsStoreManager.Save()
        BulkOfPeriods.Reload()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Export to a file, change a task's name, Text1 and duration in the workbook, import the
    ''' file: the open project's task takes the three values, and its finish (and its successors,
    ''' with their work) moves with its duration. The changed copy is chosen in the preview with
    ''' "Файл..." after the unchanged one was opened: its data is what OK loads.
    ''' </summary>
    <Fact>
    Public Sub FileImportChangesTheTaskValuesEditedInTheExportedWorkbook()
        OpenExample(dir)
        App.ActiveProject.CurrentDate = Date.Today
        Dim target = Path.Combine(dir, "out.xlsx")
        Dim seen = Run("Excel_ExportToFile", Answer(target))
        Dim written = Directory.GetFiles(dir, "*.xlsx").Single(), changed = Path.Combine(dir, "changed.xlsx"), pick = written
        File.Copy(written, changed)
        Edit(changed, "Excavation", "Trenching", "Ground", 4)

        seen.AddRange(Run("Excel_ImportFromFile", Sub(f)
                                                      If TypeOf f Is LoadFromExcelXML Then pick = changed : Click(f, "selectFilePathButton")
                                                      Answer(pick)(f)
                                                  End Sub))

        Dim t = App.ActiveProject.Tasks.Item(2)
        Assert.True("Trenching" = CStr(t.Name), String.Join("; ", seen))
        Assert.Equal("Ground", CStr(t.Text1))
        Assert.Equal(4 * 480.0, CDbl(t.Duration))
        Assert.Equal(#3/6/2025 5:00:00 PM#, CDate(t.Finish))
        ' Its successors move, with their work: the steel erectors' last day is now the 24th.
        Dim steel = App.ActiveProject.Tasks.Item(4).Assignments(1)
        Assert.Equal("480", CStr(steel.TimeScaleData(#3/24/2025#, #3/24/2025#, TimeScaleUnit:=MSProject.PjTimescaleUnit.pjTimescaleDays)(1).Value))
        ' The rows the user left as they were leave their tasks as they were.
        Assert.Equal({"Concrete footings", "2400"}, {CStr(App.ActiveProject.Tasks.Item(3).Name), CStr(App.ActiveProject.Tasks.Item(3).Duration)})
    End Sub

    ''' <summary>
    ''' A weekly form whose week column is headed by a text in place of its date can't be read: the
    ''' import says why before its preview, and the user's cancel there leaves the project as it was.
    ''' </summary>
    <Fact>
    Public Sub FileImportOfAFormWithAnUnreadableWeekDateShowsTheError()
        Keep(SM.ExcelSchemasPath, SchemaXml.Replace("<ShowTSData>False", "<ShowTSData>True"))
        ExamplePeriod()
        OpenExample(dir)
        Dim seen = Run("Excel_ExportToFile", Answer(Path.Combine(dir, "out.xlsx")))
        Dim form = Directory.GetFiles(dir, "*.xlsx").Single()
        Edit(form, "Excavation", "Trenching", "Ground", 4)
        Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(form, True)
            Dim strings = pkg.WorkbookPart.SharedStringTablePart.SharedStringTable
            strings.AppendChild(New OX.SharedStringItem(New OX.Text("week 11")))
            Dim week = pkg.WorkbookPart.WorksheetParts.Single().Worksheet.Descendants(Of OX.Cell)().First(Function(c) c.CellValue?.Text = CStr(#3/10/2025#.ToOADate()))
            week.DataType = OX.CellValues.SharedString
            week.CellValue = New OX.CellValue(CStr(strings.ChildElements.Count - 1))
        End Using

        seen = Run("Excel_ImportFromFile", Sub(f) If TypeOf f Is LoadFromExcelXML Then Click(f, "Cancel_Button") Else Answer(form)(f))

        Assert.Equal({"file:" & Path.GetFileName(form), "FeedBack", "LoadFromExcelXML"}, seen.Where(Function(s) Not s.StartsWith("message:")))
        Assert.Contains("week 11", Bugs.LastException)
        Assert.Equal("Excavation", CStr(App.ActiveProject.Tasks.Item(2).Name))
    End Sub

    ''' <summary>
    ''' A weekly export with one row per assignment writes each field value under its header, and in
    ''' each Monday-to-Sunday column the work of that week alone. A single resource's form by day
    ''' and by week gives the actual work typed in it back in hours, by day and by week; so does a
    ''' week form's resource column of actual work.
    ''' </summary>
    <Fact>
    Public Sub WeeklyFormWithOneRowPerAssignmentWritesEachValueUnderItsHeader()
        Keep(SM.ExcelSchemasPath, SchemaXml.Replace("<ShowTSData>False", "<ShowTSData>True").Replace("<Template", "<ResourceColumns HeaderType=""0"" DuringPeriodEntire=""False"" /><Template"))
        ExamplePeriod()
        OpenExample(dir)
        Dim seen = Run("Excel_ExportToFile", Answer(Path.Combine(dir, "out.xlsx")))

        Using book As New OfficeOpenXml.ExcelPackage(New FileInfo(Directory.GetFiles(dir, "*.xlsx").Single()))
            Dim cells = book.Workbook.Worksheets(1).Cells
            Dim column = cells.Last(Function(c) CStr(c.Value) = "Name").Start.Column
            Assert.True(cells.Any(Function(c) c.Start.Column = column AndAlso CStr(c.Value) = "Excavation"), String.Join("; ", seen))
            ' The steel erectors work 8 h a day from Thursday 13 March: 16 h in the week of the 10th.
            Assert.Equal(16.0, cells(cells.Single(Function(c) CStr(c.Value) = "Steel erectors").Start.Row, cells.First(Function(c) TypeOf c.Value Is Double AndAlso CDbl(c.Value) = #3/10/2025#.ToOADate()).Start.Column).Value)
        End Using

        ' The steel erectors' single-resource form with actual work: 8 h done on Thursday the 13th; 6 h typed for Friday the 14th
        ' in the day form, then 6 h for the week of the 17th in the week form: each comes back in hours, by day and by week.
        ' The open period runs on to the end of the week of the 17th.
        File.WriteAllText(SM.TimesheetPeriodsFile, File.ReadAllText(SM.TimesheetPeriodsFile).Replace("2025-03-21", "2025-03-23")) : BulkOfPeriods.Reload()
        Dim steel = App.ActiveProject.Tasks.Item(4).Assignments(1)
        steel.TimeScaleData(#3/13/2025#, #3/13/2025#, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays)(1).Value = 480
        Dim actual = Function(dimension As String, typed As Date) As Dictionary(Of Date, Object)
                         Keep(SM.ExcelSchemasPath, SchemaXml.Replace("<ShowTSData>False", "<ShowTSData>True").Replace("<ShowFact>False", "<ShowFact>True").
                              Replace("""Week""", $"""{dimension}""").Replace("</TSData>", "<Resource Name=""Steel erectors"" UID=""3"" /></TSData>"))
                         Dim folder = Directory.CreateDirectory(Path.Combine(dir, dimension & typed.Day)).FullName
                         seen.AddRange(Run("Excel_ExportToFile", Answer(Path.Combine(folder, "out.xlsx"))))
                         Dim form = Directory.GetFiles(folder).Single(), typedCell As String
                         Using book As New OfficeOpenXml.ExcelPackage(New FileInfo(form))
                             Dim sheet = book.Workbook.Worksheets(1), row = sheet.Cells.First(Function(c) CStr(c.Value) = "Steel frame").Start.Row
                             Dim columns = sheet.Cells.Where(Function(c) TypeOf c.Value Is Double AndAlso c.Start.Row = row - 5).ToDictionary(Function(c) Date.FromOADate(CDbl(c.Value)), Function(c) c.Start.Column)
                             If typed = Nothing Then Return columns.ToDictionary(Function(c) c.Key, Function(c) sheet.Cells(row, c.Value).Value)
                             typedCell = sheet.Cells(row, columns(typed)).Address
                         End Using
                         Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(form, True)
                             pkg.WorkbookPart.WorksheetParts.Single().Worksheet.Descendants(Of OX.Cell)().Single(Function(c) c.CellReference.Value = typedCell).CellValue = New OX.CellValue("6")
                         End Using
                         seen.AddRange(Run("Excel_ImportFromFile", Answer(form)))
                         Return Nothing
                     End Function
        actual("Day", #3/14/2025#)
        actual("Week", #3/17/2025#)
        Dim byDay = actual("Day", Nothing), byWeek = actual("Week", Nothing)
        Dim figures = {byDay(#3/13/2025#), byDay(#3/14/2025#), byDay(#3/17/2025#), byWeek(#3/10/2025#), byWeek(#3/17/2025#)}
        Assert.True(figures.SequenceEqual({8.0, 6.0, 1.2, 14.0, 6.0}.Cast(Of Object)), String.Join(" ", figures) & "; " & String.Join("; ", seen))
        Assert.Equal(20 * 60.0, CDbl(steel.ActualWork))
        ' The week form's resource column of actual work: 40 h typed for the excavator crew come back as 40;
        ' then 40.03 h, spread over the task's days, add up to 40.03 h.
        Keep(SM.ExcelSchemasPath, SchemaXml.Replace("<ShowTSData>False", "<ShowTSData>True").Replace("<Template", "<ResourceColumns HeaderType=""0"" AssignmentField=""2"" /><Template"))
        For Each typed In {"40", Nothing, "40.03"}
            Dim folder = Directory.CreateDirectory(Path.Combine(dir, "Resources" & typed)).FullName
            seen.AddRange(Run("Excel_ExportToFile", Answer(Path.Combine(folder, "out.xlsx"))))
            Dim form = Directory.GetFiles(folder).Single(), typedCell As String
            Using book As New OfficeOpenXml.ExcelPackage(New FileInfo(form))
                Dim cells = book.Workbook.Worksheets(1).Cells, cell = cells(cells.First(Function(c) CStr(c.Value) = "Excavation").Start.Row, cells.First(Function(c) CStr(c.Value).StartsWith("Excavator crew")).Start.Column)
                If typed Is Nothing Then Assert.True(40.0 = cell.Value, cell.Value & "; " & String.Join("; ", seen)) Else typedCell = cell.Address
            End Using
            If typed Is Nothing Then Continue For
            Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(form, True)
                pkg.WorkbookPart.WorksheetParts.First().Worksheet.Descendants(Of OX.Cell)().Single(Function(c) c.CellReference.Value = typedCell).CellValue = New OX.CellValue(typed)
            End Using
            seen.AddRange(Run("Excel_ImportFromFile", Answer(form)))
        Next
        Assert.Equal(40.03 * 60, CDbl(App.ActiveProject.Tasks.Item(2).Assignments(1).ActualWork), 6)
    End Sub

    ''' <summary>
    ''' A weekly report, its schema renamed in the editor and saved at once: a task's percent
    ''' complete is written as a fraction in its percent cell, its actual and remaining work in
    ''' hours, and each Monday-to-Sunday column holds the task's work of that week alone.
    ''' </summary>
    <Fact>
    Public Sub WeeklyReportWritesThePercentAsAFractionAndEachWeeksWork()
        Keep(SM.ExcelSchemasPath, SchemaXml.Replace("<ShowTSData>False", "<ShowTSData>True").Replace("<Template", "<IsReport LevelHierarchy=""3"" ReportType=""" & ReportTypeStruc.Task & """ /><Template").
             Replace("</Fields>", String.Concat({("% Complete", "sPCT"), ("Actual Work", "sWORK"), ("Remaining Work", "sWORK"), ("% Work Complete", "sPCT")}.Select(
                 Function(f) $"<Field name=""{f.Item1}"" cfName=""{f.Item1}"" type=""Number"" style=""{f.Item2}"" toLoad=""False"" SummaryRows=""True"" Enterprize=""False"" />")) & "</Fields>"))
        ExamplePeriod()
        OpenExample(dir)
        App.ActiveProject.Tasks(4).PercentComplete = 40
        Setting("LFExFormFolder", dir)
        ' "Изменить схему" first: the report is renamed and saved at once, its "Поля" tab never
        ' shown; the report is then made with it.
        Dim seen = Run("RPT_Main",
            Sub(f)
                If TypeOf f Is SelectReportSchema Then
                    CType(f, SelectReportSchema).tsbEditSchema.PerformClick()
                    CType(f, SelectReportSchema).tsbSendSchema.PerformClick()
                ElseIf TypeOf f Is CreateReportSchema Then
                    CType(f, CreateReportSchema).schemaName.Text = "Weekly"
                    Try
                        Click(f, "OK_Button")
                    Finally
                        If f.DialogResult <> DialogResult.OK Then f.Close()
                    End Try
                Else
                    Answer(Nothing)(f)
                End If
            End Sub)
        Assert.True(File.ReadAllText(SM.ExcelSchemasPath).Contains("<Schema ID=""Weekly"">"), String.Join("; ", seen))

        Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(Directory.GetFiles(dir, "*.xlsx", SearchOption.AllDirectories).Single(), False)
            Dim strings = pkg.WorkbookPart.SharedStringTablePart.SharedStringTable
            Dim cells = pkg.WorkbookPart.WorksheetParts.Single().Worksheet.Descendants(Of OX.Cell)().ToList()
            Dim textOf = Function(c As OX.Cell) If(c.DataType Is Nothing, c.CellValue?.Text, strings.ChildElements(CInt(c.CellValue.Text)).InnerText)
            Dim row = cells.Last(Function(c) textOf(c) = "Steel frame").CellReference.Value.TrimStart("ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray())
            Dim valueUnder = Function(title As String) textOf(cells.Single(Function(c) c.CellReference.Value = cells.First(Function(h) textOf(h) = title).CellReference.Value.TrimEnd("0123456789".ToCharArray()) & row))
            ' 40 % as 0.4 in the "0%" cell, 40 % of its 56 h done and 60 % left (% work complete 0.4); 16 h in the week of the 10th (the steel erectors' Thursday and Friday).
            Assert.Equal({"0.4", "22.4", "33.6", "0.4", "16"}, {valueUnder("% Complete"), valueUnder("Actual Work"), valueUnder("Remaining Work"), valueUnder("% Work Complete"), valueUnder(CStr(#3/10/2025#.ToOADate()))})
        End Using
    End Sub

    ''' <summary>
    ''' An assignment report whose resource columns take a resource filter: the report is made on
    ''' the filtered resource sheet, and the user's view is shown again afterwards.
    ''' </summary>
    <Fact>
    Public Sub AssignmentReportWithAResourceFilterShowsTheUsersViewAgain()
        Keep(SM.ExcelSchemasPath, SchemaXml.Replace("<ShowTSData>False", "<ShowTSData>True").Replace("Type=""Entire""", "Type=""Current""").
             Replace("<Template", "<IsReport LevelHierarchy=""3"" ReportType=""" & ReportTypeStruc.Assignment & """ /><ResourceColumns HeaderType=""0"" /><ResFilter name=""Crews"" /><Template"))
        ExamplePeriod()
        OpenExample(dir)
        App.FilterEdit("Crews", False, True, FieldName:="Name", Value:="Concrete")
        App.ViewApply("Gantt Chart")
        Dim view = App.ActiveProject.CurrentView
        Setting("LFExFormFolder", dir)
        Setting("UseEpPlusReport", "True")
        Dim seen = Run("RPT_Main", Sub(f)
                                       If TypeOf f Is SelectReportSchema Then CType(f, SelectReportSchema).tsbSendSchema.PerformClick() Else Answer(Nothing)(f)
                                   End Sub)
        Assert.True(view = App.ActiveProject.CurrentView, String.Join("; ", seen))
    End Sub

    ''' <summary>
    ''' Export to the local folders, the user changes the form there and saves it later, import
    ''' from the local folders: the document is found changed and its values reach the project,
    ''' also for a user whose decimal separator is a comma (the time of saving is a number), in a
    ''' Russian session, whose form's headers are the host's Russian field names: its duration
    ''' and its start are read as such. Its schema moves loaded forms to the archive: the left
    ''' "Загрузить" under "По дате" moves it there.
    ''' </summary>
    <Fact>
    Public Sub LocalFoldersImportLoadsTheChangedTrackedForm()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Dim language = Threading.Thread.CurrentThread.CurrentUICulture, locale = App.LocaleID
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
        ' The host's language and the add-in's, as the start sets them for a Russian user.
        App.LocaleID = 1049
        Connect.SetCulture(1049)
        Keep(SM.ExcelSchemasPath, SchemaXml.Replace("name=""Name""", "name=""Название""").Replace("name=""Text1""", "name=""Текст1""").
             Replace("name=""Duration""", "name=""Длительность""").Replace("</Fields>", "<Field name=""Начало"" cfName=""Start"" type=""DateTime"" " &
             "style=""sDATE"" toLoad=""True"" SummaryRows=""True"" Enterprize=""False"" /></Fields>").Replace("<MoveToArchive>False", "<MoveToArchive>True"))
        Try
            OpenExample(dir)
            App.ActiveProject.CurrentDate = Date.Today
            Keep(SM.LocalFoldersTrackingPath, Nothing)
            Dim seen = Run("Excel_ExportToLocalFolders", Answer(Nothing))
            Dim tracking As New SkyDriveIntegration.DocumentTrackingManager(SM.LocalFoldersTrackingPath, "LocalFoldersTracking")
            Dim written = PPInterop.GetFullPath(CStr(tracking.DocumentsTable.Rows.Cast(Of DataRow)().Single()("FullPath")))
            Edit(written, "Excavation", "Trenching", "Ground", 4, {"Название", "Текст1", "Длительность", "Начало"}, #3/10/2025#)

            ' The user ticks and unticks "По дате" first, then "Загрузить": the form's row stays ticked; then the left "Загрузить"
            ' while "По дате" hides the form: it is received (found in its own row for that) and archived, its row gone.
            Dim ticked = False, rows = -1
            seen.AddRange(Run("Excel_ImportFromLocalFolders", Sub(f)
                                                                  Dim d = TryCast(f, LoadFromDocServices)
                                                                  If d IsNot Nothing Then
                                                                      d.dateFilter.Checked = True
                                                                      d.dateFilter.Checked = False
                                                                      ticked = d.WinGrid1_DocsView.Rows(0).Checked
                                                                      d.tsbLoad.PerformClick()
                                                                      ticked = ticked AndAlso d.WinGrid1_DocsView.Rows(0).Checked
                                                                      d.dateFilter.Checked = True : d.periodEnd.Value = Date.Today.AddDays(-1) ' the ticked form hidden
                                                                      d.tsb_Load.PerformClick()
                                                                      rows = New SkyDriveIntegration.DocumentTrackingManager(SM.LocalFoldersTrackingPath, "LocalFoldersTracking").DocumentsTable.Rows.Count
                                                                  End If
                                                                  Answer(Nothing)(f)
                                                              End Sub))

            Assert.True(ticked)
            Assert.True(0 = rows, String.Join("; ", seen))
            Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(written), "Archive", Path.GetFileName(written))) AndAlso Not File.Exists(written))
            Dim t = App.ActiveProject.Tasks.Item(2)
            Assert.True("Trenching" = CStr(t.Name), String.Join("; ", seen))
            Assert.Equal("Ground", CStr(t.Text1))
            Assert.Equal(4 * 480.0, CDbl(t.Duration))
            Assert.Equal(#3/10/2025#, CDate(t.Start).Date)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            App.LocaleID = locale
            ' The add-in's language back to the host's, as the start sets it.
            Connect.SetCulture(locale)
            Threading.Thread.CurrentThread.CurrentUICulture = language
        End Try
    End Sub

    ''' <summary>
    ''' "Отправить" in the local folders' window mails each file of a synchronised folder to its
    ''' owner and, hidden, to each of its subscribers (written with commas between them).
    ''' </summary>
    <Fact>
    Public Sub SyncFolderFilesAreMailedToTheOwnerAndEachSubscriber()
        Dim server As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0), recipients As New List(Of String)
        server.Start()
        Dim mailServer = Threading.Tasks.Task.Run(Sub()
                                                      Using client = server.AcceptTcpClient(), reader As New StreamReader(client.GetStream()), writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
                                                          writer.WriteLine("220 ready")
                                                          Dim line = reader.ReadLine()
                                                          While line IsNot Nothing AndAlso line <> "QUIT"
                                                              If line.StartsWith("RCPT TO:") Then recipients.Add(line.Substring(8).Trim("<"c, ">"c))
                                                              If line = "DATA" Then writer.WriteLine("354 go") : Do : line = reader.ReadLine() : Loop Until line = "." OrElse line Is Nothing
                                                              writer.WriteLine("250 ok")
                                                              line = reader.ReadLine()
                                                          End While
                                                          writer.WriteLine("221 bye")
                                                      End Using
                                                  End Sub)
        Setting("smtpHost", "127.0.0.1")
        Setting("smtpPort", CStr(CType(server.LocalEndpoint, System.Net.IPEndPoint).Port))
        Setting("smtpEmail", "planner@example.test")
        Setting("LFExFormFolder", dir)
        Setting("SyncFolders", "Site;owner@example.test;a@example.test, b@example.test;False;500")
        SM.LoadSettings()
        Keep(SM.LocalFoldersTrackingPath, Nothing)
        Directory.CreateDirectory(Path.Combine(dir, "Site"))
        File.WriteAllText(Path.Combine(dir, "Site", "plan.xlsx"), "form")
        OpenExample(dir)
        Try
            Run("Excel_ImportFromLocalFolders", Sub(f)
                                                    If TypeOf f Is LoadFromDocServices Then CType(f, LoadFromDocServices).tsbSendSyncFolders.PerformClick()
                                                    f.Close()
                                                End Sub)

            Assert.True(mailServer.Wait(10000))
            Assert.Equal({"owner@example.test", "a@example.test", "b@example.test"}, recipients)
        Finally
            server.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' "Экспорт по запросу" exports each schema by its own settings: a schema without a task filter,
    ''' exported after one whose filter shows Excavation alone, writes every row, the summary Foundation too.
    ''' </summary>
    <Fact>
    Public Sub ExportByRequestWritesAllRowsOfASchemaWithoutFilterAfterAFilteredOne()
        Dim schema = Function(id As String, filter As String) SchemaXml.Replace("<Schemas>", "").Replace("</Schemas>", "").Replace("""Tasks""", $"""{id}""").
            Replace("</Fields>", "</Fields>" & filter).Replace("<FileFormat", "<BulkExport><ByRequest /></BulkExport><FileFormat")
        Keep(SM.ExcelSchemasPath, "<Schemas>" & schema("Filtered", "<Filter name=""Excavation"" />") & schema("SchemaW", "") & "</Schemas>")
        OpenExample(dir)
        App.ActiveProject.CurrentDate = Date.Today
        App.FilterEdit("Excavation", True, True, FieldName:="Name", Value:="Excavation")
        Setting("LFExFormFolder", dir)

        Dim seen = Run("Excel_ExportByRequest", Answer(Nothing))

        Using book As New OfficeOpenXml.ExcelPackage(New FileInfo(Directory.GetFiles(dir, "SchemaW*.xlsx", SearchOption.AllDirectories).Single()))
            Assert.True(book.Workbook.Worksheets(1).Cells.Any(Function(c) CStr(c.Value) = "Foundation"), String.Join("; ", seen))
        End Using
    End Sub

    ''' <summary>
    ''' Export to the cloud store, the user changes the form there, import from the store: the
    ''' document's status moves on from sent to loaded and its values reach the project.
    ''' </summary>
    <Fact>
    Public Sub CloudStoreImportMovesTheChangedDocumentOnToLoaded()
        OpenExample(dir)
        App.ActiveProject.CurrentDate = Date.Today
        Keep(SM.SkyDriveTrackingPath, Nothing)
        Dim storeRoot = HgCo.WindowsLive.SkyDrive.SkyDriveSession.StoreRoot
        HgCo.WindowsLive.SkyDrive.SkyDriveSession.StoreRoot = Path.Combine(dir, "store")
        Directory.CreateDirectory(Path.Combine(dir, "store", "site", "Forms"))
        Setting("sdUser", "site")
        Setting("sdFolderPath", "Forms")
        Try
            Dim seen = Run("Excel_ExportToSkyDrive", Answer(Nothing))
            Dim sent = New SkyDriveIntegration.DocumentTrackingManager(SM.SkyDriveTrackingPath, "SkyDriveTracking").DocumentsTable.Rows.Cast(Of DataRow)().Single()
            Assert.True(SkyDriveIntegration.WebDocStatus.Sent = CInt(sent("StatusID")), String.Join("; ", seen))
            Edit(Path.Combine(dir, "store", "site") & CStr(sent("FullPath")), "Excavation", "Trenching", "Ground", 4)

            seen.AddRange(Run("Excel_ImportFromSkyDrive", Answer(Nothing)))

            Dim loaded = New SkyDriveIntegration.DocumentTrackingManager(SM.SkyDriveTrackingPath, "SkyDriveTracking").DocumentsTable.Rows.Cast(Of DataRow)().Single()
            Assert.True(SkyDriveIntegration.WebDocStatus.Received = CInt(loaded("StatusID")), String.Join("; ", seen))
            Assert.Equal("Trenching", CStr(App.ActiveProject.Tasks.Item(2).Name))
        Finally
            HgCo.WindowsLive.SkyDrive.SkyDriveSession.StoreRoot = storeRoot
        End Try
    End Sub

    ''' <summary>
    ''' "Периоды" in the local folders' "Загрузка документов", a period stored: the manager offers the
    ''' day after it as the next start; the user creates two periods of a week ("W1", "W2") from it,
    ''' twice, and saves: each stored period starts the day after the one before ends.
    ''' </summary>
    <Fact>
    Public Sub PeriodsManagerGoesOnFromTheStoredPeriod()
        OpenExample(dir)
        Keep(SM.LocalFoldersTrackingPath, Nothing)
        Dim offered As Date
        Dim seen = Run("Excel_ImportFromLocalFolders", Sub(f)
                                                           If TypeOf f Is LoadFromDocServices Then
                                                               CType(f, LoadFromDocServices).tsbPeriods.PerformClick()
                                                               f.Close()
                                                           ElseIf TypeOf f Is PeriodsManager Then
                                                               With CType(f, PeriodsManager)
                                                                   offered = .periodStartBox.Value
                                                                   .periodPrefixBox.Text = "W" : .periodCountBox.Text = "2" : .periodDurationBox.Text = "7"
                                                                   .createBulkBtn.PerformClick()
                                                                   .createBulkBtn.PerformClick()
                                                                   .saveBtn.PerformClick()
                                                                   If .DialogResult <> DialogResult.OK Then f.Close() ' a refused save fails the test, not hangs it
                                                               End With
                                                           Else
                                                               Answer(Nothing)(f)
                                                           End If
                                                       End Sub)

        Assert.True(Date.Today.AddDays(21) = offered, String.Join("; ", seen))
        BulkOfPeriods.Reload()
        Dim stored = BulkOfPeriods.PeriodsDic.Values.OrderBy(Function(p) p.StartDate).ToList()
        Assert.Equal(5, stored.Count)
        For i = 1 To 4
            Assert.Equal(stored(i - 1).EndDate.AddDays(1), stored(i).StartDate)
            Assert.Equal(stored(i).StartDate.AddDays(6), stored(i).EndDate)
        Next
    End Sub

#Region "Harness"
    Friend Const SchemaXml As String =
        "<Schemas><Schema ID=""Tasks""><Entity type=""Task"" name=""TS""><Fields>" &
        "<Field name=""Unique ID"" cfName=""Unique ID"" type=""Number"" style=""sROsNUM"" toLoad=""False"" SummaryRows=""True"" Enterprize=""False"" />" &
        "<Field name=""Name"" cfName=""Name"" type=""String"" style=""sTXT"" toLoad=""True"" SummaryRows=""True"" Enterprize=""False"" />" &
        "<Field name=""Text1"" cfName=""Text1"" type=""String"" style=""sTXT"" toLoad=""True"" SummaryRows=""True"" Enterprize=""False"" />" &
        "<Field name=""Duration"" cfName=""Duration"" type=""Number"" style=""sDUR"" toLoad=""True"" SummaryRows=""True"" Enterprize=""False"" />" &
        "</Fields><FileFormat Type=""OpenXml"" />" &
        "<TSData><ShowTSData>False</ShowTSData><PlanDataType>0</PlanDataType><Period Dimension=""Week"" Type=""Entire"" /><ShowFact>False</ShowFact></TSData>" &
        "<Finance><Show>False</Show><DiscountRate>0</DiscountRate></Finance><Detalisation><Show>False</Show><Type /><Size>0</Size></Detalisation>" &
        "<Synchronization><SyncCode>Unique ID</SyncCode><LoadNew>False</LoadNew></Synchronization>" &
        "<Template useTemplate=""False"" path="""" /><BootPriority>0</BootPriority><TimeVisible>False</TimeVisible><MoveToArchive>False</MoveToArchive>" &
        "</Entity></Schema></Schemas>"

    Private Shared ReadOnly Property PeriodsXml As String
        Get
            Return "<Periods><Periods><Guid>" & Guid.NewGuid().ToString() & "</Guid><PeriodLabel>1</PeriodLabel>" &
                $"<StartDate>{Date.Today.AddDays(-10):s}</StartDate><EndDate>{Date.Today.AddDays(20):s}</EndDate><Closed>false</Closed></Periods></Periods>"
        End Get
    End Property

    ''' <summary>The open period: the example project's three weeks.</summary>
    Private Shared Sub ExamplePeriod()
        File.WriteAllText(SM.TimesheetPeriodsFile, PeriodsXml.Substring(0, PeriodsXml.IndexOf("<Start")) & "<StartDate>2025-03-03T00:00:00</StartDate><EndDate>2025-03-21T00:00:00</EndDate><Closed>false</Closed></Periods></Periods>")
        BulkOfPeriods.Reload()
    End Sub

    ''' <summary>Sets the setting; Dispose puts back what was there.</summary>
    Private Sub Setting(name As String, value As String)
        If Not settings.ContainsKey(name) Then settings(name) = SM.settingsStoreManager.GetItem(name)
        SM.settingsStoreManager.SetItem(name, value)
    End Sub

    ''' <summary>Writes the file (deletes it for Nothing); Dispose puts back what was there.</summary>
    Private Sub Keep(file As String, text As String)
        If Not saved.ContainsKey(file) Then saved(file) = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Nothing)
        If text Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, text)
    End Sub

    ''' <summary>The user's part: the schema "Tasks", the file, OK to messages and the import preview.</summary>
    Friend Shared Function Answer(fileName As String) As Action(Of Form)
        Return Sub(f)
                   If TypeOf f Is SelectSchema Then
                       ClickExchangeForm(f).tsbSendSchema.PerformClick()
                   ElseIf TypeOf f Is LoadFromDocServices Then
                       CType(f, LoadFromDocServices).tsb_Load.PerformClick()
                       f.Close()
                   ElseIf TypeOf f Is LoadFromExcelXML Then
                       Click(f, "OK_Button")
                   ElseIf FileDialogOf(f) IsNot Nothing Then
                       ChooseFile(f, fileName)
                   ElseIf f.GetType().Name = "MessageBoxForm" Then
                       f.DialogResult = DialogResult.OK
                   Else
                       If TypeOf f Is FeedBack Then Console.WriteLine(Bugs.LastException)
                       f.DialogResult = DialogResult.Cancel
                   End If
               End Sub
    End Function

    ''' <summary>
    ''' Changes the name, Text1 and duration (days), and the start when given, in the row of the
    ''' task named taskName, as a user does in the spreadsheet: new texts go to the shared
    ''' strings. The columns are found by their titles, the English ones unless given.
    ''' </summary>
    Private Shared Sub Edit(workbook As String, taskName As String, newName As String, newText As String, days As Double,
                            Optional titles As String() = Nothing, Optional start As Date = Nothing)
        titles = If(titles, {"Name", "Text1", "Duration"})
        Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(workbook, True)
            Dim strings = pkg.WorkbookPart.SharedStringTablePart.SharedStringTable
            Dim cells = pkg.WorkbookPart.WorksheetParts.Single().Worksheet.Descendants(Of OX.Cell)().ToList()
            Dim textOf = Function(c As OX.Cell) If(c.DataType Is Nothing, c.CellValue?.Text, strings.ChildElements(CInt(c.CellValue.Text)).InnerText)
            Dim row = cells.First(Function(c) textOf(c) = taskName).CellReference.Value.TrimStart("ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray())
            ' The column of the title in the table's head (the form's head above it names the project's start too).
            Dim cellOf = Function(title As String) cells.First(Function(c) c.CellReference.Value = cells.Last(Function(h) textOf(h) = title).CellReference.Value.TrimEnd("0123456789".ToCharArray()) & row)
            For Each change In {(titles(0), newName), (titles(1), newText)}
                strings.AppendChild(New OX.SharedStringItem(New OX.Text(change.Item2)))
                cellOf(change.Item1).DataType = OX.CellValues.SharedString
                cellOf(change.Item1).CellValue = New OX.CellValue(CStr(strings.ChildElements.Count - 1))
            Next
            ' Excel works out NOW() again on opening the form and keeps the time of saving, ten
            ' minutes after the export.
            For Each c In cells.Where(Function(x) x.CellFormula?.Text = "NOW()")
                c.CellValue = New OX.CellValue(Date.Now.AddMinutes(10).ToOADate().ToString(Globalization.CultureInfo.InvariantCulture))
            Next
            For Each title In titles.Skip(2)
                cellOf(title).DataType = Nothing
            Next
            cellOf(titles(2)).CellValue = New OX.CellValue(days.ToString(Globalization.CultureInfo.InvariantCulture))
            If start <> Nothing Then cellOf(titles(3)).CellValue = New OX.CellValue(start.ToOADate().ToString(Globalization.CultureInfo.InvariantCulture))
        End Using
    End Sub
#End Region
End Class
