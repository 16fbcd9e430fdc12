Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Spreadsheet
Imports DocumentFormat.OpenXml.Packaging

Namespace ExcelDocument
Partial Public Class OpenXmlCreator

    ''' <summary>
    ''' Creates the file at path with one empty worksheet per model sheet (in model order), then
    ''' writes the model into it. An existing file is replaced.
    ''' </summary>
    Private Sub writeXml(ByVal path As String)
        Using document As SpreadsheetDocument = SpreadsheetDocument.Create(path, SpreadsheetDocumentType.Workbook)
            Dim workbookPart As WorkbookPart = document.AddWorkbookPart()
            workbookPart.Workbook = New Workbook()
            Dim sheets As Sheets = workbookPart.Workbook.AppendChild(New Sheets())
            Dim sheetId As UInteger = 1
            For Each excelSheet As XSheet In excelDoc.WorkBook.Sheets
                Dim worksheetPart As WorksheetPart = workbookPart.AddNewPart(Of WorksheetPart)()
                worksheetPart.Worksheet = New Worksheet(New SheetData())
                sheets.Append(New Sheet() With {.Id = workbookPart.GetIdOfPart(worksheetPart), .SheetId = sheetId, .Name = excelSheet.Name})
                sheetId += 1UI
            Next
            writeXmlInto(document)
            ' A new file also gets what writeXmlInto leaves out: the conditional formats' styles,
            ' the autofilter (when the sheet set one), the conditional formats and the data
            ' validations, appended after sheetData in the schema's order.
            For Each sheet As Sheet In sheets.Elements(Of Sheet)()
                Dim excelSheet As XSheet = excelDoc.WorkBook.Sheets(sheet.Name.Value)
                Dim ws As Worksheet = CType(workbookPart.GetPartById(sheet.Id), WorksheetPart).Worksheet
                writeCFStyles(workbookPart.WorkbookStylesPart, excelSheet)
                If excelSheet.autoFilterRef.xMax > 0 AndAlso excelSheet.autoFilterRef.yMax > 0 Then AddAutoFilter(ws, excelSheet)
                writeConditionalFormattings(ws, excelSheet)
                writeDataValidations(ws, excelSheet)
            Next
            workbookPart.Workbook.Save()
        End Using
    End Sub

    ''' <summary>An ARGB colour from the model's "#RRGGBB" (or already ARGB) text; Nothing for none.</summary>
    Private Shared Function toArgb(ByVal color As String) As HexBinaryValue
        If String.IsNullOrEmpty(color) Then Return Nothing
        Dim hex As String = color.TrimStart("#"c).ToUpperInvariant()
        If hex.Length = 6 Then hex = "FF" & hex
        Return New HexBinaryValue(hex)
    End Function

    Private Shared Function indexOfEqual(ByVal parent As OpenXmlElement, ByVal element As OpenXmlElement) As Integer
        Dim i As Integer = 0
        For Each child As OpenXmlElement In parent.ChildElements
            If child.OuterXml = element.OuterXml Then Return i
            i += 1
        Next
        Return -1
    End Function

    ''' <summary>The index of an element equal to element among the children of parent, appending it when there is none.</summary>
    Private Shared Function getOrAppend(ByVal parent As OpenXmlElement, ByVal element As OpenXmlElement) As Integer
        Dim i As Integer = indexOfEqual(parent, element)
        If i >= 0 Then Return i
        parent.Append(element)
        Return parent.ChildElements.Count - 1
    End Function

    Private Shared Function makeFont(ByVal font As XFont) As Font
        Dim f As New Font()
        If font Is Nothing Then
            f.Bold = New Bold() With {.Val = False}
            Return f
        End If
        f.Bold = New Bold() With {.Val = font.Bold}
        If font.Size > 0 Then f.FontSize = New FontSize() With {.Val = font.Size}
        If font.Color <> "" Then f.Color = New Color() With {.Rgb = toArgb(font.Color)}
        Return f
    End Function

    Private Shared Function makeFill(ByVal interior As XInterior) As Fill
        Dim pattern As New PatternFill()
        If interior Is Nothing OrElse interior.Color = "" Then
            pattern.PatternType = PatternValues.None
        Else
            Dim value As PatternValues = PatternValues.Solid
            If Not [Enum].TryParse(interior.Pattern, True, value) Then value = PatternValues.Solid
            pattern.PatternType = value
            pattern.ForegroundColor = New ForegroundColor() With {.Rgb = toArgb(interior.Color)}
            pattern.BackgroundColor = New BackgroundColor() With {.Rgb = toArgb(interior.Color)}
        End If
        Return New Fill(pattern)
    End Function

    Private Shared Function makeBorder(ByVal borders As List(Of XBorder)) As Border
        Dim b As New Border(New LeftBorder(), New RightBorder(), New TopBorder(), New BottomBorder(), New DiagonalBorder())
        If borders Is Nothing Then Return b
        For Each xb As XBorder In borders
            Dim style As BorderStyleValues = If(xb.Weight >= 3, BorderStyleValues.Thick, If(xb.Weight = 2, BorderStyleValues.Medium, BorderStyleValues.Thin))
            If xb.LineStyle = "Dash" Then style = BorderStyleValues.Dashed
            If xb.LineStyle = "Dot" Then style = BorderStyleValues.Dotted
            Dim props As BorderPropertiesType
            Select Case xb.Position
                Case "Left" : props = b.LeftBorder
                Case "Right" : props = b.RightBorder
                Case "Top" : props = b.TopBorder
                Case "Bottom" : props = b.BottomBorder
                Case Else : Continue For
            End Select
            props.Style = style
            props.Color = New Color() With {.Rgb = toArgb(xb.Color)}
        Next
        Return b
    End Function

    ''' <summary>The number format id of a format code: a built-in id, one already in the file, or a new one from 164 up.</summary>
    Private Function getOrCreateNumberFormat(ByVal code As String, ByVal stylesheet As Stylesheet) As UInteger
        code = covertFormatCode(code)
        If code = "" OrElse code = "General" Then Return 0UI
        For Each pair In builtinFormats
            If pair.Value = code Then Return CUInt(pair.Key)
        Next
        If stylesheet.NumberingFormats Is Nothing Then stylesheet.NumberingFormats = New NumberingFormats()
        Dim maxId As UInteger = 163UI
        For Each nf As NumberingFormat In stylesheet.NumberingFormats
            If nf.FormatCode IsNot Nothing AndAlso nf.FormatCode.Value = code Then Return nf.NumberFormatId.Value
            If nf.NumberFormatId.Value > maxId Then maxId = nf.NumberFormatId.Value
        Next
        stylesheet.NumberingFormats.Append(New NumberingFormat() With {.NumberFormatId = maxId + 1UI, .FormatCode = code})
        stylesheet.NumberingFormats.Count = CUInt(stylesheet.NumberingFormats.ChildElements.Count)
        Return maxId + 1UI
    End Function

    Private Shared Function makeAlignment(ByVal alignment As XAlignment) As Alignment
        Dim a As New Alignment()
        Dim h As HorizontalAlignmentValues
        If [Enum].TryParse(alignment.Horizontal, True, h) Then a.Horizontal = h
        Select Case alignment.Vertical
            Case "Top" : a.Vertical = VerticalAlignmentValues.Top
            Case "Bottom" : a.Vertical = VerticalAlignmentValues.Bottom
            Case "Justify", "JustifyDistributed" : a.Vertical = VerticalAlignmentValues.Justify
            Case "Distributed" : a.Vertical = VerticalAlignmentValues.Distributed
            Case Else : a.Vertical = VerticalAlignmentValues.Center
        End Select
        If alignment.WrapText Then a.WrapText = True
        Return a
    End Function

    ''' <summary>
    ''' The cellXfs index of the model style: its font, fill, border and number format are found or
    ''' added in the stylesheet, and an equal cell format is reused.
    ''' </summary>
    Private Function getOrCreateStyle(ByVal style As XCellStyle, ByVal stylesheet As Stylesheet) As Integer
        If stylesheet.Borders.ChildElements.Count = 0 Then stylesheet.Borders.Append(makeBorder(Nothing))
        Dim xf As New CellFormat() With {
            .FontId = CUInt(getOrAppend(stylesheet.Fonts, makeFont(style.Font))),
            .FillId = CUInt(getOrAppend(stylesheet.Fills, makeFill(style.Interior))),
            .BorderId = CUInt(getOrAppend(stylesheet.Borders, makeBorder(style.Borders))),
            .NumberFormatId = getOrCreateNumberFormat(style.NumberFormat, stylesheet),
            .ApplyFont = True, .ApplyFill = True, .ApplyBorder = True, .ApplyNumberFormat = True}
        If style.Alignment IsNot Nothing Then
            xf.Append(makeAlignment(style.Alignment))
            xf.ApplyAlignment = True
        End If
        xf.Append(New Protection() With {.Locked = style.Protection})
        xf.ApplyProtection = True
        Dim index As Integer = getOrAppend(stylesheet.CellFormats, xf)
        stylesheet.Fonts.Count = CUInt(stylesheet.Fonts.ChildElements.Count)
        stylesheet.Fills.Count = CUInt(stylesheet.Fills.ChildElements.Count)
        stylesheet.Borders.Count = CUInt(stylesheet.Borders.ChildElements.Count)
        stylesheet.CellFormats.Count = CUInt(stylesheet.CellFormats.ChildElements.Count)
        Return index
    End Function

    ''' <summary>
    ''' Appends the differential format (dxf) a conditional formatting rule refers to: font, fill and
    ''' number format of the model style. Returns its index.
    ''' </summary>
    Private Function getOrCreateDifferentialFormat(ByVal style As XCellStyle, ByVal stylesheet As Stylesheet) As Integer
        If stylesheet.DifferentialFormats Is Nothing Then stylesheet.DifferentialFormats = New DifferentialFormats()
        Dim dxf As New DifferentialFormat()
        If style.Font IsNot Nothing Then dxf.Append(makeFont(style.Font))
        If style.NumberFormat <> "" Then
            Dim id As UInteger = getOrCreateNumberFormat(style.NumberFormat, stylesheet)
            dxf.Append(New NumberingFormat() With {.NumberFormatId = id, .FormatCode = covertFormatCode(style.NumberFormat)})
        End If
        If style.Interior IsNot Nothing AndAlso style.Interior.Color <> "" Then
            ' In a dxf the fill colour of a solid pattern is the background colour.
            dxf.Append(New Fill(New PatternFill(New BackgroundColor() With {.Rgb = toArgb(style.Interior.Color)}) With {.PatternType = PatternValues.Solid}))
        End If
        stylesheet.DifferentialFormats.Append(dxf)
        stylesheet.DifferentialFormats.Count = CUInt(stylesheet.DifferentialFormats.ChildElements.Count)
        Return stylesheet.DifferentialFormats.ChildElements.Count - 1
    End Function
End Class
End Namespace
