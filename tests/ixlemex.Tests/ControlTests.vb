Imports System.Data
Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports ixlemex

Public Class ControlTests

    <Fact>
    Public Sub FilterBuilderRowsBuildTheRowFilterOfItsView()
        Dim t As New DataTable
        t.Columns.Add("Name").Caption = "Наименование"
        t.Columns.Add("Unit").Caption = "Ед. изм."
        t.Rows.Add("Кирпич", "шт")
        t.Rows.Add("Бетон", "м3")
        t.Rows.Add("Кирпич облицовочный", "м2")
        Dim fb As New FilterBuilder With {.InitMode = True, .View = t.DefaultView,
            .FilterBuilder_AndOr = "AndOr", .FilterBuilder_FieldName = "FieldName",
            .FilterBuilder_Compare = "Compare", .FilterBuilder_Value = "Value"}
        fb.Columns.Add(New DataGridViewComboBoxColumn With {.Name = "AndOr"})
        fb.Columns.Add(New DataGridViewComboBoxColumn With {.Name = "FieldName"})
        fb.Columns.Add(New DataGridViewComboBoxColumn With {.Name = "Compare"})
        fb.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "Value"})
        fb.InitColumns()
        Assert.Equal({"Наименование", "Ед. изм."}, DirectCast(fb.Columns("FieldName"), DataGridViewComboBoxColumn).Items.Cast(Of String)())

        fb.Rows.Add(Nothing, "Наименование", "содержит", "Кирпич")
        fb.Rows.Add("И", "Ед. изм.", "не равно", "шт")
        fb.Rows.Add("Или", "Ед. изм.", Nothing, "м3")
        Assert.Equal("1=1 And [Name] like '%Кирпич%' And [Unit] <> 'шт' Or [Unit] = 'м3'", fb.Filter)
        fb.ApplyFilter()
        Assert.Equal({"Бетон", "Кирпич облицовочный"}, t.DefaultView.Cast(Of DataRowView)().Select(Function(r) CStr(r("Name"))).OrderBy(Function(s) s))
        fb.ClearFilter()
        Assert.Equal(3, t.DefaultView.Count)

        t.Rows.Add("Цемент в'яжучий", "т")
        fb.Rows.Clear()
        fb.Rows.Add(Nothing, "Наименование", "содержит", "в'яж")
        t.DefaultView.RowFilter = fb.Filter
        Assert.Equal({"Цемент в'яжучий"}, t.DefaultView.Cast(Of DataRowView)().Select(Function(r) CStr(r("Name"))))
    End Sub

    <Fact>
    Public Sub NumberBoxReadsEitherSeparatorAndWritesPlacesBySize()
        Dim saved As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ru-RU")
        Try
            Dim box As New NumberBox
            box.Text = " 12.5 "
            Assert.Equal(12.5D, box.GetValue())
            box.Text = "0,25"
            Assert.Equal(0.25D, box.GetValue())
            box.Text = ""
            Assert.Equal(0D, box.GetValue())
            box.SetValue(1234.5678D)
            Assert.Equal("1234,57", box.Text)
            box.SetValue(0.005D)
            Assert.Equal("0,0050", box.Text)
            Assert.Equal(2, NumberBox.GetPrecision(0.00000001D))
        Finally
            Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub PrintfFillsPlaceholdersInOrderAndCleanNumberTakesTheFirstNumber()
        Assert.Equal("Шаблоны программы не найдены в папке T", Misc.Printf("Шаблоны (%) не найдены (%)", "программы", "в папке T"))
        Assert.Equal(" 12 345,5", Misc.CleanNumber("Итого 12 345,5 ч"))
        Assert.Equal("0", Misc.CleanNumber("нет"))
    End Sub

    <Fact>
    Public Sub FormsAndPanelsLoadTheirEmbeddedResources()
        Assert.Equal("Выполнение", New ProgressInfo.ProgressReporter().workName)
        Using progress As New ExecutionProgress
            Assert.Equal("Выполнение", progress.Text)
        End Using
        Using panel As New FilterControlPanel
            Dim buttons = panel.Controls(0).Controls.Cast(Of Button)().ToList()
            Assert.Equal(5, buttons.Count)
            Assert.All(buttons, Sub(b) Assert.NotNull(b.Image))
        End Using
        Using panel As New ApplyFilterControlPanel
            Assert.All(panel.Controls(0).Controls.Cast(Of Button)(), Sub(b) Assert.NotNull(b.Image))
        End Using
    End Sub

End Class
