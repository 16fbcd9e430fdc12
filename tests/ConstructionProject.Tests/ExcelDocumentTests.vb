Imports ConstructionProject.ExcelDocument
Imports DocumentFormat.OpenXml.Packaging
Imports OX = DocumentFormat.OpenXml.Spreadsheet

''' <summary>
''' Excel-document building: the model the report forms fill (styles, cells, names, formulas,
''' frozen panes, autofilter, conditional formats) written as a workbook and read back.
''' </summary>
Public Class ExcelDocumentTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "xdoc" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>A one-sheet report like TaskForm's: a header, a number, a date and a formula below the number.</summary>
    Private Shared Function BuildReport() As ExcelDoc
        Dim doc As New ExcelDoc With {.WorkBook = New ExcelBook()}
        doc.WorkBook.Styles.Add("s1", New XCellStyle("s1", "", New XAlignment("Top", True, "Center"), New XInterior("#FFCC00", "Solid"), True, "0.00", New XFont(True, "#FF0000", 12)))
        doc.WorkBook.Styles.Add("d1", New XCellStyle("d1", "", Nothing, Nothing, False, "dd.mm.yyyy", Nothing))
        doc.WorkBook.DocumentProperties.Add("Category", New XDocProperty("Category", "Schema1"))
        Dim sh As New XSheet("Tasks")
        sh.AddCell(New XCell(New Coordinates(1, 1), "Name", "String", "s1"))
        sh.AddCell(New XCell(New Coordinates(2, 1), 12.5, "Number", "s1"))
        sh.AddCell(New XCell(New Coordinates(3, 1), New Date(2024, 3, 5), "DateTime", "d1"))
        sh.AddCell(New XCell(New Coordinates(2, 2), Nothing, "Number", "s1") With {.Formula = "=R[-1]C[0]*2"})
        sh.frozenPaneCoors = New Coordinates(1, 1)
        sh.autoFilterRef = New Range(1, 1, 3, 2)
        Dim total As New NamedRange("Total")
        total.AddPart(New CellsRange("Tasks", New Coordinates(2, 1), New Coordinates(2, 2)))
        sh.NamedRanges.Add(total)
        Dim cf As New CFMarkFactIfCommentFilled(New Dictionary(Of Integer, XCellStyle))
        cf.Init(2)
        cf.AddRefCell(New Coordinates(1, 1))
        sh.conditionalFormattings.Add(0, cf)
        doc.WorkBook.Sheets.Add(sh.Name, sh)
        Return doc
    End Function

    <Fact>
    Public Sub OpenXmlWorkbookKeepsValuesStylesNamesAndSheetSettings()
        Dim file As String = Path.Combine(dir, "report.xlsx")
        BuildReport().Save(file)

        Dim back As ExcelDoc = New ExcelDoc().Load(file)
        Dim sh As XSheet = back.WorkBook.Sheets("Tasks")
        Assert.Equal("Name", sh.GetCell(1, 1).Value)
        Assert.Equal("Number", sh.GetCell(1, 2).DataType)
        Assert.Equal(12.5, CDbl(sh.GetCell(1, 2).Value))
        Assert.Equal("DateTime", sh.GetCell(1, 3).DataType)
        Assert.Equal(New Date(2024, 3, 5), CDate(sh.GetCell(1, 3).Value))
        ' The R1C1 formula is written relative to its own cell.
        Assert.Equal("B1*2", sh.GetCell(2, 2).Formula)
        Dim style As XCellStyle = back.WorkBook.Styles(sh.GetCell(1, 2).StyleId)
        Assert.Equal("0.00", style.NumberFormat)
        Assert.True(style.Font.Bold)
        Assert.Equal("FFFFCC00", style.Interior.Color)
        Assert.Equal("Schema1", back.WorkBook.DocumentProperties("Category").Value)
        Dim total As NamedRange = back.WorkBook.NamedRanges("Total")
        Assert.Equal(New Coordinates(2, 2), total.Parts.Single().BottomRight)

        Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(file, False)
            Dim ws As OX.Worksheet = pkg.WorkbookPart.WorksheetParts.Single().Worksheet
            Assert.Equal("B2", ws.Descendants(Of OX.Pane)().Single().TopLeftCell.Value)
            Assert.Equal("A1:C2", ws.Elements(Of OX.AutoFilter)().Single().Reference.Value)
            Dim rule As OX.ConditionalFormattingRule = ws.Descendants(Of OX.ConditionalFormattingRule)().Single()
            Assert.Equal("C1<>""""", rule.Elements(Of OX.Formula)().Single().Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavingIntoATemplateReplacesModelCellsAndKeepsTheRest()
        Dim file As String = Path.Combine(dir, "template.xlsx")
        Dim template As ExcelDoc = BuildReport()
        template.WorkBook.Sheets("Tasks").AddCell(New XCell(New Coordinates(1, 5), "keep", "String", "s1"))
        template.Save(file)

        Dim doc As New ExcelDoc With {.WorkBook = New ExcelBook()}
        Dim sh As New XSheet("TASKS")
        sh.AddCell(New XCell(New Coordinates(1, 1), "new"))
        doc.WorkBook.Sheets.Add(sh.Name, sh)
        doc.WorkBook.Sheets.Add("Other", New XSheet("Other"))
        doc.SaveTo(file)

        Dim back As ExcelDoc = New ExcelDoc().Load(file)
        ' Sheets match by name ignoring case; a model sheet the template lacks is not added.
        Assert.Equal(1, back.WorkBook.Sheets.Count)
        Dim tasks As XSheet = back.WorkBook.Sheets("Tasks")
        Assert.Equal("new", tasks.GetCell(1, 1).Value)
        Assert.Equal("keep", tasks.GetCell(5, 1).Value)
        Assert.Equal(12.5, CDbl(tasks.GetCell(1, 2).Value))
        ' With no properties in the model, the template's properties stay.
        Assert.Equal("Schema1", back.WorkBook.DocumentProperties("Category").Value)
    End Sub

    <Fact>
    Public Sub SpreadsheetXmlRoundTripAndTheWriterChosenByExtension()
        Dim file As String = Path.Combine(dir, "report.xml")
        BuildReport().Save(file)
        Dim back As ExcelDoc = New ExcelDoc().Load(file)
        Dim sh As XSheet = back.WorkBook.Sheets("Tasks")
        Assert.Equal("Name", sh.GetCell(1, 1).Value)
        Assert.Equal(12.5, CDbl(sh.GetCell(1, 2).Value))
        Assert.Equal(New Date(2024, 3, 5), CDate(sh.GetCell(1, 3).Value))
        Assert.Equal("s1", sh.GetCell(1, 2).StyleId)
        Assert.Equal("#FFCC00", back.WorkBook.Styles("s1").Interior.Color)
        Assert.Equal("Schema1", back.WorkBook.DocumentProperties("Category").Value)

        ' The extension is matched case-sensitively: an upper-case one writes nothing and reads nothing.
        Dim upper As String = Path.Combine(dir, "report.XLSX")
        BuildReport().Save(upper)
        Assert.False(IO.File.Exists(upper))
        Assert.Null(New ExcelDoc().Load(Path.Combine(dir, "report.csv")))
    End Sub

    <Fact>
    Public Sub ConditionalFormatRangesGrowByAdjacentCellsOnly()
        Dim cf As New CFMarkFactIfCommentFilled(New Dictionary(Of Integer, XCellStyle))
        cf.AddRefCell(New Coordinates(2, 5))
        cf.AddRefCell(New Coordinates(3, 5))
        cf.AddRefCell(New Coordinates(4, 5))
        cf.AddRefCell(New Coordinates(2, 6))
        cf.AddRefCell(New Coordinates(9, 9))

        Assert.Equal({"R5C2:R6C4", "R9C9"}, cf.SequenceOfReferences.ToArray())
    End Sub
End Class
