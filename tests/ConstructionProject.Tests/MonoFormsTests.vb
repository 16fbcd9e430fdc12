Imports System.Text
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Windows of the estimate and DALREBEX jobs that open on Mono: run by their ids on the example
''' project with a small estimate file, each window is looked at while it is open.
''' </summary>
Public Class MonoFormsTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "MonoFormsTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly savedPath As String

    Public Sub New()
        StartAddIn()
        SM.LoadSettings()
        Directory.CreateDirectory(dir)
        OpenExample(dir)
        ' The project the estimate jobs work on, as opening it makes it.
        DALREBEX_Main.CurPj = App.ActiveProject
        Dim estimate = Path.Combine(dir, "est.arp")
        File.WriteAllLines(estimate, {
            "1#АРПС#Prog#1.10",
            "3#1#Договор#Адрес#Смета 1#Объект",
            "20#1#E01-01#м3#Разработка грунта#0#10#5#0#4#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#2#0#0#0",
            "30#1-100#чел.-ч#Рабочий#0#2#10#10#10",
            "30#1-200#чел.-ч#Машинист#0#1#10#10#10"}, Encoding.GetEncoding(Smeta.ARPS._CodePage))
        savedPath = SM.SmetaFilePath
        SM.SmetaFilePath = estimate
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SM.SmetaFilePath = savedPath
        For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>The user's answer: the estimate's parameters as they are (OK), "No" to a question, any other window closed.</summary>
    Private Shared Sub Answer(f As Form)
        Dim no = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "No")
        If TypeOf f Is ARPSEdit Then Click(f, "OkButton") Else If no IsNot Nothing Then no.PerformClick() Else f.Close()
    End Sub

    ''' <summary>The modeless window of this type the job left open (closed by Dispose).</summary>
    Private Shared Function Opened(Of T As Form)() As T
        Return System.Windows.Forms.Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>The estimate view opens without the host's window to own it.</summary>
    <Fact>
    Public Sub SmetaViewOpensTheEstimateView()
        Dim seen = Run("SmetaView", AddressOf Answer)

        Assert.Empty(seen.Except({"ARPSEdit"}))
        Assert.True(Opened(Of Smeta.AddResources)().Visible)
    End Sub

    ''' <summary>The estimate's totals open with their stages in order.</summary>
    <Fact>
    Public Sub SmetaEndOpensTheTotals()
        Dim seen = Run("SmetaEnd", AddressOf Answer)

        Assert.Empty(seen.Except({"ARPSEdit"}))
        Dim totals = Opened(Of SmetaTotals)()
        Assert.Equal("Order", totals.ItemsBindingSource.Sort)
        Assert.Equal({"Прямые затраты по смете", "С учетом коэффициентов к итогам", "Включая НР и СП", "В текущих ценах"},
                     totals.dgv_Totals.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
    End Sub

    ''' <summary>
    ''' The key resources dialog opens with the estimate's resources and positions, unfiltered; the
    ''' user opens the field list of the filter and moves to "Применить фильтр" (the filter adds a
    ''' row), then opens the list again: no list is left open either time. After ticking "Работы"
    ''' and ticking and unticking "Выбрать все", a click on "Работы" changes it; a click on the
    ''' second worker's box drops its cost from the total at once. After OK the dialog opened again
    ''' keeps the one worker of the two chosen (and the position).
    ''' </summary>
    <Fact>
    Public Sub SmetaFavouriteResOpensTheResourceChoice()
        Dim codes As String() = Nothing
        Dim lists As New List(Of ComboBox)
        Dim openAfterLeave = True
        Dim workClicked = False
        Dim total = ""
        Dim seen = Run("SmetaFavouriteRes", Sub(f)
                                                Dim d = TryCast(f, Smeta.LoadFavoriteResources)
                                                If d IsNot Nothing Then
                                                    codes = d.ResourcesView.Cast(Of DataRowView)().Select(Function(r) CStr(r("Code"))).ToArray()
                                                    Dim dropList = Sub()
                                                                       d.FilterBuilder1.Focus()
                                                                       d.FilterBuilder1.CurrentCell = d.FilterBuilder1.Rows(0).Cells(1)
                                                                       lists.Add(CType(d.FilterBuilder1.EditingControl, ComboBox))
                                                                   End Sub
                                                    dropList()
                                                    d.ApplyFilterButton.Focus()
                                                    lists.Add(CType(d.FilterBuilder1.EditingControl, ComboBox))
                                                    openAfterLeave = lists.Any(Function(l) l.DroppedDown)
                                                    dropList()
                                                    Dim click = Sub(cb As CheckBox) GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cb, {EventArgs.Empty})
                                                    For Each cb In {d.cbSelectWork, d.cbSelectAll, d.cbSelectAll}
                                                        click(cb)
                                                    Next
                                                    Dim shown = d.cbSelectWork.CheckState
                                                    click(d.cbSelectWork)
                                                    workClicked = d.cbSelectWork.CheckState <> shown
                                                    Dim g = d.FavoriteResourcesGridView
                                                    g.CurrentCell = g.Rows(1).Cells(0)
                                                    GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(g, {New DataGridViewCellEventArgs(0, 1)})
                                                    total = d.favCostLabel.Text
                                                    d.OK_Button.PerformClick()
                                                Else
                                                    Answer(f)
                                                End If
                                            End Sub)

        Assert.Equal({"LoadFavoriteResources"}, seen.Except({"ARPSEdit"}))
        Assert.Equal({"1-100", "1-200", "E01-01"}, codes)
        Assert.False(openAfterLeave)
        Assert.DoesNotContain(lists, Function(l) l.DroppedDown)
        Assert.True(workClicked)
        Assert.Equal(Format(40, "N"), total) ' 1-100 alone of the two workers
        Dim chosen As String() = Nothing
        Run("SmetaFavouriteRes", Sub(f)
                                     Dim d = TryCast(f, Smeta.LoadFavoriteResources)
                                     If d IsNot Nothing Then chosen = d.ResourcesView.Cast(Of DataRowView)().Where(Function(r) CBool(r("isFavoriteResource"))).Select(Function(r) CStr(r("Code"))).ToArray()
                                     Answer(f)
                                 End Sub)
        Assert.Equal({"1-100", "E01-01"}, chosen)
    End Sub

    ''' <summary>
    ''' The key resources written to the position's task (the estimate's document and the
    ''' position's number on it) keep the other work of the resources not chosen (the machinist)
    ''' beside the chosen worker.
    ''' </summary>
    <Fact>
    Public Sub SmetaFavouriteResKeepsTheOtherWorkOnThePositionsTask()
        Dim t = App.ActiveProject.Tasks.Add("Разработка грунта")
        t.Text18 = "estОбъект"
        t.Text19 = "1"
        Run("SmetaFavouriteRes", Sub(f)
                                     Dim d = TryCast(f, Smeta.LoadFavoriteResources)
                                     If d Is Nothing Then Answer(f) : Return
                                     d.ResourcesView.Cast(Of DataRowView)().Single(Function(r) CStr(r("Code")) = "1-100")("isFavoriteResource") = True
                                     d.OK_Button.PerformClick()
                                 End Sub)

        Assert.Equal({"Разработка грунта", "Рабочий", "Прочие трудозатраты", "Прочая зароботная плата"},
                     t.Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) CStr(a.ResourceName)))
    End Sub

    ''' <summary>
    ''' The works of a construction task (the project made one, the task typed as such) open below
    ''' the task list with the details panel at its full height, listing the task and its resource;
    ''' the user assigns the subcontractor they ask for (a volume of 1 in the task's 3 days), then
    ''' types a volume of 50 ("Отменить" puts the 1 back), again 50 at a price of 1000 and later a volume of 40: the row shows
    ''' each volume, its cost, and the rate of 1/3 a day it keeps, over 120 days for 40; a volume of 60000000,
    ''' typed there or in the host, is refused. Ticking "Показывать акты"
    ''' (the summary keeps no setting yet) shows the acts; the task's two acts stay through the acts
    ''' dialog's OK, and one typed into its new row is added with the totals. "Из закупок" links the procurement
    ''' row the user ticks and adds its resource; the procurement keeps its own volume.
    ''' </summary>
    <Fact>
    Public Sub SmrTaskDataOpensWithItsDetailsPanel()
        Dim ribbon As New Ribbon()
        Dim subcontractor = App.ActiveProject.Resources.Add("Earthworks Ltd")
        subcontractor.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial
        subcontractor.MaterialLabel = "m3"
        subcontractor.Flag17 = True ' a subcontractor, as the resource form marks one
        Dim assign = False
        Using New DialogAnswerer(Sub(f)
                                     Dim yes = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Yes")
                                     If TypeOf f Is ChooseSubcontractor Then
                                         GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(CType(f, ChooseSubcontractor).DataGridView1_ResList, {New DataGridViewCellEventArgs(0, 0)})
                                     ElseIf assign AndAlso yes IsNot Nothing Then
                                         yes.PerformClick()
                                     Else
                                         Answer(f)
                                     End If
                                 End Sub)
            ribbon.Btn11_ConvertExistingToCP_Click(Nothing)
            App.ActiveProject.ScheduleFromStart = True ' as the project information has it
            App.ActiveProject.Tasks(2).Text29 = "СМР"
            ' Its crew assigned again as a user assigns it: the assignment keeps no dates of its own.
            App.ActiveProject.Tasks(2).Assignments(1).Delete()
            App.ActiveProject.Tasks(2).Assignments.Add(ResourceID:=1)
            App.SelectTaskRow(2)

            assign = True
            ribbon.Btn2_SMR_TaskData_Click(Nothing)
        End Using

        Dim form = Opened(Of DALREBEX_Grid_SMR)()
        Dim grid = form.SGrid_SMR
        Dim details = form.SplitContainer2
        Assert.Equal(grid.PointToScreen(Drawing.Point.Empty).X, details.PointToScreen(Drawing.Point.Empty).X)
        Assert.True(details.PointToScreen(Drawing.Point.Empty).Y >= grid.PointToScreen(New Drawing.Point(0, grid.Height)).Y)
        Assert.True(details.Height >= form.GroupBox1_VSReports.Bottom AndAlso details.Height >= form.Button1_Cancel.Bottom)
        Dim taskRow = grid.Rows.Single()
        Assert.Equal("Excavation", taskRow.Cells(0).Text)
        Dim resourceRows = taskRow.NestedRows.OfType(Of WinFrame.WinGrid.NestedGridRow)().Single().NestedGrid.Rows
        Assert.Equal("Excavator crew", resourceRows.Single().Cells(0).Text)

        Dim type = Sub(column As String, text As String)
                       grid.SelectElement(taskRow.Cells(grid.Columns(column).Index))
                       GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New KeyPressEventArgs(text(0))})
                       Dim editor = grid.Controls.OfType(Of TextBox)().Single()
                       editor.Text = text
                       GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(editor, {New KeyEventArgs(Keys.Enter)})
                   End Sub
        Dim cell = Function(column As String) CStr(taskRow.GetCellValue(grid.Columns(column)))
        Assert.Equal("Earthworks Ltd", cell("Subcontractor"))
        type("FValue", "50")
        form.Button2_Undo.PerformClick()
        Assert.Equal({"1", "1"}, {cell("FValue"), CStr(App.ActiveProject.Tasks(2).Number20)})
        type("FValue", "50")
        type("ItemCostIN", "1000")
        Assert.Equal("50", cell("FValue"))
        Assert.Equal(Format(50000, PPInterop.FormatCurrency()), cell("CostIN"))
        Assert.StartsWith($"{0.3333} ", cell("Performance"))
        type("FValue", "40")
        Assert.Equal(Format(40000, PPInterop.FormatCurrency()), cell("CostIN"))
        Assert.StartsWith($"{0.3333} ", cell("Performance"))
        Assert.Equal(120, App.ActiveProject.Tasks(2).Duration / (8 * 60), 1)
        ' A volume of 60000000 is refused with its message: the row and the task keep 40.
        Using answerer As New DialogAnswerer(AddressOf Answer)
            type("FValue", "60000000")
            Assert.Single(answerer.Seen)
        End Using
        Assert.Equal({"40", "40"}, {cell("FValue"), CStr(App.ActiveProject.Tasks(2).Number20)})
        ' So is 60000000 typed into the task's volume (Number20) in the host.
        Dim managed = App.ActiveProject.ProjectSummaryTask.Flag18
        App.ActiveProject.ProjectSummaryTask.Flag18 = True
        Using New DialogAnswerer(AddressOf Answer)
            App.ActiveProject.Tasks(2).Number20 = 60000000
        End Using
        App.ActiveProject.ProjectSummaryTask.Flag18 = managed
        Assert.Equal(40.0, CDbl(App.ActiveProject.Tasks(2).Number20))

        form.CheckBox2_ShowActs.Checked = True
        Assert.True(grid.Columns("ActsIN").Visible)
        Dim task = App.ActiveProject.Tasks(2)
        task.Text27 = "1000, A-1, 05.03.2025, 10|2000, A-2, 06.03.2025, 20"
        Using New DialogAnswerer(Sub(f)
                                     Dim acts = TryCast(f, ActsManager)
                                     If acts Is Nothing Then Answer(f) : Return
                                     Dim g = acts.DataGridView1_Acts
                                     For c = 0 To 3
                                         g.CurrentCell = g.Rows(2).Cells(c)
                                         g.BeginEdit(True)
                                         g.EditingControl.Text = {"3000", "A-3", "2025-03-07", "30"}(c)
                                     Next
                                     g.CurrentCell = g.Rows(0).Cells(0)
                                     Click(acts, "Button1_OK")
                                 End Sub)
            GetType(WinFrame.WinGrid.GridColumn).GetMethod("CellClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid.Columns("ActsIN"), {grid, taskRow})
        End Using
        Assert.StartsWith("1000, A-1, 05.03.2025, 10|2000, A-2, 06.03.2025, 20|3000, A-3, ", task.Text27)
        Assert.Equal({6000.0, 60.0}, {task.Number19, task.Number13})

        ' The concrete footings made a procurement of concrete: "Из закупок" lists them, a click ticks their box and the concrete is added.
        App.ActiveProject.Tasks(3).Text29 = DALREBEX_Constants.Text29_Procurement
        App.ActiveProject.Tasks(3).Text25 = "Concrete"
        App.ActiveProject.Tasks(3).Assignments(1).Flag20 = True ' its supplier's 24 m3
        Using New DialogAnswerer(Sub(f)
                                     Dim choice = TryCast(f, ProcManager)
                                     If choice Is Nothing Then Answer(f) : Return
                                     choice.Button1_Change.PerformClick()
                                     choice.SGrid_ProcChoice.Refresh()
                                     Dim box = choice.SGrid_ProcChoice.Rows(0).NestedRows(0).NestedRows(0).Cells(choice.Checked.Index).Bounds
                                     GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(choice.SGrid_ProcChoice, {New MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width \ 2, box.Y + box.Height \ 2, 0)})
                                     If choice.DataGridView1_Proc.Rows.Count = 0 Then choice.Close() : Return ' nothing ticked: the test fails below
                                     GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(choice.DataGridView1_Proc, {New DataGridViewCellEventArgs(0, 0)})
                                     choice.Button4_OK.PerformClick()
                                 End Sub)
            grid.SelectElement(taskRow.Cells(0))
            form.TSMI31_FromProcurements.PerformClick()
        End Using
        Assert.Equal({"3, 1", "Concrete"}, {App.ActiveProject.Tasks(2).Text24, App.ActiveProject.Tasks(2).Assignments.Cast(Of MSProject.Assignment)().Last().ResourceName})
        Assert.Equal(24.0, CDbl(App.ActiveProject.Tasks(3).Number20))
        Assert.StartsWith($"{0.025} ", App.ActiveProject.Tasks(2).Assignments.Cast(Of MSProject.Assignment)().Last().Text23)

        ' 30 m3 typed in its row: the concrete's volume becomes 30 when its resync is answered Yes.
        Using New DialogAnswerer(Sub(f)
                                     Dim choice = TryCast(f, ProcManager)
                                     Dim yes = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Yes")
                                     If yes IsNot Nothing Then yes.PerformClick() : Return
                                     If choice Is Nothing Then Answer(f) : Return
                                     choice.DataGridView1_Proc.Rows(0).Cells("ProcFV").Value = 30.0
                                     choice.Button4_OK.PerformClick()
                                 End Sub)
            form.TSMI31_FromProcurements.PerformClick()
        End Using
        Dim concrete = App.ActiveProject.Tasks(2).Assignments.Cast(Of MSProject.Assignment)().Last()
        Assert.Equal({30.0, 1800.0}, {CDbl(concrete.Number20), CDbl(concrete.Work)})
        Assert.StartsWith($"{0.75} ", concrete.Text23)

        ' A duration of 0 typed in its row: the task and its assignments have a rate of 0 a day.
        type("Duration", "0")
        Assert.Equal({0.0, 0.0, 0.0, 0.0, 0.0}, {CDbl(task.Duration), task.Number17}.Concat(task.Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) a.Number17)))
    End Sub

    ''' <summary>
    ''' A task of the procurement kind (as the field's value list names it) opens its procurements
    ''' from the DALREBEX tab, with the volume its procurement assignment keeps (the 24 m3 of concrete
    ''' its file gives as the assignment's units).
    ''' </summary>
    <Fact>
    Public Sub ProcurementTaskOpensItsProcurements()
        Dim dalrebex As New DALREBEX_Ribbon()
        Dim task = App.ActiveProject.Tasks(3)
        Using New DialogAnswerer(AddressOf Answer)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
            task.Text29 = DALREBEX_Constants.Text29_Procurement
            task.Assignments(1).Flag20 = True
            App.SelectTaskRow(3)

            dalrebex.Btn5_Proc_TaskData_Click(Nothing)
        End Using

        Assert.Equal("Concrete footings", Opened(Of DALREBEX_Grid_Procure)().Text)
        Assert.Equal(24.0, CDbl(task.Number20))
    End Sub

    ''' <summary>
    ''' A new supplier (sand) chosen in the procurement manager for the concrete footings, whose
    ''' concrete is its supplier and whose excavator crew works on it, is its only assignment marked
    ''' as the supplier (Flag20).
    ''' </summary>
    <Fact>
    Public Sub NewSupplierOfAProcurementIsItsOnlySupplier()
        Dim task = App.ActiveProject.Tasks(3)
        Using New DialogAnswerer(AddressOf Answer)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
        End Using
        task.Text29 = DALREBEX_Constants.Text29_Procurement
        task.Assignments(1).Flag20 = True
        Dim crew = task.Assignments.Add(ResourceID:=1)
        App.ActiveProject.Resources.Add("Sand").Type = MSProject.PjResourceTypes.pjResourceTypeMaterial

        Using manager As New ProcManager
            manager.Show()
            manager.Button1_Change.PerformClick()
            manager.SGrid_ProcChoice.SelectElement(manager.SGrid_ProcChoice.Rows(0).NestedRows(0).NestedRows(0).Cells(0))
            GetType(ProcManager).GetMethod("TSMI2_ChngSupplier_Changed", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(manager, {Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("Sand"))})
        End Using

        Assert.Equal({"Excavator crew", "Sand"}, task.Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) a.ResourceName))
        Assert.False(CBool(crew.Flag20))
        Assert.True(CBool(task.Assignments(2).Flag20))
    End Sub

    ''' <summary>
    ''' The same choice made in the procurements form of the concrete footings: sand is its only
    ''' assignment marked as the supplier, and the excavator crew stays a plain assignment.
    ''' </summary>
    <Fact>
    Public Sub NewSupplierChosenInTheProcurementsFormIsItsOnlySupplier()
        Dim task = App.ActiveProject.Tasks(3)
        Using New DialogAnswerer(AddressOf Answer)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
        End Using
        task.Text29 = DALREBEX_Constants.Text29_Procurement
        task.Assignments(1).Flag20 = True
        Dim crew = task.Assignments.Add(ResourceID:=1)
        App.ActiveProject.Resources.Add("Sand").Type = MSProject.PjResourceTypes.pjResourceTypeMaterial

        Using form As New DALREBEX_Grid_Procure(task)
            form.Show()
            form.SGrid_Procure.SelectElement(form.SGrid_Procure.Rows(0).Cells(0))
            GetType(DALREBEX_Grid_Procure).GetMethod("TSMI3_ChngSupplier_Changed", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("Sand"))})
        End Using

        Assert.Equal({"Excavator crew", "Sand"}, task.Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) a.ResourceName))
        Assert.False(CBool(crew.Flag20))
        Assert.True(CBool(task.Assignments(2).Flag20))
    End Sub

    ''' <summary>
    ''' The procurements form shows the supplier's price, its assignment's unit price, and shows it
    ''' again once a change of it is undone.
    ''' </summary>
    <Fact>
    Public Sub ProcurementsFormShowsTheSuppliersPriceAgainOnceItsChangeIsUndone()
        Dim task = App.ActiveProject.Tasks(3)
        Using New DialogAnswerer(AddressOf Answer)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
        End Using
        task.Text29 = DALREBEX_Constants.Text29_Procurement
        task.Cost2 = 100
        task.Assignments(1).Flag20 = True
        task.Assignments(1).Cost2 = 120

        Using form As New DALREBEX_Grid_Procure(task), answerer As New DialogAnswerer(Sub(f) f.Close())
            form.Show()
            Dim price = form.SGrid_Procure.Columns("ItemCostIN")
            Dim shown = Function() CStr(form.SGrid_Procure.Rows(0).GetCellValue(price))
            Dim loaded = shown()
            GetType(WinFrame.WinGrid.WinGrid).GetMethod("CommitValue", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.SGrid_Procure, {form.SGrid_Procure.Rows(0), price, "130"})
            Assert.StartsWith(Format(130, PPInterop.FormatCurrency()) & "/", shown())
            ' Undone as the form's "Отменить" does it.
            App.Undo(1)
            DALREBEX_Handlers.OpenedFormsGridUpdate(App.ActiveProject)

            Assert.StartsWith(Format(120, PPInterop.FormatCurrency()) & "/", loaded)
            Assert.Equal(loaded, shown())
        End Using
    End Sub

    ''' <summary>
    ''' An edit in the procurements form of a task deleted from the project meanwhile fails with the
    ''' form's message, and the project's later changes are undone each in its own step.
    ''' </summary>
    <Fact>
    Public Sub FailedEditInTheProcurementsFormKeepsLaterChangesApartInTheUndoList()
        Dim task = App.ActiveProject.Tasks(3)
        Using New DialogAnswerer(AddressOf Answer)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
        End Using
        task.Text29 = DALREBEX_Constants.Text29_Procurement
        task.Assignments(1).Flag20 = True
        Dim other = App.ActiveProject.Tasks(2)

        Using form As New DALREBEX_Grid_Procure(task), answerer As New DialogAnswerer(Sub(f) f.Close())
            form.Show()
            task.Delete()
            GetType(WinFrame.WinGrid.WinGrid).GetMethod("CommitValue", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.SGrid_Procure, {form.SGrid_Procure.Rows(0), form.SGrid_Procure.Columns("TaskName"), "Песок"})
        End Using
        For Each name In {"Земляные работы", "Фундамент"}
            App.OpenUndoTransaction(name)
            other.Name = name
            App.CloseUndoTransaction()
        Next

        App.Undo(1)
        Assert.Equal("Земляные работы", other.Name)
    End Sub

    ''' <summary>
    ''' A paste into the procurements form of a task deleted from the project meanwhile fails with
    ''' its message, and the project's later changes are undone each in its own step.
    ''' </summary>
    <Fact>
    Public Sub FailedPasteInTheProcurementsFormKeepsLaterChangesApartInTheUndoList()
        Dim task = App.ActiveProject.Tasks(3)
        Using New DialogAnswerer(AddressOf Answer)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
        End Using
        task.Text29 = DALREBEX_Constants.Text29_Procurement
        task.Assignments(1).Flag20 = True
        Dim other = App.ActiveProject.Tasks(2)

        Using form As New DALREBEX_Grid_Procure(task), answerer As New DialogAnswerer(Sub(f) f.Close())
            form.Show()
            task.Delete()
            Clipboard.SetText("Песок")
            GetType(WinFrame.WinGrid.WinGrid).GetMethod("Paste", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.SGrid_Procure, {form.SGrid_Procure, form.SGrid_Procure.Rows(0), form.SGrid_Procure.Columns("TaskName")})
            Assert.Contains(answerer.Seen, Function(m) m.StartsWith("message:"))
        End Using
        For Each name In {"Земляные работы", "Фундамент"}
            App.OpenUndoTransaction(name)
            other.Name = name
            App.CloseUndoTransaction()
        Next

        App.Undo(1)
        Assert.Equal("Земляные работы", other.Name)
    End Sub

    ''' <summary>
    ''' A crew, which the procurements form's change-material menu lists with its hours, chosen there
    ''' for the concrete footings becomes what they procure, in hours.
    ''' </summary>
    <Fact>
    Public Sub CrewChosenAsTheMaterialInTheProcurementsFormIsProcured()
        Dim task = App.ActiveProject.Tasks(3)
        Using New DialogAnswerer(AddressOf Answer)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
        End Using
        task.Text29 = DALREBEX_Constants.Text29_Procurement
        task.Assignments(1).Flag20 = True

        Using form As New DALREBEX_Grid_Procure(task)
            form.Show()
            form.SGrid_Procure.SelectElement(form.SGrid_Procure.Rows(0).Cells(0))
            GetType(DALREBEX_Grid_Procure).GetMethod("TSMI2_ChngResource_Changed", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("Steel erectors"))})
        End Using

        Assert.Equal({"Steel erectors", CStr(DALREBEX_Constants.WorkUnitsHours)}, {task.Text25, task.Text30})
    End Sub

    ''' <summary>
    ''' A user typed into the users grid's empty row is saved to the users list; a second row with
    ''' the same login is refused, when the list is saved, with the list's message and the dialog
    ''' left open.
    ''' </summary>
    <Fact>
    Public Sub ChangeUserSavesAUserTypedIntoTheGrid()
        Dim usersFile = Path.Combine(SM.SharedLocalSettingsPath, "Users.xml")
        Dim saved = If(File.Exists(usersFile), File.ReadAllText(usersFile), Nothing)
        Dim type = Sub(f As Form, text As String)
                       Dim grid = CType(f, ChangeUser).usersGridView
                       grid.CurrentCell = grid.Rows(grid.Rows.Count - 1).Cells(0)
                       grid.BeginEdit(True)
                       grid.EditingControl.Text = text
                       grid.EndEdit()
                       Click(f, "OK_Button")
                   End Sub
        Try
            If saved IsNot Nothing Then File.Delete(usersFile)
            Run("TP_BTN_CHANGEUSER", Sub(f) If TypeOf f Is ChangeUser Then type(f, "Иван") Else f.Close())

            Dim result As DialogResult
            Dim seen = Run("TP_BTN_CHANGEUSER", Sub(f)
                                                    If TypeOf f Is ChangeUser Then type(f, "Иван") : result = f.DialogResult
                                                    f.Close()
                                                End Sub)
            Assert.Equal({"message:Column 'userName' is constrained to be unique.  Value 'Иван' is already present.", "ChangeUser"}, seen)
            Assert.Equal(DialogResult.None, result)

            Dim users As New DataSet()
            users.ReadXml(usersFile)
            Assert.Equal({"Иван"}, users.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("userName"))))
        Finally
            If saved Is Nothing Then File.Delete(usersFile) Else File.WriteAllText(usersFile, saved)
        End Try
    End Sub
End Class
