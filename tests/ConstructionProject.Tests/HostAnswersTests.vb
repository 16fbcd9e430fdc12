Imports System.Windows.Forms
Imports ConstructionProject

''' <summary>
''' Jobs whose result rests on what the host answers: a filter's tasks, field defaults, text set
''' on a number field and the aliases a project file gives its fields.
''' </summary>
Public Class HostAnswersTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "HostAnswersTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly saved As New Dictionary(Of String, Byte())

    Public Sub New()
        StartAddIn()
        SM.LoadSettings()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().ToList()
            f.Close()
        Next
        CloseAll()
        For Each kept In saved
            If kept.Value Is Nothing Then File.Delete(kept.Key) Else File.WriteAllBytes(kept.Key, kept.Value)
        Next
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' A schema that makes a document per value of Text1 (a document per responsible): the local
    ''' folders export writes one for each value, holding only the tasks of that value.
    ''' </summary>
    <Fact>
    Public Sub DocumentPerResponsibleHoldsOnlyTheirTasks()
        OpenExample(dir)
        App.ActiveProject.CurrentDate = Date.Today
        App.ActiveProject.Tasks(4).Text1 = "Steelworks"
        Keep(SM.LocalFoldersTrackingPath, Nothing)
        Keep(SM.ExcelSchemasPath, ExcelImportTests.SchemaXml.Replace("<FileFormat", "<GroupReport><Field Name=""Text1"" /></GroupReport><FileFormat"))

        Dim seen = Run("Excel_ExportToLocalFolders", ExcelImportTests.Answer(Nothing))

        Dim documents = New SkyDriveIntegration.DocumentTrackingManager(SM.LocalFoldersTrackingPath, "LocalFoldersTracking").DocumentsTable.Rows.Cast(Of DataRow)().
            Select(Function(r) PPInterop.GetFullPath(CStr(r("FullPath")))).ToList()
        Dim tasksOf = Function(responsible As String)
                          Using book As New OfficeOpenXml.ExcelPackage(New FileInfo(documents.Single(Function(d) d.ToLower().Contains(responsible))))
                              Return {"Excavation", "Concrete footings", "Steel frame"}.Intersect(book.Workbook.Worksheets(1).Cells.Select(Function(c) CStr(c.Value))).ToList()
                          End Using
                      End Function
        Assert.True(documents.Count = 2, String.Join("; ", seen))
        Assert.Equal({"Excavation"}, tasksOf("earthworks"))
        Assert.Equal({"Steel frame"}, tasksOf("steelworks"))
    End Sub

    ''' <summary>
    ''' "Расчет проекта" of the demo construction project runs through: the excavator's output and
    ''' the task's baseline of the calculation are written; 10 м3 of concrete at 5 and a
    ''' subcontractor's 20 м3 at 1000 in / 1200 out keep their volumes, each cost volume × price;
    ''' its task set 50 % complete, the subcontractor is half done and its followers (a crew and a
    ''' material) keep their volumes and earn half their costs. A contract entered on a task (its
    ''' "Договор_IN") stays there, also when the project is saved, opened again and calculated.
    ''' </summary>
    <Fact>
    Public Sub ProjectCalculationWritesItsFigures()
        OpenSample()
        Dim concrete = App.ActiveProject.Tasks(3).Assignments(1)
        concrete.Units = 10
        concrete.Cost2 = 5
        Dim monolit = App.ActiveProject.Resources.Add("ООО Монолит")
        monolit.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial
        Dim subcontract = App.ActiveProject.Tasks(3).Assignments.Add(ResourceID:=monolit.ID, Units:=20)
        subcontract.Flag20 = True
        subcontract.Cost2 = 1000
        subcontract.Cost3 = 1200

        Using New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
        End Using

        Dim excavation = App.ActiveProject.Tasks(2)
        Assert.Equal(1.0, CDbl(excavation.Assignments(1).Number19))
        Assert.Equal({10.0, 50.0, 20.0, 20000.0, 24000.0}, {CDbl(concrete.Number20), CDbl(concrete.Cost5), CDbl(subcontract.Number20), CDbl(subcontract.Cost5), CDbl(subcontract.Cost8)})
        ' The project summary's cost in is the sum of its rows'.
        Dim rows = App.ActiveProject.Tasks.Cast(Of Microsoft.Office.Interop.MSProject.Task)().Where(Function(t) Not t.Summary)
        Assert.Equal({20000.0, 20000.0}, {rows.Sum(Function(t) CDbl(t.Cost5)), CDbl(App.ActiveProject.ProjectSummaryTask.Cost5)})

        ' Half done (the task's % complete), with a crew and a material the works form added as followers (Flag16).
        Dim masons = App.ActiveProject.Resources.Add("Каменщики")
        Dim crew = App.ActiveProject.Tasks(3).Assignments.Add(ResourceID:=masons.ID)
        crew.Work = 1600 * 60
        Dim cementResource = App.ActiveProject.Resources.Add("Цемент")
        cementResource.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial
        Dim cement = App.ActiveProject.Tasks(3).Assignments.Add(ResourceID:=cementResource.ID, Units:=10000)
        For Each follower In {crew, cement}
            follower.Flag16 = True
            follower.Cost2 = 500
            follower.Cost3 = 600
        Next
        App.ActiveProject.Tasks(3).PercentComplete = 50
        Using New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
        End Using

        Assert.Equal({20.0, 10000.0, 1600.0}, {CDbl(subcontract.Number20), CDbl(cement.Number20), CDbl(crew.Number20)})
        Assert.Equal(1440.0, CDbl(excavation.Baseline5Work)) ' saved by a calculation of a project with a cost in (Cost5)
        For Each follower In {crew, cement}
            Assert.Equal({CDbl(follower.Cost5) / 2, CDbl(follower.Cost8) / 2}, {CDbl(follower.Cost4), CDbl(follower.Cost7)})
        Next

        ' All done: the followers are done too, finishing when the subcontractor does.
        subcontract.ActualWork = subcontract.Work
        Using New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
        End Using
        For Each follower In {crew, cement}
            Assert.Equal({100.0, CDbl(follower.Work)}, {CDbl(follower.PercentWorkComplete), CDbl(follower.ActualWork)})
            Assert.Equal(subcontract.ActualFinish, follower.ActualFinish)
        Next

        App.ActiveProject.Tasks(3).OutlineCode10 = "Д-1"
        Using New DialogAnswerer(Sub(f) f.Close())
            App.FileSave()
            CloseAll()
            App.FileOpenEx(Path.Combine(dir, "SampleProject.mpp"))
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
        End Using
        Assert.Equal("Д-1", App.ActiveProject.Tasks(3).OutlineCode10)
    End Sub

    ''' <summary>
    ''' A follower (Flag16) planned to run past its lead's (Flag20) finish is pulled back into the
    ''' lead's days: each of them, the last one too, gets the lead's work there scaled by their
    ''' works (80 h against 56 h), the days after it none, and its work stays 80 h.
    ''' </summary>
    <Fact>
    Public Sub FollowerRunningPastItsLeadKeepsTheLeadsLastDay()
        OpenExample(dir)
        Dim task = App.ActiveProject.Tasks(4)
        Dim lead = task.Assignments(1)
        lead.Flag20 = True
        Dim follower = task.Assignments.Add(ResourceID:=App.ActiveProject.Resources("Excavator crew").ID)
        follower.Flag16 = True
        follower.Work = 80 * 60
        follower.Finish = #3/25/2025 5:00:00 PM#
        Dim start = CDate(lead.Start), finish = CDate(lead.Finish)
        Dim series = Function(a As Microsoft.Office.Interop.MSProject.Assignment, type As Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData, until As Date) a.TimeScaleData(start, until, type, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
        Dim work = Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, actual = Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork

        Assert.True(DALREBEX_Main.AssignmentStartFinishChangedAndCorrected(App.ActiveProject, follower, start, finish, lead, series(follower, work, finish), series(follower, actual, finish), series(lead, work, finish), series(lead, actual, finish)))

        Dim days = series(follower, work, #3/26/2025#).Cast(Of Microsoft.Office.Interop.MSProject.TimeScaleValue)().ToDictionary(Function(d) d.StartDate, Function(d) Math.Round(DVal(d.Value) / 60, 4))
        Dim leadDay = Math.Round(8 * 80 / 56.0, 4)
        Assert.Equal({leadDay, leadDay, 0, 0}, {days(#3/20/2025#), days(#3/21/2025#), days(#3/24/2025#), days(#3/25/2025#)})
        Assert.Equal(80.0, Math.Round(CDbl(follower.Work) / 60, 4))
    End Sub

    ''' <summary>
    ''' The works of a task without a volume: the user ticks a subcontractor when the form asks and
    ''' closes the list (nothing is assigned), then, asked again, ticks it and presses "Выбрать";
    ''' opened again, the form lists the task with its subcontractor.
    ''' </summary>
    <Fact>
    Public Sub ReopenedWorksListTheTasksSubcontractor()
        OpenSample()
        App.ActiveProject.Tasks(2).Number20 = 0
        App.ActiveProject.Resources("Бетон").Flag17 = True ' a subcontractor
        App.SelectTaskRow(2)
        Dim choose = Function(press As Boolean) As Action(Of Form)
                         Return Sub(f)
                                    Dim chooser = TryCast(f, ChooseSubcontractor)
                                    If chooser Is Nothing Then
                                        If f.GetType().Name = "MessageBoxForm" Then f.DialogResult = DialogResult.Yes Else f.Close()
                                        Return
                                    End If
                                    Dim list = chooser.DataGridView1_ResList
                                    Dim concrete = list.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("ResName").Value) = "Бетон").Index
                                    GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(list, {New DataGridViewCellEventArgs(0, concrete)})
                                    If press Then chooser.Button1_Choose.PerformClick() Else chooser.Close()
                                End Sub
                     End Function
        Dim seen = OpenWorks(choose(False))
        Dim works = System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().Single()
        Assert.Equal("Не назначен", works.SGrid_SMR.Rows.Single().Cells(works.SGrid_SMR.Columns("Subcontractor").Index).Text)
        works.Close()
        seen.AddRange(OpenWorks(choose(True)))
        System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().SingleOrDefault()?.Close()

        seen.AddRange(OpenWorks(Sub(f) f.Close()))

        works = System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().SingleOrDefault()
        Assert.True(works IsNot Nothing, String.Join("; ", seen))
        Dim row = works.SGrid_SMR.Rows.Single()
        Assert.Equal({"Разработка котлована", "Бетон"}, {row.Cells(0).Text, row.Cells(works.SGrid_SMR.Columns("Subcontractor").Index).Text})
    End Sub

    ''' <summary>
    ''' The works of the foundation, a task added before the concrete's: the sale price typed into the
    ''' concrete's row is its own, and the subcontractor's advance on another task stays as it was; so it
    ''' does when the footings' paid amount is typed in the foundation's payments, where a task's ID typed in their
    ''' predecessors' "*" row links it to them. A finish picked in the
    ''' row of a project scheduled from its finish, answered No (Must Finish On), is where the task finishes;
    ''' one later than its finish answered Yes leaves it and its row where it was; Escape drops an edit.
    ''' The foundation made a group led by its excavation (Flag20), its volume doubled doubles the footings' payment.
    ''' </summary>
    <Fact>
    Public Sub WorksRowEditsItsOwnTaskAfterAnInsert()
        OpenSample()
        Dim concrete = App.ActiveProject.Resources("Бетон")
        concrete.Flag17 = True ' a subcontractor
        Dim footings = App.ActiveProject.Tasks(3)
        footings.Assignments(1).Flag20 = True
        footings.Assignments(1).Number20 = 10
        Dim advance = App.ActiveProject.Tasks(5).Assignments.Add(ResourceID:=concrete.ID)
        advance.Cost10 = 20000
        App.ActiveProject.ScheduleFromStart = False ' as the project information has it: the works' finish dates are typed
        App.SelectTaskRow(1)
        OpenWorks(Sub(f) f.Close())
        Dim works = System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().Single()
        Dim grid = works.SGrid_SMR
        Dim row = grid.Rows(0).NestedRows.OfType(Of WinFrame.WinGrid.GridRow)().Single(Function(r) r.Cells(0).Text = footings.Name)
        grid.SelectElement(row.Cells(0))
        works.BeforeSelectedToolStripMenuItem.PerformClick()

        grid.SelectElement(row.Cells(grid.Columns("CostOUT").Index))
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyPressEventArgs("1"c)})
        Dim editor = grid.Controls.OfType(Of TextBox)().Single()
        editor.Text = "1200"
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(editor, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal({4, 1200.0, 20000.0}, {footings.ID, CDbl(footings.Cost8), CDbl(advance.Cost10)})

        ' A later finish answered Yes (Finish No Later Than): they finish as soon as they can, where their row shows them.
        Dim finish = CDate(footings.Finish)
        grid.SelectElement(row.Cells(grid.Columns("Finish").Index))
        Using New DialogAnswerer(Sub(f) f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Yes").PerformClick())
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyPressEventArgs("1"c)})
            Dim picker = grid.Controls.OfType(Of WinFrame.WinGrid.GridDateTimeEditor)().Single()
            picker.Value = finish.AddDays(4)
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(picker, {New KeyEventArgs(Keys.Enter)})
        End Using
        Assert.Equal({finish, finish}, {CDate(footings.Finish), CDate(row.GetCellValue(grid.Columns("Finish")))})

        ' Their finish picked two weeks later and answered No (Must Finish On): the footings finish then.
        grid.SelectElement(row.Cells(grid.Columns("Finish").Index))
        Using New DialogAnswerer(Sub(f) f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "No").PerformClick())
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyPressEventArgs("1"c)})
            Dim picker = grid.Controls.OfType(Of WinFrame.WinGrid.GridDateTimeEditor)().Single()
            picker.Value = finish.AddDays(14)
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(picker, {New KeyEventArgs(Keys.Enter)})
        End Using
        Assert.Equal(finish.AddDays(14), CDate(footings.Finish))

        ' Escape in the picker drops its edit, and the works stay open.
        grid.SelectElement(row.Cells(grid.Columns("Finish").Index))
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyPressEventArgs("1"c)})
        GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid.Controls.OfType(Of WinFrame.WinGrid.GridDateTimeEditor)().Single(), {Keys.Escape})
        Assert.Equal({True, False}, {works.Visible, grid.Controls.OfType(Of WinFrame.WinGrid.GridDateTimeEditor)().Any()})

        ' The footings paid as a payment of the foundation: the amount typed in the payments is theirs alone too.
        App.ActiveProject.Tasks(1).Text29 = "Платеж"
        footings.Text29 = "Платеж"
        Using payments As New DALREBEX_Grid_Payments(App.ActiveProject.Tasks(1))
            payments.Show()
            grid = payments.SGrid_Payments
            row = grid.Rows(0).NestedRows.OfType(Of WinFrame.WinGrid.GridRow)().Single(Function(r) r.Cells(0).Text = footings.Name)
            grid.SelectElement(row.Cells(grid.Columns("PaidOUT").Index))
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyEventArgs(Keys.F2)}) ' its cells are edited on F2
            editor = grid.Controls.OfType(Of TextBox)().Single()
            editor.Text = "5000"
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(editor, {New KeyEventArgs(Keys.Enter)})

            ' The ID of the task inserted before them, typed into their predecessors' "*" row, links it to them.
            Dim links = CType(row.NestedRows(0), WinFrame.WinGrid.NestedGridRow).NestedGrid
            grid.SelectElement(links.Rows(links.Rows.Count - 1).Cells(links.Columns("TaskID_Nested").Index))
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyEventArgs(Keys.F2)})
            editor = grid.Controls.OfType(Of TextBox)().Single()
            editor.Text = "3"
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(editor, {New KeyEventArgs(Keys.Enter)})
        End Using
        Assert.Equal({5000.0, 20000.0}, {CDbl(footings.Assignments(1).Cost10), CDbl(advance.Cost10)})
        Assert.Contains(3, footings.PredecessorTasks.Cast(Of Microsoft.Office.Interop.MSProject.Task)().Select(Function(t) CInt(t.ID)))

        ' The foundation led by its excavation's 24 hours: 48 typed in its row doubles the footings' payment.
        Dim excavation = App.ActiveProject.Tasks(2)
        App.ActiveProject.Tasks(1).Flag20 = True
        excavation.Flag20 = True
        excavation.Assignments(1).Flag20 = True
        grid = works.SGrid_SMR
        grid.SelectElement(grid.Rows(0).Cells(grid.Columns("FValue").Index))
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyPressEventArgs("4"c)})
        editor = grid.Controls.OfType(Of TextBox)().Single()
        editor.Text = "48"
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(editor, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal({48.0 * 60, 10000.0, 10000.0}, {CDbl(excavation.Assignments(1).Work), CDbl(footings.Cost10), CDbl(footings.Assignments(1).Cost10)})
    End Sub

    ''' <summary>"Показать отчёт" in the works of the project's last task writes that task's row.</summary>
    <Fact>
    Public Sub WorksReportOfTheLastTaskHoldsItsRow()
        OpenSample()
        Keep(SM.ExcelSchemasPath, ExcelImportTests.SchemaXml.Replace("<FileFormat", "<IsReport LevelHierarchy=""1"" /><FileFormat"))
        App.SelectTaskRow(6)
        OpenWorks(Sub(f) f.Close())
        ' The user has a period open, as the periods manager keeps it.
        Dim periods = CType(GetType(BulkOfPeriods).GetField("periods", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), DataTable)
        Dim period = periods.Rows.Add(Guid.NewGuid(), "March", #3/1/2025#, #3/31/2025#, False)
        Try
            Using New DialogAnswerer(ExcelImportTests.Answer(Nothing))
                System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().Single().Button1_ShowReport.PerformClick()
            End Using
        Finally
            periods.Rows.Remove(period)
        End Try

        Dim report = New DirectoryInfo(SM.LFExFormFolderPath).GetFiles("Tasks_*.xlsx", SearchOption.AllDirectories).OrderBy(Function(f) f.LastWriteTime).Last()
        Using book As New OfficeOpenXml.ExcelPackage(report)
            Assert.Contains("Устройство кровли", book.Workbook.Worksheets(1).Cells.Select(Function(c) CStr(c.Value)))
        End Using
        report.Delete()
    End Sub

    ''' <summary>
    ''' A project file gives Text2 and Number1 aliases (the host's field numbers): the schema editor
    ''' lists the fields picked under them.
    ''' </summary>
    <Fact>
    Public Sub SchemaEditorListsTheAliasesOfTheFile()
        Dim aliases = String.Concat({("188743734", "Text2", "Mail"), ("188743767", "Number1", "Volume")}.Select(
            Function(a) $"<ExtendedAttribute><FieldID>{a.Item1}</FieldID><FieldName>{a.Item2}</FieldName><Alias>{a.Item3}</Alias></ExtendedAttribute>"))
        File.WriteAllText(Path.Combine(dir, "aliases.xml"), File.ReadAllText(RepoFile("stubs", "ProjectHost", "example.xml")).Replace("<ExtendedAttributes>", "<ExtendedAttributes>" & aliases))
        App.FileOpenEx(Path.Combine(dir, "aliases.xml"))
        App.FilterEdit("Earthworks", True, True, FieldName:="Text1", Value:="Earthworks")
        App.FilterEdit("Crews", False, True, FieldName:="Group", Value:="Crews")
        Keep(SM.ExcelSchemasPath, "<Schemas></Schemas>")
        Dim listed As New List(Of String), filters As New List(Of String)

        Run("Excel_ExportToFile",
            Sub(f)
                Try
                    If TypeOf f Is SelectSchema Then
                        CType(f, SelectSchema).tsbCreateSchema.PerformClick()
                    ElseIf TypeOf f Is CreateExcelSchema Then
                        With CType(f, CreateExcelSchema)
                            .TabControl1.SelectedTab = .TabControl1.TabPages.Cast(Of TabPage)().Single(Function(p) p.Contains(.fieldsGridView))
                            For Each row As DataGridViewRow In .fieldsGridView.Rows
                                row.Cells(0).Selected = {"Text1", "Text2", "Number1"}.Contains(CStr(row.Cells("FieldName").Value))
                            Next
                            .addFieldButton.PerformClick()
                            listed.AddRange(.selectedFieldsGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(.FieldAlias.Name).Value)))
                            filters.AddRange(.taskFilter.Items.Cast(Of String)().Concat(.cbResFilterList.Items.Cast(Of String)()))
                        End With
                    End If
                Finally
                    f.Close()
                End Try
            End Sub)

        Assert.Equal({"Unique ID", "Volume", "Section", "Mail"}, listed)
        ' Its task and resource filters offer the project's.
        Assert.Equal({"Earthworks", "Crews"}, filters)
    End Sub

    ''' <summary>
    ''' A payments group, a works group, a work and a procurement added before the row that follows a group's
    ''' last subtask (the foundation's handover after its framing) stay beside that row, where each form puts
    ''' them, not in the group, which the host gives a row inserted there; a works group added on a level-1 row
    ''' has a work as its first child.
    ''' </summary>
    <Fact>
    Public Sub RowAddedBeforeTheRowAfterAGroupStaysBesideIt()
        OpenSample()
        Dim pj = App.ActiveProject
        pj.Tasks(4).OutlineIndent() ' the framing and its tasks into the foundation
        Dim handover = pj.Tasks.Add("Сдача")
        handover.OutlineOutdent()
        Dim levels = Function() Enumerable.Range(handover.ID - 2, 3).Select(Function(id) CInt(pj.Tasks(id).OutlineLevel))
        Dim press = Sub(form As Form, grid As WinFrame.WinGrid.WinGrid, item As ToolStripItem, task As Microsoft.Office.Interop.MSProject.Task)
                        form.Show()
                        grid.SelectElement(grid.Rows(0).NestedRows.OfType(Of WinFrame.WinGrid.GridRow)().Single(Function(r) r.Cells(0).Text = task.Name).Cells(0))
                        item.PerformClick()
                    End Sub
        Dim mark = Sub(kind As String)
                       For Each t As Microsoft.Office.Interop.MSProject.Task In pj.Tasks
                           t.Text29 = kind
                       Next
                   End Sub

        mark(DALREBEX_Constants.Text29_Payment)
        Using payments As New DALREBEX_Grid_Payments(pj.Tasks(1))
            press(payments, payments.SGrid_Payments, payments.AddSummaryToolStripMenuItem, handover)
        End Using
        Assert.Equal({2, 3, 2}, levels())
        Dim paymentsGroup = pj.Tasks(handover.ID - 2) ' after the framing's last subtask

        mark(DALREBEX_Constants.Text29_SMR)
        App.SelectTaskRow(1)
        OpenWorks(Sub(f) f.Close())
        Dim works = System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().Single()
        press(works, works.SGrid_SMR, works.AddSummaryToolStripMenuItem, handover)
        Assert.Equal({2, 3, 2}, levels())
        Dim span = {pj.Tasks(4).Start, pj.Tasks(4).Finish}
        press(works, works.SGrid_SMR, works.BeforeSelectedToolStripMenuItem, paymentsGroup)
        Assert.Equal(2, CInt(pj.Tasks(paymentsGroup.ID - 1).OutlineLevel))
        Assert.Equal(span, {pj.Tasks(4).Start, pj.Tasks(4).Finish}) ' the framing before it keeps its span

        mark(DALREBEX_Constants.Text29_Procurement)
        Using procure As New DALREBEX_Grid_Procure(pj.Tasks(1))
            press(procure, procure.SGrid_Procure, procure.UpperSelectedTSM, handover)
        End Using
        Assert.Equal({3, 2, 2}, levels())

        ' On the level-1 row the form was opened on, the new group's first child is a work, so the works open on it.
        works.SGrid_SMR.SelectElement(works.SGrid_SMR.Rows(0).Cells(0))
        works.AddSummaryToolStripMenuItem.PerformClick()
        Assert.Equal(DALREBEX_Constants.Text29_SMR, pj.Tasks(2).Text29)
        App.SelectTaskRow(1)
        OpenWorks(Sub(f) f.Close())
        Assert.Contains(System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)(), Function(f) f.inTask IsNot Nothing AndAlso f.inTask.UniqueID = pj.Tasks(1).UniqueID)
    End Sub

    ''' <summary>Writes the file (deletes it for Nothing); Dispose puts back what was there.</summary>
    Private Sub Keep(file As String, text As String)
        saved(file) = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Nothing)
        If text Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, text)
    End Sub

    ''' <summary>
    ''' An assignment published with baselines that began a day before it: the day before gets its
    ''' baseline and baseline 1 work, in hours as the publish's own rows hold it, beside the row that
    ''' the publish made for the assignment's first day.
    ''' </summary>
    <Fact>
    Public Sub PublishedBaselinesKeepTheDayBeforeTheAssignment()
        OpenExample(dir)
        Dim a = App.ActiveProject.Tasks(4).Assignments(1)
        Dim before = CDate(a.Start).Date.AddDays(-1)
        Dim rows As New dsMSP.MSP_TIMEPHASED_DATADataTable
        Dim firstDay = rows.NewMSP_TIMEPHASED_DATARow()
        firstDay.PROJ_ID = 1 : firstDay.TASK_UID = a.Task.UniqueID : firstDay.RES_UID = a.ResourceUniqueID
        firstDay.ASSN_GUID = a.Guid : firstDay.TASK_GUID = a.Task.Guid : firstDay.RES_GUID = a.ResourceGuid
        firstDay.TD_START = before.AddDays(1) : firstDay.TD_FINISH = firstDay.TD_START.AddDays(1).AddMinutes(-1)
        rows.AddMSP_TIMEPHASED_DATARow(firstDay)
        a.BaselineStart = before.AddHours(8) : a.BaselineFinish = a.Finish
        a.Baseline1Start = a.BaselineStart : a.Baseline1Finish = a.Finish
        For Each type In {Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaselineWork, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline1Work}
            For Each day As Microsoft.Office.Interop.MSProject.TimeScaleValue In a.TimeScaleData(a.BaselineStart, a.Finish, type, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays)
                day.Value = 480
            Next
        Next

        GetType(SqlSynch).GetMethod("Add_BS0_BS3_Rows", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(New SqlSynch(Nothing), {a, rows, 1})

        Dim dayBefore = rows.Single(Function(r) r.TD_START = before)
        Assert.Equal(2, rows.Count)
        Assert.Equal({8D, 8D}, {dayBefore.ASSN_BASE_WORK, dayBefore.ASSN_BASE1_WORK})
    End Sub

    ''' <summary>Opens a copy of the demo construction project the installer ships.</summary>
    Private Sub OpenSample()
        Dim copy = Path.Combine(dir, "SampleProject.mpp")
        File.Copy(RepoFile("002_ConstructionProject", "Help", "SampleProject.mpp"), copy)
        App.FileOpenEx(copy)
    End Sub

    ''' <summary>The works of the selected task from the DALREBEX tab, left open once the windows they ask in are answered.</summary>
    Private Shared Function OpenWorks(answer As Action(Of Form)) As List(Of String)
        Using answerer As New DialogAnswerer(answer)
            Call New DALREBEX_Ribbon().Btn2_SMR_TaskData_Click(Nothing)
            Dim deadline = Date.Now.AddSeconds(3)
            While Date.Now < deadline
                System.Windows.Forms.Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
            Return answerer.Seen
        End Using
    End Function
End Class
