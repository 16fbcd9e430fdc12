Imports System.Windows.Forms
Imports ConstructionProject
Imports DocumentFormat.OpenXml.Packaging
Imports OX = DocumentFormat.OpenXml.Spreadsheet

''' <summary>
''' The exchange-schema editor ("Создать схему" in the schema list of the Excel export): the schema
''' it saves is listed, an export with it writes the chosen fields and an import reads them back.
''' </summary>
Public Class SchemaEditorTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "SchemaEditorTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly saved As New Dictionary(Of String, String)

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
        ' No schema yet, and an open period; the user's own files are put back afterwards.
        For Each kept In {(SM.ExcelSchemasPath, "<Schemas></Schemas>"), (SM.TimesheetPeriodsFile, "<Periods><Periods><Guid>" & Guid.NewGuid().ToString() & "</Guid><PeriodLabel>1</PeriodLabel>" &
                $"<StartDate>{Date.Today.AddDays(-10):s}</StartDate><EndDate>{Date.Today.AddDays(20):s}</EndDate><Closed>false</Closed></Periods></Periods>")}
            saved(kept.Item1) = If(File.Exists(kept.Item1), File.ReadAllText(kept.Item1), Nothing)
            File.WriteAllText(kept.Item1, kept.Item2)
        Next
        BulkOfPeriods.Reload()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        For Each kept In saved
            If kept.Value Is Nothing Then File.Delete(kept.Key) Else File.WriteAllText(kept.Key, kept.Value)
        Next
        BulkOfPeriods.Reload()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' The user creates a schema with Name, Text1 (alias "Section") and Text2 and Text3 (no alias:
    ''' they keep their names; Text3 with the formula "[Text2]&[Duration]"), exports the example project
    ''' with it (Text3's cells hold the formula, the task's duration standing for Duration, no field of it), changes a task's Section in the workbook and imports
    ''' it: the task takes the value.
    ''' </summary>
    <Fact>
    Public Sub CreatedSchemaExportsAndImportsItsChosenFields()
        OpenExample(dir)
        App.ActiveProject.CurrentDate = Date.Today
        Dim listed As New List(Of String)
        ' "Создать схему" in the schema list; then the list again: the schema is there, is opened
        ' in the editor and saved as it is ("Изменить схему"), and the export uses it.
        Dim seen = Run("Excel_ExportToFile",
            Sub(f)
                If TypeOf f Is SelectSchema Then
                    CType(f, SelectSchema).tsbCreateSchema.PerformClick()
                    f.Close()
                Else
                    Answer(f, Nothing)
                End If
            End Sub)
        Dim target = Path.Combine(dir, "out.xlsx")
        seen.AddRange(Run("Excel_ExportToFile",
            Sub(f)
                If TypeOf f Is SelectSchema Then
                    With ClickExchangeForm(f)
                        listed.AddRange(.dgvShemas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("ID").Value)))
                        .tsbEditSchema.PerformClick()
                        .tsbSendSchema.PerformClick()
                    End With
                Else
                    Answer(f, target)
                End If
            End Sub))
        Assert.True(listed.Count = 1 AndAlso listed(0).EndsWith("1"), String.Join("; ", seen))
        Dim written = Directory.GetFiles(dir, "*.xlsx").Single()
        Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(written, True)
            Dim strings = pkg.WorkbookPart.SharedStringTablePart.SharedStringTable
            Dim cells = pkg.WorkbookPart.WorksheetParts.Single().Worksheet.Descendants(Of OX.Cell)().ToList()
            Dim textOf = Function(c As OX.Cell) If(c.DataType Is Nothing, c.CellValue?.Text, strings.ChildElements(CInt(c.CellValue.Text)).InnerText)
            Assert.Superset(New HashSet(Of String) From {"Section", "Text2", "Text3"}, New HashSet(Of String)(cells.Select(textOf)))
            Dim cell = cells.Single(Function(c) textOf(c) = "Earthworks")
            ' Text3's cell in that row holds the formula: Text2's cell of the row and the task's duration.
            Dim column = Function(title As String) cells.Last(Function(h) textOf(h) = title).CellReference.Value.TrimEnd("0123456789".ToCharArray())
            Dim row = cell.CellReference.Value.Substring(column("Section").Length)
            Assert.Equal(column("Text2") & row & "&""3 days""", cells.Single(Function(c) c.CellReference.Value = column("Text3") & row).CellFormula?.Text)
            strings.AppendChild(New OX.SharedStringItem(New OX.Text("Ground")))
            cell.DataType = OX.CellValues.SharedString
            cell.CellValue = New OX.CellValue(CStr(strings.ChildElements.Count - 1))
        End Using

        seen.AddRange(Run("Excel_ImportFromFile",
            Sub(f)
                If TypeOf f Is SelectSchema Then ClickExchangeForm(f).tsbSendSchema.PerformClick() Else Answer(f, written)
            End Sub))

        Assert.True("Ground" = CStr(App.ActiveProject.Tasks.Item(2).Text1), String.Join("; ", seen))
    End Sub

    ''' <summary>
    ''' A report package whose report has a Power BI template and no Excel template, imported in the
    ''' reports list ("Импорт"), brings its template into the template folder.
    ''' </summary>
    <Fact>
    Public Sub ImportedReportBringsItsPowerBITemplate()
        OpenExample(dir)
        Dim package = Path.Combine(dir, "report.zip"), template = SM.SchemaTemplateFolder & "\report.pbit"
        Using sample = Ionic.Zip.ZipFile.Read(DALREBEX_Help.GetHelpPath(ConstructionProject.My.Resources.strings.CP_SampleReports_for_usual_project)),
              schemas As New StreamReader(sample("ExcelSchemas.xml").OpenReader()), zip As New Ionic.Zip.ZipFile()
            zip.AddEntry("ExcelSchemas.xml", schemas.ReadToEnd().Replace("</Entity>", "<TemplatePWBI useTemplatePWBI=""True"" path=""report.pbit"" /></Entity>"))
            zip.AddEntry("report.pbit", "template")
            zip.Save(package)
        End Using
        Try
            Run("RPT_Main", Sub(f)
                                If TypeOf f Is SelectReportSchema Then CType(f, SelectReportSchema).tsbImport.PerformClick()
                                If FileDialogOf(f) IsNot Nothing Then ChooseFile(f, package) Else f.Close()
                            End Sub)

            Assert.Equal("template", File.ReadAllText(template))
        Finally
            File.Delete(template)
        End Try
    End Sub

    ''' <summary>The user's part in the other windows: the editor's fields, the file, OK to messages and the import preview.</summary>
    Private Shared Sub Answer(f As Form, fileName As String)
        If TypeOf f Is CreateExcelSchema Then
            ' The fields tab: Name, Text1 and the alias-less Text2 and Text3 are picked (again, when editing: they stay once) and added.
            With CType(f, CreateExcelSchema)
                .TabControl1.SelectedTab = .TabControl1.TabPages.Cast(Of TabPage)().Single(Function(p) p.Contains(.fieldsGridView))
                For Each row As DataGridViewRow In .fieldsGridView.Rows
                    row.Cells(0).Selected = {"Name", "Text1", "Text2", "Text3"}.Contains(CStr(row.Cells("FieldName").Value))
                Next
                .addFieldButton.PerformClick()
                ' Text3 gets the formula "[Text2]&[Duration]" through "Формула...".
                .selectedFieldsGridView.CurrentCell = .selectedFieldsGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("selectedFieldName").Value) = "Text3").Cells(0)
                .bFormulaEditor.PerformClick()
            End With
            Try
                Click(f, "OK_Button")
            Finally
                If f.DialogResult <> DialogResult.OK Then f.Close() ' a failing OK then fails the test instead of leaving the editor open
            End Try
        ElseIf TypeOf f Is FormulaEditor Then
            With CType(f, FormulaEditor)
                .formulaText.Clear()
                For Each name In {"Text2", "Duration"}
                    If .formulaText.Text <> "" Then .formulaText.AppendText("&")
                    .fieldList.SelectedIndex = .fieldsView.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CStr(r("Name")) = name)
                    .addFieldButton.PerformClick()
                Next
            End With
            Click(f, "OKButton")
        Else
            ExcelImportTests.Answer(fileName)(f)
        End If
    End Sub
End Class
