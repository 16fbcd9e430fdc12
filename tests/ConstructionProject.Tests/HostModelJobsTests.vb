Imports System.Reflection
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Jobs that read the host's object model as the host keeps it (active tasks, outline numbers, new
''' tasks' dates, subprojects, resource GUIDs, material quantities, the calculation and the change
''' events), run by their ids through CallbackRegistrator.
''' </summary>
Public Class HostModelJobsTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "HostModelJobs_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' The export to a file, with the schema the user picks in its list, writes a row for each of
    ''' the project's tasks; its resource column of actual work sums the open period's days, its
    ''' last day too.
    ''' </summary>
    <Fact>
    Public Sub TaskFormExportWritesTheProjectsTaskRows()
        OpenExample(dir)
        Dim target = Path.Combine(dir, "form.xlsx")
        Dim schemas = SM.ExcelSchemasPath
        Dim saved = If(File.Exists(schemas), File.ReadAllText(schemas), Nothing)
        Dim field = Function(name As String) $"<Field name='{name}' cfName='{name}' type='String' style='sTXT' toLoad='False' SummaryRows='' />"
        File.WriteAllText(schemas, $"<Schemas><Schema ID='Tasks'><Entity type='Task' name='TS'><Fields>{field("Unique ID")}{field("Name")}</Fields><ResourceColumns HeaderType='0' AssignmentField='2' /><TSData><ShowTSData>False</ShowTSData></TSData><Finance /><Detalisation /></Entity></Schema></Schemas>")
        ' The user has a period open, as the periods manager keeps it.
        Dim periods = CType(GetType(BulkOfPeriods).GetField("periods", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), DataTable)
        Dim period = periods.Rows.Add(Guid.NewGuid(), "March", #3/1/2025#, #3/21/2025#, False)
        ' The steel frame done: 56 h of actual work on 13-21.03, 8 h a day, the period's last day too.
        App.ActiveProject.Tasks(4).PercentComplete = 100
        Try
            Dim seen = Run("Excel_ExportToFile",
                Sub(f)
                    If TypeOf f Is SelectSchema Then
                        With ClickExchangeForm(f)
                            .dgvShemas.CurrentCell = .dgvShemas.Rows(0).Cells(0)
                            .tsbSendSchema.PerformClick()
                        End With
                    ElseIf FileDialogOf(f) IsNot Nothing Then
                        ChooseFile(f, target)
                    Else
                        f.Close()
                    End If
                End Sub)
            ' The form is saved under the schema's name before the chosen one.
            Dim written = Path.Combine(dir, "Tasks_form.xlsx")
            Assert.True(File.Exists(written), String.Join("; ", seen))
            Using book As New OfficeOpenXml.ExcelPackage(New FileInfo(written))
                Dim cells = book.Workbook.Worksheets(1).Cells.Select(Function(c) CStr(c.Value)).ToList()
                Assert.All({"Foundation", "Excavation", "Concrete footings", "Steel frame"}, Sub(name) Assert.Contains(name, cells))
                Dim sheet = book.Workbook.Worksheets(1).Cells
                Assert.Equal(56.0, CDbl(sheet(sheet.Last(Function(c) CStr(c.Value) = "Steel frame").Start.Row, sheet.First(Function(c) CStr(c.Value).StartsWith("Steel erectors")).Start.Column).Value))
            End Using
        Finally
            periods.Rows.Remove(period)
            If saved Is Nothing Then File.Delete(schemas) Else File.WriteAllText(schemas, saved)
        End Try
    End Sub

    ''' <summary>
    ''' Exporting a project never saved, the user says Yes to saving it first: the host saves it as
    ''' it does a Save As, and the project has its file.
    ''' </summary>
    <Fact>
    Public Sub ExportOfANewProjectSavesItWhenTheUserAgrees()
        App.FileNew()
        Dim seen = Run("Excel_ExportToFile",
            Sub(f)
                If TypeOf f Is SelectSchema Then ClickExchangeForm(f).tsbSendSchema.PerformClick() Else f.DialogResult = DialogResult.Yes
            End Sub)
        Dim saved = App.ActiveProject.FullName
        Try
            Assert.True(File.Exists(saved), String.Join("; ", seen))
        Finally
            If File.Exists(saved) Then File.Delete(saved)
        End Try
    End Sub

    ''' <summary>
    ''' The works of the demo project's task open from its file, its excavator priced IN from rate
    ''' table A (its standard rate), then from table B as the user chooses it; the user right-clicks the task's resource row, assigns the
    ''' fitters, who work the task's three days, and the concrete, removes the excavator through the context menu and types 30 hours
    ''' into the fitters' row, which still edits their own assignment; so does the excavator's row added below a subcontractor that
    ''' is then changed for another.
    ''' </summary>
    <Fact>
    Public Sub WorksFormRemovesAResourceThroughItsContextMenu()
        OpenSample("")
        App.SelectTaskRow(2)
        Dim excavator = App.ActiveProject.Tasks(2).Assignments(1)
        excavator.Number12 = 1
        Using New DialogAnswerer(Sub(f) f.DialogResult = DialogResult.No)
            Call New Ribbon().Btn2_SMR_TaskData_Click(Nothing)
            System.Windows.Forms.Application.DoEvents()
        End Using
        Dim works = System.Windows.Forms.Application.OpenForms.OfType(Of DALREBEX_Grid_SMR)().Single()
        Try
            Assert.Equal(60.0, CDbl(excavator.Cost2))
            Dim resources = works.SGrid_SMR.Rows(0).NestedRows.OfType(Of WinFrame.WinGrid.NestedGridRow)().Single().NestedGrid
            works.SGrid_SMR.Refresh()
            ' Rate table B chosen in the IN column prices the excavator's 24 hours at that table's rate.
            excavator.Resource.CostRateTables("B").PayRates(1).StandardRate = 90
            Dim edit = Sub(name As String, args As Object()) GetType(WinFrame.WinGrid.WinGrid).GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic).Single(Function(m) m.Name = name AndAlso m.GetParameters().Length = args.Length).Invoke(works.SGrid_SMR, args)
            edit("BeginEdit", {resources, resources.Rows(0), resources.Columns("CostRateTableIN"), Nothing})
            Dim combo = works.SGrid_SMR.Controls.OfType(Of WinFrame.WinGrid.GridComboBoxEditor)().Single()
            combo.SelectedItem = combo.Items.Cast(Of WinFrame.WinGrid.NameValuePair)().Single(Function(i) i.Name = "B")
            Using answerer As New DialogAnswerer(Sub(f) f.Close())
                edit("EndEdit", {True})
                Assert.Empty(answerer.Seen)
            End Using
            Assert.Equal({2.0, 90.0}, {excavator.Number12, CDbl(excavator.Cost2)})
            Assert.Equal($"{24.0:0.0} часы", resources.Rows(0).GetCellValue(resources.Columns("FValue_Nested")) & " " & resources.Rows(0).GetCellValue(resources.Columns("Measure_Nested")))
            Dim cell = resources.Rows(0).Cells(resources.Columns("Resource_Nested").Index).Bounds
            Dim at As New Drawing.Point(cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2)
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(works.SGrid_SMR, {New MouseEventArgs(MouseButtons.Right, 1, at.X, at.Y, 0)})
            Using New DialogAnswerer(Sub(f) f.DialogResult = DialogResult.Yes)
                works.ContextMenuStrip1.Show(works.SGrid_SMR, at)
                For Each name In {"Монтажники", "Бетон"}
                    works.TSMI32_FromResList.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = name).PerformClick()
                    works.ContextMenuStrip1.Show(works.SGrid_SMR, at)
                Next
                works.TSMI4_DeleteResource.PerformClick()
            End Using
            Assert.Equal("Монтажники 1440;Бетон 60", String.Join(";", App.ActiveProject.Tasks(2).Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) a.ResourceName & " " & CStr(a.Work))))
            edit("BeginEdit", {resources, resources.Rows(0), resources.Columns("FValue_Nested"), "30"})
            edit("EndEdit", {True})
            Assert.Equal({1800.0, 60.0}, App.ActiveProject.Tasks(2).Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) CDbl(a.Work)))

            ' A subcontractor, the excavator's row below it, another subcontractor in its place: the excavator's row still edits its own assignment.
            For Each name In {"ООО Монолит", "ООО Гранит"}
                Dim firm = App.ActiveProject.Resources.Add(name)
                firm.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
                firm.Flag17 = True
            Next
            Dim pick = Sub(bounds As Drawing.Rectangle, menu As ToolStripMenuItem, name As String)
                           GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(works.SGrid_SMR, {New MouseEventArgs(MouseButtons.Right, 1, bounds.X + 2, bounds.Y + 2, 0)})
                           works.ContextMenuStrip1.Show(works.SGrid_SMR, New Drawing.Point(bounds.X + 2, bounds.Y + 2))
                           menu.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = name).PerformClick()
                       End Sub
            Dim firmCell = works.SGrid_SMR.Rows(0).Cells(works.SGrid_SMR.Columns("Subcontractor").Index).Bounds
            Using New DialogAnswerer(Sub(f) f.DialogResult = DialogResult.Yes)
                pick(firmCell, works.TSMI2_ChngSupplier, "ООО Монолит")
                pick(cell, works.TSMI32_FromResList, "Экскаватор")
                pick(firmCell, works.TSMI2_ChngSupplier, "ООО Гранит")
            End Using
            edit("BeginEdit", {resources, resources.Rows(2), resources.Columns("FValue_Nested"), "30"})
            edit("EndEdit", {True})
            Assert.Equal(1800.0, CDbl(App.ActiveProject.Tasks(2).Assignments.Cast(Of MSProject.Assignment)().Single(Function(a) a.ResourceName = "Экскаватор").Work))
        Finally
            works.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A construction project whose work is entered in minutes: on opening it the add-in asks for
    ''' hours or days, and the user's hours become the project's default work units.
    ''' </summary>
    <Fact>
    Public Sub OpeningAProjectWithWorkInMinutesAsksForItsWorkUnits()
        Using answerer As New DialogAnswerer(Sub(f)
                                                 Try
                                                     If TypeOf f Is SetWorkUnits Then Click(f, "Button1_OK")
                                                 Finally
                                                     f.Close() ' a failing OK then fails the test instead of leaving the window open
                                                 End Try
                                             End Sub)
            OpenSample("<WorkFormat>1</WorkFormat>")
            Assert.Equal({"SetWorkUnits"}, answerer.Seen)
        End Using
        Assert.Equal(MSProject.PjUnit.pjHour, CType(App.ActiveProject.DefaultWorkUnits, MSProject.PjUnit))
    End Sub

    ''' <summary>
    ''' A task group is made from the template its task names: the template's tasks, in their
    ''' outline, come in under the task, whose other rows stay as they were; scaled to the task's
    ''' seven days, a task's crew keeps its units and works them over its new duration.
    ''' </summary>
    <Fact>
    Public Sub CreateTaskGroupPutsTheTemplatesTasksUnderTheTask()
        Dim template = WriteTemplate()
        Dim flat = template.Replace(".mpt", "flat.mpt")
        OpenExample(dir)
        App.ActiveProject.Tasks(4).Text2 = Path.GetFileNameWithoutExtension(template)
        App.SelectTaskRow(4)
        Dim saved = SM.settingsStoreManager.GetItem("cfTemplate")
        Try
            SM.settingsStoreManager.SetItem("cfTemplate", "Text2")
            SM.LoadSettings()
            Dim seen = Run("TP_BTN_CRETASKSGROUP", Sub(f) f.Close())

            Dim rows = App.ActiveProject.Tasks.Cast(Of MSProject.Task)().Select(Function(t) t.OutlineLevel & " " & CStr(t.Name)).ToArray()
            Assert.Equal({"1 Foundation", "2 Excavation", "2 Concrete footings", "1 Steel frame", "2 Masonry", "3 Bricks", "3 Mortar", "2 Plaster"}, rows)
            Assert.Empty(seen)
            ' The template's outline code (a contract code of two levels) comes into the project with its lookup table and mask.
            Dim code = App.ActiveProject.OutlineCodes("Договор заказчика")
            Assert.Equal({"Нет", "Д-1", "Д-1.1"}, code.LookupTable.Cast(Of MSProject.LookupTableEntry)().Select(Function(e) e.FullName))
            Assert.Equal(2, code.CodeMask.Count)
            Dim bricks = App.ActiveProject.Tasks("Bricks").Assignments(1)
            Assert.Equal({56 * 60, 56 * 10}, {CDbl(bricks.Work), CDbl(bricks.Cost)})
            ' The group row works and costs its own erectors' 56 hours at 52 and its subtasks' (the masons').
            Dim frame = App.ActiveProject.Tasks("Steel frame")
            Assert.Equal({112 * 60, 56 * 52 + 56 * 10}, {CDbl(frame.Work), CDbl(frame.Cost)})

            ' A second group, of a flat template, on a construction project: its main task chosen in "Основная задача" rescales it.
            File.WriteAllText(flat, File.ReadAllText(template).Replace("<OutlineLevel>2<", "<OutlineLevel>1<"))
            App.ActiveProject.ProjectSummaryTask.Flag18 = True
            Dim roof = App.ActiveProject.Tasks.Add("Roof")
            roof.Text2 = Path.GetFileNameWithoutExtension(flat)
            roof.Text29 = "СМР"
            roof.Number20 = 10
            App.SelectTaskRow(roof.ID)
            Dim titles As New List(Of String)
            seen = Run("TP_BTN_CRETASKSGROUP", Sub(f)
                                                   If TypeOf f Is SetMainTask Then
                                                       titles.Add(f.Text)
                                                       GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(CType(f, SetMainTask).DataGridView1_TaskList, {New DataGridViewCellEventArgs(0, 0)})
                                                       Click(f, "Button1_Set")
                                                   End If
                                                   f.Close()
                                               End Sub)
            roof = App.ActiveProject.Tasks("Roof")
            Assert.Equal({"Основная задача для ""Roof"""}, titles)
            Assert.True(CBool(roof.OutlineChildren(1).Flag20))
            Assert.Equal("СМР", roof.OutlineChildren(4).Text29) ' each of the group's rows is a works row, as the task is
            Assert.Equal(CDate(roof.Finish).AddDays(1), CDate(roof.Deadline))
            ' A third, of the template with a sub-group, on the construction project: the sub-group's rows are works rows too.
            Dim walls = App.ActiveProject.Tasks.Add("Walls")
            walls.Text2 = Path.GetFileNameWithoutExtension(template)
            walls.Text29 = "СМР"
            App.SelectTaskRow(walls.ID)
            Run("TP_BTN_CRETASKSGROUP", Sub(f) If TypeOf f Is DALREBEX_FValueScale Then Click(f, "Button1_Change") Else f.Close())
            Assert.Equal("СМР", App.ActiveProject.Tasks("Walls").OutlineChildren(1).OutlineChildren(1).Text29)
        Finally
            SM.settingsStoreManager.SetItem("cfTemplate", saved)
            SM.LoadSettings()
            File.Delete(template)
            File.Delete(flat)
        End Try
    End Sub

    ''' <summary>
    ''' The payments form's spread mode of contract Д-1 (100 000 of work from 24.03 to 04.04.2025, 50 000 from 07.04
    ''' to 18.04), monthly on day 5, 10 % withheld: the contract's payment gives way to a payment per month of the work
    ''' done in it less 10 % (01.04 in April's alone, so the payments sum to the contract's 150 000), on the
    ''' 5th day after the month (06.04, a Sunday, is the host's Monday), each named with its period from its start to
    ''' its finish, and a final settlement of the 10 % as late as possible, at the project's finish, where the
    ''' contract's summary starts with its first payment. In a construction project with the contract's row at level 1,
    ''' each of them is a payment (Text29), the first too, which has no parent yet when the host calculates it.
    ''' The first work lengthened to 20 days, "Расчет проекта" pays the contract's total by the new spans.
    ''' </summary>
    <Fact>
    Public Sub PaymentsSpreadModeDistributesTheContractsPayment()
        OpenExample(dir)
        Dim pj = App.ActiveProject
        pj.ProjectSummaryTask.Flag18 = True
        pj.NewTasksEstimated = False ' as a construction project opens, with its contracts' outline code
        pj.OutlineCodes.Add(MSProject.PjCustomField.pjCustomTaskOutlineCode10, "Договор заказчика")
        Dim firm = pj.Resources.Add("ООО Монолит")
        firm.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
        firm.Flag17 = True
        Dim walls = pj.Tasks.Add("Кладка")
        walls.Start = #3/24/2025 8:00#
        walls.Finish = #4/4/2025 17:00#
        Dim roof = pj.Tasks.Add("Кровля")
        roof.Start = #4/7/2025 8:00#
        roof.Finish = #4/18/2025 17:00#
        Dim payments = pj.Tasks.Add("Платежи")
        Dim pay = pj.Tasks.Add("Оплата по акту")
        pay.OutlineIndent()
        pay.Estimated = False ' its duration entered
        For Each t In {walls, roof, pay}
            t.Text29 = If(t Is pay, "Платеж", "СМР")
            t.OutlineCode10 = "Д-1"
            Dim asg = t.Assignments.Add(, firm.ID)
            asg.Work = 600
            asg.Cost5 = If(t Is walls, 100000, If(t Is roof, 50000, 0))
            asg.Cost2 = asg.Cost5 / 10 ' its price: 10 units of the subcontract (Flag20)
            asg.Flag20 = True
            asg.Cost10 = If(t Is pay, 150000, 0)
        Next
        Using form As New DALREBEX_Grid_Payments(payments), answerer As New DialogAnswerer(Sub(f)
                                                                                             If TypeOf f Is DALREBEX_Grid_Payments_SpreadMode Then
                                                                                                 CType(f, DALREBEX_Grid_Payments_SpreadMode).ComboBox1_Day.SelectedItem = 5
                                                                                                 CType(f, DALREBEX_Grid_Payments_SpreadMode).cb2_Withheld.Checked = True
                                                                                                 Click(f, "Button1_OK")
                                                                                             End If
                                                                                             f.Close()
                                                                                         End Sub)
            form.Show()
            ' A task inserted above: the refreshed rows keep their tasks.
            pj.Tasks.Add("Аванс подрядчику", 1)
            DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
            Dim row = form.SGrid_Payments.Rows(0)
            Assert.Equal({"Платежи", "Оплата по акту"}, {row.Cells(0).Text, row.NestedRows(0).Cells(0).Text})
            form.SubconSelected = firm.Name
            form.TaskID_Selected = payments.ID
            Dim gop As New DALREBEX_Grid_Payments_GOP
            gop.Owner = form
            gop.GOP_load()
            Call New DALREBEX_Grid_Payments_SpreadMode(DALREBEX_Constants.PaymentSpreadMode.Monthly, "Д-1").ShowDialog(gop)
            Assert.Equal({"DALREBEX_Grid_Payments_SpreadMode"}, answerer.Seen)
        End Using
        Dim paid = pj.Tasks.Cast(Of MSProject.Task)().Where(Function(t) t.OutlineCode10 = "Д-1" AndAlso Not t.Summary AndAlso t.Text29 = "Платеж")
        Assert.Equal({"07.04.2025 54000", "06.05.2025 81000", "06.05.2025 15000"}, paid.Select(Function(t) $"{CDate(t.Start):dd.MM.yyyy} {t.Cost10}"))
        Assert.Equal(#4/7/2025 8:00#, pj.Tasks.Cast(Of MSProject.Task)().Single(Function(t) t.Summary AndAlso t.Name = "Д-1").Start)
        Dim d = Function(day As Date) day.ToShortDateString
        Assert.Equal({$"Оплата за период с {d(#3/24/2025#)} по {d(#4/1/2025#)}", $"Оплата за период с {d(#4/1/2025#)} по {d(#5/1/2025#)}", $"Окончательный расчет {10.0:N1}%"}, paid.Select(Function(t) t.Name))

        ' The advance, a payment of the subcontractor whose amount is set on it and its assignment, not paid (no Cost9):
        ' the payments form gives it its share of the subcontractor's works, and the calculation keeps its amount.
        Dim advance = pj.Tasks.Cast(Of MSProject.Task)().Single(Function(t) t.Name = "Аванс подрядчику")
        advance.Text29 = "Платеж"
        Dim advanced = advance.Assignments.Add(, firm.ID)
        advanced.Flag20 = True
        advanced.Cost10 = 20000
        advance.Cost10 = 20000
        Using form As New DALREBEX_Grid_Payments(advance)
            form.Show()
        End Using

        walls.Duration = 20 * 480
        Using answerer As New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
            Assert.DoesNotContain("FeedBack", answerer.Seen)
        End Using
        Assert.Equal({27000.0, 108000.0, 15000.0}, paid.Select(Function(t) CDbl(t.Cost10)))
        Assert.Equal({20000.0, 20000.0}, {CDbl(advance.Cost10), CDbl(advanced.Cost10)})
    End Sub

    ''' <summary>
    ''' The spread mode with no task chosen in the payments form (the project summary task): the
    ''' contract's row is put at the top level with its monthly payments under it, and the dialog
    ''' ends without an error.
    ''' </summary>
    <Fact>
    Public Sub PaymentsSpreadModeOnTheProjectSummaryPutsTheContractAtTheTopLevel()
        OpenExample(dir)
        Dim pj = App.ActiveProject
        pj.ProjectSummaryTask.Flag18 = True
        pj.NewTasksEstimated = False
        pj.OutlineCodes.Add(MSProject.PjCustomField.pjCustomTaskOutlineCode10, "Договор заказчика")
        Dim firm = pj.Resources.Add("ООО Монолит")
        firm.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
        firm.Flag17 = True
        Dim walls = pj.Tasks.Add("Кладка")
        walls.Start = #3/24/2025 8:00#
        walls.Finish = #4/4/2025 17:00#
        Dim payments = pj.Tasks.Add("Платежи")
        Dim pay = pj.Tasks.Add("Оплата по акту")
        pay.OutlineIndent()
        pay.Estimated = False
        For Each t In {walls, pay}
            t.Text29 = If(t Is pay, "Платеж", "СМР")
            t.OutlineCode10 = "Д-1"
            Dim asg = t.Assignments.Add(, firm.ID)
            asg.Work = 600
            asg.Cost5 = If(t Is walls, 100000, 0)
            asg.Cost2 = asg.Cost5 / 10
            asg.Flag20 = True
            asg.Cost10 = If(t Is pay, 100000, 0)
        Next
        Using form As New DALREBEX_Grid_Payments(payments), answerer As New DialogAnswerer(Sub(f)
                                                                                             If TypeOf f Is DALREBEX_Grid_Payments_SpreadMode Then
                                                                                                 CType(f, DALREBEX_Grid_Payments_SpreadMode).ComboBox1_Day.SelectedItem = 5
                                                                                                 Click(f, "Button1_OK")
                                                                                             End If
                                                                                             f.Close()
                                                                                         End Sub)
            form.Show()
            form.SubconSelected = firm.Name
            form.TaskID_Selected = 0
            Dim gop As New DALREBEX_Grid_Payments_GOP
            gop.Owner = form
            gop.GOP_load()
            Call New DALREBEX_Grid_Payments_SpreadMode(DALREBEX_Constants.PaymentSpreadMode.Monthly, "Д-1").ShowDialog(gop)
            Assert.Equal({"DALREBEX_Grid_Payments_SpreadMode"}, answerer.Seen)
        End Using
        Dim contract = pj.Tasks.Cast(Of MSProject.Task)().Single(Function(t) t.Name = "Д-1")
        Assert.Equal(1, CInt(contract.OutlineLevel))
        Dim d = Function(day As Date) day.ToShortDateString
        Assert.Equal({$"Оплата за период с {d(#3/24/2025#)} по {d(#4/1/2025#)}", $"Оплата за период с {d(#4/1/2025#)} по {d(#5/1/2025#)}"},
                     contract.OutlineChildren.Cast(Of MSProject.Task)().Select(Function(t) t.Name))
    End Sub

    ''' <summary>
    ''' The spread mode by quarters, paid in the next period (in advance): each quarter's payment falls in the quarter
    ''' before it, as a month's falls in the month before it, on the 5th day: the work of 22.09-03.10.2025 is paid in
    ''' April for its first period (to 01.10) and in July for the fourth quarter.
    ''' </summary>
    <Fact>
    Public Sub PaymentsSpreadModeByQuartersInTheNextPeriodPaysInTheQuarterBefore()
        OpenExample(dir)
        Dim pj = App.ActiveProject
        pj.NewTasksEstimated = False
        pj.OutlineCodes.Add(MSProject.PjCustomField.pjCustomTaskOutlineCode10, "Договор заказчика")
        Dim firm = pj.Resources.Add("ООО Монолит")
        firm.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
        firm.Flag17 = True
        Dim walls = pj.Tasks.Add("Кладка")
        walls.Start = #9/22/2025 8:00#
        walls.Finish = #10/3/2025 17:00#
        Dim payments = pj.Tasks.Add("Платежи")
        Dim pay = pj.Tasks.Add("Оплата по акту")
        pay.OutlineIndent()
        pay.Estimated = False
        For Each t In {walls, pay}
            t.Text29 = If(t Is pay, "Платеж", "СМР")
            t.OutlineCode10 = "Д-1"
            Dim asg = t.Assignments.Add(, firm.ID)
            asg.Work = 600
            asg.Cost5 = If(t Is walls, 100000, 0)
            asg.Flag20 = True
            asg.Cost10 = If(t Is pay, 100000, 0)
        Next
        Using form As New DALREBEX_Grid_Payments(payments), answerer As New DialogAnswerer(Sub(f)
                                                                                             If TypeOf f Is DALREBEX_Grid_Payments_SpreadMode Then
                                                                                                 With CType(f, DALREBEX_Grid_Payments_SpreadMode)
                                                                                                     .ComboBox1_Day.SelectedItem = 5
                                                                                                     .ComboBox2_Period.SelectedItem = DALREBEX_Constants.GetPaymentPeriod_LocName(DALREBEX_Constants.PaymentPeriod.future)
                                                                                                 End With
                                                                                                 Click(f, "Button1_OK")
                                                                                             End If
                                                                                             f.Close()
                                                                                         End Sub)
            form.Show()
            form.SubconSelected = firm.Name
            form.TaskID_Selected = payments.ID
            Dim gop As New DALREBEX_Grid_Payments_GOP
            gop.Owner = form
            gop.GOP_load()
            Call New DALREBEX_Grid_Payments_SpreadMode(DALREBEX_Constants.PaymentSpreadMode.Quarterly, "Д-1").ShowDialog(gop)
            Assert.Equal({"DALREBEX_Grid_Payments_SpreadMode"}, answerer.Seen)
        End Using
        Dim contract = pj.Tasks.Cast(Of MSProject.Task)().Single(Function(t) t.Name = "Д-1")
        Assert.Equal({#4/8/2025#, #7/8/2025#}, contract.OutlineChildren.Cast(Of MSProject.Task)().Select(Function(t) CDate(t.Start).Date))
    End Sub

    ''' <summary>
    ''' A contract's payment fixed in the contracts window by an edit the grid commits (AfterEdit, then
    ''' ValueParsing) is fixed (Estimated) in one undo step: one undo makes it unfixed again.
    ''' </summary>
    <Fact>
    Public Sub PaymentFixedInTheContractsWindowIsOneUndoStep()
        OpenExample(dir)
        Dim pj = App.ActiveProject
        Dim firm = pj.Resources.Add("ООО Монолит")
        firm.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
        firm.Flag17 = True
        Dim payments = pj.Tasks.Add("Платежи")
        Dim pay = pj.Tasks.Add("Оплата по акту")
        pay.OutlineIndent()
        pay.Estimated = False
        pay.Text29 = "Платеж"
        pay.OutlineCode10 = "Д-1"
        Dim asg = pay.Assignments.Add(, firm.ID)
        asg.Flag20 = True
        asg.Cost10 = 150000
        Using form As New DALREBEX_Grid_Payments(payments)
            form.Show()
            form.SubconSelected = firm.Name
            Dim gop As New DALREBEX_Grid_Payments_GOP
            gop.Owner = form
            gop.GOP_load()
            Dim nested = CType(gop.SGrid_GOP.Rows(0).NestedRows(0), WinFrame.WinGrid.NestedGridRow).NestedGrid
            GetType(WinFrame.WinGrid.WinGrid).GetMethod("CommitValue", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(gop.SGrid_GOP, {nested.Rows(0), nested.Columns("PayFixed"), CheckState.Checked})
        End Using
        Assert.True(CBool(pay.Estimated))
        App.Undo(1)
        Assert.False(CBool(pay.Estimated))
    End Sub

    ''' <summary>
    ''' A period payment of contract Д-1 without retention (Number19 0, as the spread mode leaves it
    ''' when nothing is withheld): "Расчет проекта" pays the subcontractor's work in the period, 6 of
    ''' the walls' 10 days of 100 000.
    ''' </summary>
    <Fact>
    Public Sub ProjectCalculationPaysAPeriodWithoutRetentionItsWork()
        OpenExample(dir)
        Dim pj = App.ActiveProject
        pj.ProjectSummaryTask.Flag18 = True
        Dim firm = pj.Resources.Add("ООО Монолит")
        firm.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
        firm.Flag17 = True
        Dim walls = pj.Tasks.Add("Кладка")
        walls.Start = #3/24/2025 8:00#
        walls.Duration = 10 * 480
        Dim pay = pj.Tasks.Add("Оплата за период")
        pay.Estimated = False
        Dim es As New Globalization.CultureInfo("es-ES") ' the culture the payments keep their periods in
        pay.Text24 = $"{#3/24/2025#.ToString(es)}|{#4/1/2025#.ToString(es)}"
        For Each t In {walls, pay}
            t.Text29 = If(t Is pay, "Платеж", "СМР")
            t.OutlineCode10 = "Д-1"
            Dim asg = t.Assignments.Add(, firm.ID)
            asg.Flag20 = True
            If t Is walls Then asg.Work = 600 : asg.Cost5 = 100000 : asg.Cost2 = 10000
        Next
        Using New DialogAnswerer(Sub(f) f.Close())
            Call New DALREBEX_Ribbon().Btn1_PjCalc_Click(Nothing)
        End Using
        Assert.Equal({60000.0, 60000.0}, {CDbl(pay.Cost10), CDbl(pay.Assignments(1).Cost10)})
    End Sub

    ''' <summary>
    ''' The payments form of an advance to a subcontractor with no works yet gives it no share: it
    ''' writes none into the advance's Number17.
    ''' </summary>
    <Fact>
    Public Sub PaymentsFormOfAnAdvanceWithoutWorksWritesNoShare()
        OpenExample(dir)
        Dim firm = App.ActiveProject.Resources.Add("ООО Монолит")
        firm.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
        firm.Flag17 = True
        Dim advance = App.ActiveProject.Tasks.Add("Аванс подрядчику")
        advance.Text29 = "Платеж"
        advance.Cost10 = 20000
        Dim advanced = advance.Assignments.Add(, firm.ID)
        advanced.Cost10 = 20000
        Using form As New DALREBEX_Grid_Payments(advance)
            form.Show()
        End Using
        Assert.Equal({0.0, 0.0}, {CDbl(advance.Number17), CDbl(advanced.Number17)})
    End Sub

    ''' <summary>
    ''' A subproject made from the task's template takes the task's place in the saved project as
    ''' a subproject task, under the task's summary at its level when it is the summary's last
    ''' subtask; opening it opens the subproject's file with the template's tasks.
    ''' </summary>
    <Fact>
    Public Sub CreatedSubprojectReplacesTheTaskAndOpensFromIt()
        Dim template = WriteTemplate()
        OpenExample(dir)
        ' The task made again: its UniqueID (5) is not its ID (4); it is Foundation's last
        ' subtask, followed by a task of the top level.
        App.ActiveProject.Tasks(4).Delete()
        App.ActiveProject.Tasks.Add("Steel frame")
        App.ActiveProject.Tasks.Add("Roof").OutlineOutdent()
        App.ActiveProject.Tasks(4).Text2 = Path.GetFileNameWithoutExtension(template)
        App.SelectTaskRow(4)
        Dim saved = SM.settingsStoreManager.GetItem("cfTemplate")
        Try
            SM.settingsStoreManager.SetItem("cfTemplate", "Text2")
            SM.LoadSettings()
            ' (The licence check asks the licence service first, which refuses.)
            Dim seen = Run("TP_BTN_CRESUBPROJ", Sub(f) f.Close())
            Assert.DoesNotContain("FeedBack", seen)

            Dim master = App.ActiveProject
            Assert.Equal({"Foundation 1", "Excavation 2", "Concrete footings 2", "Steel frame 2", "Roof 1"}, master.Tasks.Cast(Of MSProject.Task)().Select(Function(t) $"{t.Name} {t.OutlineLevel}").ToArray())
            Dim subproject = CStr(master.Tasks(4).Subproject)
            Assert.Equal(Path.Combine(dir, "Steel frame - example.mpp"), subproject)

            App.SelectTaskRow(4)
            Assert.Empty(Run("TP_BTN_OPENSUBPROJ", Sub(f) f.Close()))
            Assert.Equal(subproject, App.ActiveProject.FullName)
            Assert.Equal({"Masonry", "Bricks", "Mortar", "Plaster"}, App.ActiveProject.Tasks.Cast(Of MSProject.Task)().Select(Function(t) CStr(t.Name)).ToArray())
        Finally
            SM.settingsStoreManager.SetItem("cfTemplate", saved)
            SM.LoadSettings()
            File.Delete(template)
        End Try
    End Sub

    ''' <summary>
    ''' The autostart command run_rbm_test checks the resource calculation in a new project; its
    ''' plan in the project (a new task, its volume, the expanded resources) passes.
    ''' </summary>
    <Fact>
    Public Sub ResourceModuleSelfTestPassesInANewProject()
        Dim script = dir & "\autostart"
        File.WriteAllText(script, "new" & vbLf & "run_rbm_test" & vbLf)
        Dim logger As New CalcLogger
        WithResourceBudgetFields(
            Sub()
                Using New DialogAnswerer(Sub(f) f.Close())
                    Call New ScriptedTest(True).Run(script, logger)
                End Using
            End Sub)
        Dim results = GlobalLogger.Inst.LogItems.Select(Function(m) m.Text).Where(Function(t) t.Contains("тест")).ToList()
        Assert.Contains(results, Function(t) t.StartsWith("План в интерфейсе - тест пройден"))
        Assert.DoesNotContain(results, Function(t) t.Contains("не пройден"))
    End Sub

    ''' <summary>
    ''' The plan calculation expands a task's volume by the project's norms: 10 m3 at 2.5 h/m3 of a
    ''' worker is 25 h of work, at 400 kg/m3 of steel 4000 kg.
    ''' </summary>
    <Fact>
    Public Sub PlanCalculationExpandsTheVolumeByTheNorms()
        OpenExample(dir)
        Dim pool As New ResourceBudget.NormPool
        Dim volume As New ResourceBudget.ResProperties("0.ОБЪЕМЫ", Nothing) With {.Name = "Бетонирование", .Code = "БЕТ"}
        Dim worker As New ResourceBudget.ResProperties("3.ТРУД", Nothing) With {.Name = "Бетонщик", .Code = "БЕЩ"}
        Dim steel As New ResourceBudget.ResProperties("2.МАТ", Nothing) With {.Name = "Арматура", .Code = "АРМ"}
        Dim works As New ResourceBudget.ComplexResource(pool, volume)
        Dim norm As New ResourceBudget.SourceNorm(worker)
        norm.SetDefaults(worker)
        norm.Productivity = 0.4
        norm.Quantity = 1
        works.AddNorm(worker, norm)
        norm = New ResourceBudget.SourceNorm(steel)
        norm.SetDefaults(steel)
        norm.Rate = 400
        works.AddNorm(steel, norm)
        pool.AddCR(works)
        Dim poolFile = Path.Combine(dir, "norms.xml")
        ResourceBudget.XMLNormPool.Save(pool, poolFile)
        Dim project = App.ActiveProject
        project.Resources("Concrete").Delete() ' a resource deleted: the resources' IDs no longer follow their unique IDs
        Dim task = project.Tasks.Add("Плита")
        WithResourceBudgetFields(
            Sub()
                Dim settings As New ResourceBudget.ProjectCalculator(project)
                settings.SetPoolSource(ResourceBudget.ProjectCalculator.EPoolSource.XML, New List(Of Object) From {poolFile})
                settings.EnableCalculation = True
                ' The user enters the volume, 10 m3, as the volume resource's units.
                task.Assignments.Add(ResourceID:=volume.AddToProject(project).ID).Units = 10
                Run("RB_BTN_CalculatePlan", Sub(f) f.Close())
            End Sub)

        Dim assigned = task.Assignments.Cast(Of MSProject.Assignment)().ToDictionary(Function(a) a.ResourceName)
        Assert.Equal(25 * 60, CDbl(assigned("Бетонщик").Work), 3)
        Assert.Equal(4000, CDbl(assigned("Арматура").Units), 3)
    End Sub

    ''' <summary>
    ''' Risk analysis draws each task's duration and recalculates the project each time: the
    ''' project's mean span is that of the three linked tasks one after another, about three times
    ''' a task's mean (1120 min each from the triangle 480, 960, 1920), and its σ their spread. The
    ''' file holds the estimates in the host's notation of durations.
    ''' </summary>
    <Fact>
    Public Sub RiskAnalysisProjectMeanIsTheSpanOfTheLinkedTasks()
        Dim estimates = String.Concat({(188743783, 8), (188743784, 16), (188743785, 32)}.Select(
            Function(e) $"<ExtendedAttribute><FieldID>{e.Item1}</FieldID><Value>PT{e.Item2}H0M0S</Value></ExtendedAttribute>"))
        File.WriteAllText(Path.Combine(dir, "risks.xml"), File.ReadAllText(RepoFile("stubs", "ProjectHost", "example.xml")).Replace("</Duration>", "</Duration>" & estimates))
        App.FileOpenEx(Path.Combine(dir, "risks.xml"))
        Dim pj = App.ActiveProject
        Dim reserved = {"OptDuration=Duration1", "EstDuration=Duration2", "PesDuration=Duration3", "PreciseDuration=Number1", "DurationDisp=Number2",
                        "OptCost=Cost1", "EstCost=Cost2", "PesCost=Cost3", "PreciseCost=Number3", "CostDisp=Number4", "OutlineCode=OutlineCode7"}
        Dim rows = reserved.Select(Function(r) SM.FieldSettings.Rows.Add(Nothing, r.Split("="c)(1), Nothing, "RISK.TRM" & r.Split("="c)(0))).ToList()
        Try
            Run("TRM_MONTECARLO_BUTTONNAME", Sub(f) f.DialogResult = If(TypeOf f Is TurboRiscManager.TRMSettings, DialogResult.OK, DialogResult.Cancel))

            Assert.InRange(CDbl(pj.ProjectSummaryTask.Number1), 3 * 1120 * 0.85, 3 * 1120 * 1.15)
            ' Its σ is the spread of the drawn spans, √3 × 299 ≈ 518, taken from the PERT span 3 × 1040 (≈ 571).
            Assert.InRange(CDbl(pj.ProjectSummaryTask.Number2), 518 * 0.85, 571 * 1.15)
        Finally
            rows.ForEach(Sub(r) SM.FieldSettings.Rows.Remove(r))
        End Try
    End Sub

    ''' <summary>
    ''' Levelling links a resource's overlapping tasks, the one of an inserted project too (its file
    ''' numbering its tasks from 1, as the master's), and recalculates: the tasks then follow one
    ''' another, and the links to and from the inserted project's task are there again once the saved
    ''' master is reopened and shows it. An edit made there only on the shown task is asked about when
    ''' the master is closed.
    ''' </summary>
    <Fact>
    Public Sub LevellingMovesAResourcesTasksOneAfterAnother()
        Dim subproject = Path.Combine(dir, "lift2.xml"), master = Path.Combine(dir, "lifts.xml")
        For Each names In {({"Lift 2"}, subproject), ({"Lift 1", "Lift 3"}, master)}
            App.FileNew()
            App.ActiveProject.ProjectStart = #3/3/2025 8:00:00 AM#
            Dim crane = App.ActiveProject.Resources.Add("Crane")
            For Each n In names.Item1
                Dim t = App.ActiveProject.Tasks.Add(n)
                If n.StartsWith("Lift") Then t.Assignments.Add(ResourceID:=crane.ID)
            Next
            App.ActiveProject.SaveAs(names.Item2)
        Next
        App.SelectTaskRow(2)
        App.ConsolidateProjects(subproject)
        Dim pj = App.ActiveProject

        Run("TP_BTN_RL_ADDLINKS", Sub(f) f.Close())

        Dim tasks = {"Lift 1", "Lift 2", "Lift 3"}.Select(Function(n) pj.Tasks(n)).ToList()
        Assert.Equal(#3/3/2025 8:00:00 AM#, tasks(0).Start)
        Assert.Equal(#3/4/2025 8:00:00 AM#, tasks(1).Start)
        Assert.Equal(#3/5/2025 8:00:00 AM#, tasks(2).Start)
        App.FileSave()
        CloseAll()
        App.FileOpenEx(master)
        App.ActiveProject.Tasks(2).OutlineShowSubTasks()
        Assert.Equal({"Lift 1", "Lift 2"}, {"Lift 2", "Lift 3"}.Select(Function(n) CStr(App.ActiveProject.Tasks(n).PredecessorTasks(1).Name)))
        App.ActiveProject.Tasks("Lift 2").Duration = 960
        Using answerer As New DialogAnswerer(Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
            Assert.False(App.FileCloseEx())
            Assert.Equal({"message:Do you want to save changes to 'lifts.xml'?"}, answerer.Seen)
        End Using
    End Sub

    ''' <summary>
    ''' In a project of the solution (its summary task's Flag18), renaming a resource renames it in
    ''' the purchase tasks that name it: the host's before-change event reaches the add-in's
    ''' handlers as the start attaches them. A name another resource has is refused, and the
    ''' purchase tasks keep the resource's name.
    ''' </summary>
    <Fact>
    Public Sub RenamingAResourceRenamesItInThePurchaseTasksThatNameIt()
        Dim events As New TP_Events(App)
        Try
            App.FileNew()
            Dim pj = App.ActiveProject
            Dim supplier = pj.Resources.Add("Supplier A")
            Dim purchase = pj.Tasks.Add("Cement")
            purchase.Text29 = "PRC"
            purchase.Text25 = "Supplier A"
            pj.ProjectSummaryTask.Flag18 = True

            supplier.Name = "Supplier B"

            Assert.Equal("Supplier B", CStr(purchase.Text25))

            pj.Resources.Add("Supplier C")
            Using answerer As New DialogAnswerer(Sub(f) f.Close())
                supplier.Name = "Supplier C"
                Assert.NotEmpty(answerer.Seen)
            End Using
            Assert.Equal("Supplier B", CStr(supplier.Name))
            Assert.Equal("Supplier B", CStr(purchase.Text25))
        Finally
            GetType(TP_Events).GetProperty("application", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(events, Nothing)
        End Try
    End Sub

    ''' <summary>A WBS element of an imported Primavera project spans its activities, which keep their constraints.</summary>
    <Fact>
    Public Sub PrimaveraWbsSummarySpansItsActivities()
        Dim pmxml = Path.Combine(dir, "p6.xml")
        Dim activity = Function(id As Integer, start As String, finish As String) $"<Activity><ObjectId>{id}</ObjectId><WBSObjectId>10</WBSObjectId><Id>A{id}</Id><Name>A{id}</Name>" &
            $"<PlannedStartDate>2025-03-{start}T08:00:00</PlannedStartDate><PlannedFinishDate>2025-03-{finish}T17:00:00</PlannedFinishDate><PlannedDuration>{(CInt(finish) - CInt(start) + 1) * 8}</PlannedDuration>" &
            $"<PrimaryConstraintType>Start On or After</PrimaryConstraintType><PrimaryConstraintDate>2025-03-{start}T08:00:00</PrimaryConstraintDate></Activity>"
        File.WriteAllText(pmxml,
            "<APIBusinessObjects xmlns=""http://xmlns.oracle.com/Primavera/P6/V8.3/API/BusinessObjects""><Project><Name>Depot</Name>" &
            "<WBS><ObjectId>10</ObjectId><ParentObjectId>1</ParentObjectId><Code>A</Code><Name>Shell</Name></WBS>" &
            activity(100, "03", "04") & activity(101, "05", "07") & "</Project></APIBusinessObjects>")

        Run("IMP_PRIMAVERA_FILE", Sub(f) ChooseFile(f, pmxml))
        App.ActiveProject.Tasks(2).Duration = 8 * 60

        Dim shell = App.ActiveProject.Tasks(1)
        Assert.Equal(#3/3/2025 8:00:00 AM#, shell.Start)
        Assert.Equal(#3/7/2025 5:00:00 PM#, shell.Finish)
        Assert.Equal(5 * 480, CDbl(shell.Duration))
    End Sub

    ''' <summary>Opens a copy of the demo project, with the project elements given added to its file.</summary>
    Private Sub OpenSample(projectElements As String)
        Dim copy = Path.Combine(dir, "SampleProject.mpp")
        File.WriteAllText(copy, File.ReadAllText(RepoFile("002_ConstructionProject", "Help", "SampleProject.mpp")).Replace("<ExtendedAttributes>", projectElements & "<ExtendedAttributes>"))
        App.FileOpenEx(copy)
    End Sub

    ''' <summary>Runs a job with the resource module's assignment and task fields set, as its settings keep them.</summary>
    Private Shared Sub WithResourceBudgetFields(job As Action)
        Dim fields = {"cfRBAssnResKind=Text20", "cfRBFormula=Text21", "cfRBNormCode=Text22", "cfRBCalcMode=Text23", "cfRBActualMode=Text24",
                      "cfRBProductivity=Number11", "cfRBQuantity=Number12", "cfRBRate=Number13", "cfRBUtilization=Number14",
                      "cfRBCorrection=Number15", "cfRBFixedExpense=Number16"}.Select(Function(f) f.Split("="c)).ToList()
        Dim saved = fields.Select(Function(f) SM.settingsStoreManager.GetItem(f(0))).ToList()
        Try
            fields.ForEach(Sub(f) SM.settingsStoreManager.SetItem(f(0), f(1)))
            SM.LoadSettings()
            job()
        Finally
            For i = 0 To fields.Count - 1
                SM.settingsStoreManager.SetItem(fields(i)(0), saved(i))
            Next
            SM.LoadSettings()
        End Try
    End Sub

    ''' <summary>A template in the templates folder: a summary task of two, and one more task.</summary>
    Private Shared Function WriteTemplate() As String
        Dim template = Path.Combine(SM.TemplatesLocation, "Walls" & Guid.NewGuid().ToString("N") & ".mpt")
        File.WriteAllText(template,
            "<Project xmlns='http://schemas.microsoft.com/project'><OutlineCodes><OutlineCode><FieldID>188745810</FieldID><Alias>Договор заказчика</Alias><Values>" &
            "<Value><ValueID>1</ValueID><Value>Нет</Value></Value><Value><ValueID>2</ValueID><Value>Д-1</Value></Value><Value><ValueID>3</ValueID><ParentValueID>2</ParentValueID><Value>1</Value></Value>" &
            "</Values><Masks><Mask><Level>1</Level></Mask><Mask><Level>2</Level></Mask></Masks></OutlineCode></OutlineCodes><Tasks>" &
            "<Task><UID>1</UID><Name>Masonry</Name><OutlineLevel>1</OutlineLevel><Duration>PT16H0M0S</Duration></Task>" &
            "<Task><UID>2</UID><Name>Bricks</Name><OutlineLevel>2</OutlineLevel><Start>2025-03-03T08:00:00</Start><Finish>2025-03-03T17:00:00</Finish><Duration>PT8H0M0S</Duration></Task>" &
            "<Task><UID>3</UID><Name>Mortar</Name><OutlineLevel>2</OutlineLevel><Start>2025-03-03T08:00:00</Start><Finish>2025-03-03T17:00:00</Finish><Duration>PT8H0M0S</Duration></Task>" &
            "<Task><UID>4</UID><Name>Plaster</Name><OutlineLevel>1</OutlineLevel><Start>2025-03-03T08:00:00</Start><Finish>2025-03-03T17:00:00</Finish><Duration>PT8H0M0S</Duration></Task>" &
            "</Tasks><Resources><Resource><UID>1</UID><Name>Masons</Name><StandardRate>10</StandardRate></Resource></Resources>" &
            "<Assignments><Assignment><TaskUID>2</TaskUID><ResourceUID>1</ResourceUID><Units>1</Units><Work>PT8H0M0S</Work></Assignment></Assignments></Project>")
        Return template
    End Function
End Class
