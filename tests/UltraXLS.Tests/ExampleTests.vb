Imports System.Text.RegularExpressions

''' <summary>The UltraXLS example, which shows the library's admin controls, each in a window.</summary>
Public Class ExampleTests

    ''' <summary>Run unattended, as with --open-each, every control of the example opens and closes.</summary>
    <Fact>
    Public Sub EveryAdminControlOfTheExampleOpens()
        Dim output As New StringWriter
        Dim console = System.Console.Out
        System.Console.SetOut(output)
        Dim start As New UltraXLS.Example.StartForm(True)
        Try
            start.ShowDialog()
        Finally
            System.Console.SetOut(console)
        End Try

        Dim text = output.ToString()
        Assert.Equal(0, start.Failures)
        Dim count = Regex.Match(text, "(\d+) of \1 opened")
        Assert.True(count.Success, text)
        Assert.InRange(CInt(count.Groups(1).Value), 1, Integer.MaxValue)
        Assert.Equal(CInt(count.Groups(1).Value), Regex.Matches(text, "^opened ", RegexOptions.Multiline).Count)
    End Sub

    ''' <summary>In the periods list, a row's delete cell removes that row, also where two periods share their label.</summary>
    <Fact>
    Public Sub DeletingAPeriodRemovesTheClickedRowOfTwoWithOneLabel()
        Using window As New Windows.Forms.Form, periods As New UltraXLS.PeriodManagerControl
            window.Controls.Add(periods)
            window.Show()
            Dim find = Function(name As String) periods.Controls.Find(name, True)(0)
            CType(find("nudPeriodCount"), Windows.Forms.NumericUpDown).Value = 1
            CType(find("bCreateBulk"), Windows.Forms.Button).PerformClick()
            CType(find("nudFirstPeriodId"), Windows.Forms.NumericUpDown).Value = 1
            CType(find("bCreateBulk"), Windows.Forms.Button).PerformClick()
            Dim grid = CType(find("dgvPeriod"), Windows.Forms.DataGridView)
            Dim first = grid.Rows(0).DataBoundItem

            grid.CurrentCell = grid.Rows(1).Cells("colDel")
            GetType(Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})

            Assert.Equal(1, grid.Rows.Count)
            Assert.Same(first, grid.Rows(0).DataBoundItem)
        End Using
    End Sub

    ''' <summary>A table made parent-child keeps one Code field, the standard one, however many of its fields were named Code.</summary>
    <Fact>
    Public Sub ParentChildTableKeepsOneCodeField()
        Using window As New Windows.Forms.Form, editor As New UltraXLS.TableEditorControl
            window.Controls.Add(editor)
            window.Show()
            editor.Init()
            Dim find = Function(name As String) editor.Controls.Find(name, True)(0)
            CType(find("bAdd"), Windows.Forms.Button).PerformClick()
            CType(find("bAdd"), Windows.Forms.Button).PerformClick()
            Dim grid = CType(find("dgvTableFieldList"), Windows.Forms.DataGridView)
            Dim fields = Function() grid.Rows.Cast(Of Windows.Forms.DataGridViewRow).Select(Function(r) CType(r.DataBoundItem, UltraXLS.XlsMetadataFields)).ToList()
            For Each field In fields()
                field.Field = "Code"
            Next

            CType(find("cbParentChild"), Windows.Forms.CheckBox).Checked = True

            Dim codes = fields().Where(Function(f) f.Field = "Code").ToList()
            Assert.Equal(1, codes.Count)
            Assert.Equal("Код", codes(0).AliasField)
        End Using
    End Sub

    ''' <summary>Saving a scheme opened for editing that has no time-scale part keeps its setting id and names no new scheme.</summary>
    <Fact>
    Public Sub SavingAnEditedSchemeWithoutTimeScaleKeepsItsSettingId()
        Dim named As New List(Of String)
        Using window As New Windows.Forms.Form, editor = SchemeEditor(window, New UltraXLS.XlsScheme With {.Id = 5, .SettingId = 7, .SchemeClass = "View"}, named)
            Dim scheme = CType(GetType(UltraXLS.SchemeEditorControl).GetField("_scheme", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(editor), UltraXLS.XlsScheme)
            CType(editor.Controls.Find("ToolStrip1", True)(0), Windows.Forms.ToolStrip).Items("tsbSave").PerformClick()

            Assert.Equal(7, scheme.SettingId)
            Assert.Empty(named)
        End Using
    End Sub

    ''' <summary>
    ''' After a time-scale scheme's save, the view script that the next save runs for the scheme
    ''' itself is still its own, not its time-scale part's.
    ''' </summary>
    <Fact>
    Public Sub TimeScaleSchemeSaveLeavesTheSchemeItsOwnViewScript()
        Using window As New Windows.Forms.Form, editor = SchemeEditor(window, New UltraXLS.XlsScheme With {.Id = 5, .SettingId = 7, .SchemeClass = "View", .CompositeClass = "TS"}, New List(Of String))
            Dim find = Function(name As String) editor.Controls.Find(name, True)(0)
            CType(find("sfcTS"), UltraXLS.SchemeFieldControl).SchemeTable = New UltraXLS.XlsMetadataTable With {.Id = 2, .ViewName = "OrderDays"}
            CType(find("sfcTS"), UltraXLS.SchemeFieldControl).SchemeFieldList.Add(New UltraXLS.XlsSchemeFields With {.FieldName = "Work"})
            Dim dates As New ComponentModel.BindingList(Of UltraXLS.XlsMetadataFields) From {
                New UltraXLS.XlsMetadataFields With {.Id = 1, .Field = "Start", .Type = "DATETIME"},
                New UltraXLS.XlsMetadataFields With {.Id = 2, .Field = "Finish", .Type = "DATETIME"}}
            CType(find("ts"), UltraXLS.TimeScale).Init(New UltraXLS.XlsSettingsTS, dates)
            CType(find("cbTimeScale"), Windows.Forms.CheckBox).Checked = True
            CType(find("ToolStrip1"), Windows.Forms.ToolStrip).Items("tsbSave").PerformClick()

            CType(find("rbTrigger"), Windows.Forms.RadioButton).Checked = True
            CType(find("rbView"), Windows.Forms.RadioButton).Checked = True
            Dim script = find("rtbScript").Text
            Assert.Contains("Orders", script)
            Assert.DoesNotContain("TimeScale", script)
        End Using
    End Sub

    ''' <summary>A scheme editor in a window with the scheme Orders, a table and one field of it; the names of new schemes go to named.</summary>
    Private Shared Function SchemeEditor(window As Windows.Forms.Form, scheme As UltraXLS.XlsScheme, named As List(Of String)) As UltraXLS.SchemeEditorControl
        Dim editor As New UltraXLS.SchemeEditorControl
        window.Controls.Add(editor)
        window.Show()
        editor.SetSchemeNewName = Sub(name) named.Add(name)
        editor.UpdateSchemeList = Sub()
                                  End Sub
        scheme.SchemeName = "Orders"
        GetType(UltraXLS.SchemeEditorControl).GetField("_scheme", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(editor, scheme)
        editor.Controls.Find("tbSchemeName", True)(0).Text = "Orders"
        Dim fields = CType(editor.Controls.Find("sfcScheme", True)(0), UltraXLS.SchemeFieldControl)
        fields.SchemeTable = New UltraXLS.XlsMetadataTable With {.Id = 1, .ViewName = "Orders"}
        fields.SchemeFieldList.Add(New UltraXLS.XlsSchemeFields With {.FieldName = "Amount"})
        Return editor
    End Function

End Class
