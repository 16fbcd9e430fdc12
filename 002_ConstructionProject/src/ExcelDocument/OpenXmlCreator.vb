' Converts between the in-memory ExcelDoc model and .xlsx spreadsheet parts through the Open XML
' SDK, in both directions. Save and SaveToExisting put the ExcelDoc into the shared excelDoc field
' first, and writeXmlInto then reads that field. It updates calculation settings, custom
' properties, styles, defined names, columns, rows and cells in an already opened document,
' matching model sheets to file sheets by name. Load calls readXml, which replaces the field with
' a model rebuilt from a file, keying styles by their position in cellXfs. Formulas and references
' are kept as R1C1 text in the model: toA1Formula turns them into A1 form on writing, and
' absoluteA1toR1C1 turns cell references back into R1C1 on reading.
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Spreadsheet
Imports DocumentFormat.OpenXml.CustomProperties
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.VariantTypes
Imports System.IO
Imports System.Text.RegularExpressions

Namespace ExcelDocument
''' <summary>
''' [OpenXml 2010(*.xlsx)]
''' Windows Office 2010, Version 14.0.7216.5000 (32 
'''Microsoft Visual Studio 2010, Version 10.0.30319.1 
'''</summary>
Partial Public Class OpenXmlCreator
    ''' <summary>
    ''' Model sizes are this many times the file's sizes. readXml multiplies column widths and row
    ''' heights by it, and fillColumn divides column widths by it, so a file width of 12 becomes 60
    ''' in the model and 12 again when written.
    ''' </summary>
    Private Const sizeRatio As Double = 5#

#Region "Create File"
    ''' <summary>
    ''' сохранили в новый файл и перезаписали существующий
    ''' </summary>
    ''' 
    Private Sub writeXmlInto(ByVal spreadsheetDocument As SpreadsheetDocument)
        ' With no document there is nothing to update, so the method returns without touching any
        ' part.
        If spreadsheetDocument Is Nothing Then Exit Sub
        'получаем почему то не тот лист
        Dim workbookPart As DocumentFormat.OpenXml.Packaging.WorkbookPart = Nothing
        ' Only the first WorkbookPart is used. After Exit For the loop variable keeps that part;
        ' when the package has none, it stays Nothing and the next check ends the method.
        For Each workbookPart In spreadsheetDocument.GetPartsOfType(Of DocumentFormat.OpenXml.Packaging.WorkbookPart)()
            Exit For
        Next
        If workbookPart Is Nothing Then Exit Sub
        Dim workbook As DocumentFormat.OpenXml.Spreadsheet.Workbook = workbookPart.Workbook

        ' Formulas are written below with no cached results, so the workbook is flagged for a full
        ' recalculation when it is opened.
        writeCalculationProperties(workbook)

        ' Custom properties in the file are replaced only when the model has at least one;
        ' otherwise the existing custom properties part is left as it was.
        If excelDoc.WorkBook.DocumentProperties.Count > 0 Then
            Dim customFilePropertiesPart As CustomFilePropertiesPart = spreadsheetDocument.CustomFilePropertiesPart
            Dim customProperties As Properties
            If Not customFilePropertiesPart Is Nothing Then
                customProperties = customFilePropertiesPart.Properties
                ' The existing properties are emptied so that the model's set replaces the file's
                ' set instead of being added to it.
                customProperties.ClearAllAttributes()
                customProperties.RemoveAllChildren()
            Else
                customFilePropertiesPart = spreadsheetDocument.AddNewPart(Of CustomFilePropertiesPart)()
                customProperties = New Properties()
                customFilePropertiesPart.Properties = customProperties
            End If
            ' Property ids start at 2 and rise by one for each property, so three properties get
            ' the ids 2, 3 and 4 in enumeration order.
            Dim i As Integer = 2
            For Each docProperty As XDocProperty In excelDoc.WorkBook.DocumentProperties
                Dim customProperty As New CustomDocumentProperty()
                customProperty.Name = docProperty.Name
                customProperty.VTLPWSTR = New VTLPWSTR(docProperty.Value)
                customProperty.PropertyId = i
                i += 1
                ' Every property gets the same FormatId and a VTLPWSTR value, so each value is
                ' stored as text whatever it holds in the model.
                customProperty.FormatId = "{D5CDD505-2E9C-101B-9397-08002B2CF9AE}"

                customProperties.Append(customProperty)
            Next
        End If

        ' The calculation chain lists formula cells. Those cells are rewritten below, so the chain
        ' is dropped rather than left pointing at replaced formulas.
        If Not workbookPart.CalculationChainPart Is Nothing Then workbookPart.DeletePart(workbookPart.CalculationChainPart)
        Dim stylesPart As WorkbookStylesPart = workbookPart.WorkbookStylesPart
        If stylesPart Is Nothing Then stylesPart = workbookPart.AddNewPart(Of WorkbookStylesPart)()

        ' Maps each model style ID to the cellXfs index that getOrCreateStyle returns. Cells look
        ' up their StyleIndex here further down.
        Dim styleIds As New Dictionary(Of String, Integer)() 'хранит идентификаторы массива стилей из OpenXML вместо строковых идентификаторов из XML
        If Not stylesPart Is Nothing Then
            ' initStylesheet first creates any missing Fonts, Fills, Borders, NumberingFormats or
            ' CellFormats collections, so getOrCreateStyle can append to them.
            initStylesheet(stylesPart)


            For Each style As XCellStyle In excelDoc.WorkBook.Styles
                'пишем стиль в stylesheet
                Dim styleIndex As Integer = getOrCreateStyle(style, stylesPart.Stylesheet)

                ' Dictionary.Add throws on a repeated key, so the model's style IDs must be
                ' unique.
                styleIds.Add(style.ID, styleIndex)
            Next
            ' The stylesheet's extension list is removed entirely before saving.
            stylesPart.Stylesheet.StylesheetExtensionList = Nothing
        End If


        For Each excelSheet As XSheet In excelDoc.WorkBook.Sheets
            Dim definedNames As DocumentFormat.OpenXml.Spreadsheet.DefinedNames = workbook.DefinedNames
            ' The DefinedNames element is created only for a sheet that has named ranges. A sheet
            ' without any skips the loop below, so a missing element is never enumerated.
            If excelSheet.NamedRanges.Count > 0 And definedNames Is Nothing Then
                definedNames = New DocumentFormat.OpenXml.Spreadsheet.DefinedNames()
                workbook.DefinedNames = definedNames
            End If

            For Each NamedRange As NamedRange In excelSheet.NamedRanges
                ' A file name that equals the model name, ignoring case, is removed before the new
                ' one is appended, so the model's definition wins.
                For Each definedName As DocumentFormat.OpenXml.Spreadsheet.DefinedName In definedNames
                    If String.Equals(definedName.Name, NamedRange.Name, StringComparison.InvariantCultureIgnoreCase) Then
                        definedNames.RemoveChild(Of DocumentFormat.OpenXml.Spreadsheet.DefinedName)(definedName)
                    End If
                Next

                Dim newDefinedName As New DocumentFormat.OpenXml.Spreadsheet.DefinedName()
                newDefinedName.Name = NamedRange.Name
                ' getRangeReference produces absolute references, for example "Data!$B$3:$D$5".
                newDefinedName.Text = getRangeReference(NamedRange)
                definedNames.Append(newDefinedName)
            Next

            Dim relationshipId As StringValue = Nothing
            ' Sheets are matched by name, ignoring case. A model sheet with no such sheet in the
            ' file keeps relationshipId at Nothing and gets no columns, rows or cells written.
            For Each sheet As DocumentFormat.OpenXml.Spreadsheet.Sheet In workbookPart.Workbook.Sheets
                If String.Equals(sheet.Name, excelSheet.Name, StringComparison.InvariantCultureIgnoreCase) Then
                    relationshipId = sheet.Id
                    Exit For
                End If
            Next

            Dim worksheetPart As DocumentFormat.OpenXml.Packaging.WorksheetPart = Nothing
            If Not relationshipId Is Nothing Then
                ' An id that resolves to no part raises ArgumentOutOfRangeException. Catching it
                ' leaves worksheetPart at Nothing, and the sheet is skipped the same way as an
                ' unmatched name.
                Try
                    worksheetPart = workbookPart.GetPartById(relationshipId)
                Catch ex1 As ArgumentOutOfRangeException

                End Try
            End If
            Dim sheetData As SheetData = Nothing
            If Not worksheetPart Is Nothing Then
                sheetData = worksheetPart.Worksheet.GetFirstChild(Of SheetData)
                ' Sheet views are emptied first, so the pane FreezePanes appends does not sit
                ' alongside views already in the file.
                clearSheetExt(worksheetPart.Worksheet)

                ' Sets outline summary rows above and summary columns to the left of their detail.
                SetSheetOutlineProperties(worksheetPart.Worksheet)

                ' лучше закрепить области перед заливкой данных
                FreezePanes(worksheetPart.Worksheet, excelSheet.frozenPaneCoors)

                'работаем с дефолтными и сохраненными настройками сторонних программ
                If excelSheet.Columns.Count > 0 Then
                    Dim columns As Columns = worksheetPart.Worksheet.GetFirstChild(Of Columns)()
                    'Разворачиваем сокращенные настройки ширины колонок в разные колонки
                    If columns Is Nothing And excelSheet.Columns.Count > 0 Then
                        columns = New Columns()
                        worksheetPart.Worksheet.InsertBefore(columns, sheetData)
                    End If
                    ' Splits each range col element into one col per column, so each XColumn can
                    ' be matched by its own number. For min=3 max=5, three clones with min=max of
                    ' 3, 4 and 5 are inserted before the original, which is then removed.
                    If columns.ChildElements.Count > 0 Then
                        Dim k As Integer = 0
                        While k <= columns.ChildElements.Count - 1
                            Dim col As Column = columns.ChildElements(k)
                            If col.Max.Value > col.Min.Value Then
                                For c As Integer = col.Min.Value To col.Max.Value
                                    Dim newColumn As Column = col.Clone()
                                    newColumn.Min = c
                                    newColumn.Max = c

                                    columns.InsertBefore(newColumn, col)
                                Next

                                columns.RemoveChild(col)
                            End If
                            ' Moves past the columns just handled. In the example above k grows by
                            ' 3 and lands on the element that followed the removed range; a single
                            ' column moves k by 1.
                            k += (col.Max.Value - col.Min.Value) + 1
                        End While
                    End If

                    For Each columnInfo As XColumn In excelSheet.Columns
                        'ищем колонку с таким же номером, что и в columnInfo
                        'если находим, то сохраняем лишь новую ширину
                        Dim existingColumnFound As Boolean = False
                        Dim existingColumn As Column = Nothing
                        ' The col elements are now single and ascending, so the first one with Min
                        ' at or above the ID is either the exact column or the one to insert
                        ' before. When none is found, existingColumn stays Nothing and
                        ' InsertBefore appends at the end.
                        For Each col As Column In columns
                            If col.Min.Value >= columnInfo.ID Then
                                If col.Min.Value = columnInfo.ID Then existingColumnFound = True
                                existingColumn = col
                                Exit For
                            End If
                        Next

                        Dim currentColumn As Column = Nothing
                        If existingColumnFound Then
                            currentColumn = existingColumn
                        Else 'создаём новую ячейку и вставляем в нужное место в коллекции columns
                            currentColumn = New Column()
                            columns.InsertBefore(currentColumn, existingColumn)
                        End If

                        ' For a column already in the file, fillColumn keeps a collapsed or hidden
                        ' state that is already set and keeps the higher outline level. A new
                        ' column takes every value from the model.
                        fillColumn(columnInfo, currentColumn, existingColumnFound)
                    Next
                End If
            End If
            'по строкам
            If Not sheetData Is Nothing Then
                ' Rows use the same search as columns. The first row whose index equals the ID is
                ' reused; otherwise the new row goes before the first row with a higher index, or
                ' at the end when there is none.
                For Each rowInfo As XRow In excelSheet.Rows
                    'ищем строку с таким же индексом, что и в rowInfo
                    'если находим, то сохраняем лишь новую высоту
                    Dim existingRow As Row = Nothing
                    Dim existingRowFound As Boolean = False
                    For Each row As Row In sheetData.Elements(Of Row)()
                        If row.RowIndex.Value = rowInfo.ID Then
                            existingRowFound = True
                            existingRow = row
                            Exit For
                        ElseIf row.RowIndex.Value > rowInfo.ID Then
                            existingRow = row
                            Exit For
                        End If
                    Next
                    Dim currentRow As Row = Nothing
                    If existingRowFound Then
                        currentRow = existingRow
                    Else 'создаём новою строку и вставляем в нужном порядке
                        currentRow = New Row()
                        sheetData.InsertBefore(currentRow, existingRow)
                    End If
                    ' Hidden is assigned twice, and the later assignment from rowInfo.Hidden is
                    ' the value the row keeps.
                    currentRow.Hidden = rowInfo.IsHidden
                    currentRow.RowIndex = rowInfo.ID
                    currentRow.OutlineLevel = rowInfo.outlineLevel
                    currentRow.Collapsed = rowInfo.Collapsed
                    currentRow.Hidden = rowInfo.Hidden
                Next
                For Each cellInfo As XCell In excelSheet.Cells

                    'берем данные по ячейке
                    Dim formula As String = ""
                    'берем формулу ячейки
                    If cellInfo.Formula <> "" Then formula = toA1Formula(cellInfo.Formula, cellInfo.Coors)
                    Dim styleIndex As Integer = -1

                    'Если у данной ячейки уже был стиль - ОК. Иначе - пишем стандартный, пустой стиль (идентичный тому, что используется в excel по умолчанию)
                    Try
                        ' A missing or unknown StyleId makes the dictionary throw. The catch then
                        ' uses index 0, the first cellXfs entry.
                        styleIndex = styleIds(cellInfo.StyleId)
                    Catch ex As Exception
                        styleIndex = 0
                    End Try


                    Dim dataType As String = cellInfo.DataType
                    Dim value As String = ""
                    ' A Nothing value is written as an empty string. FillCell does not create a
                    ' CellValue for an empty string, so the cell keeps only its style and formula.
                    If cellInfo.Value Is Nothing Then value = "" Else value = cellInfo.Value.ToString
                    ' No style is passed, so the "0%" division in convertValueToWrite does not
                    ' apply here. AddCell then finds the cell through InsertCellInWorksheet, which
                    ' expects the cell's row to exist already; the row loop above creates rows
                    ' only for those listed in excelSheet.Rows.
                    convertValueToWrite(value, dataType, Nothing)
                    'пишем значение ячейки
                    AddCell(workbookPart, worksheetPart, value, cellInfo.Coors.y, getColumnName(cellInfo.Coors.x), styleIndex, convertDataType(dataType), formula)
                Next

            End If
        Next

    End Sub

    ''' <summary>
    ''' Shows a message with the file name when Misc reports that the name contains illegal
    ''' characters.
    ''' </summary>
    Public Function FilenameContainsIllegalChars(filename As String) As Boolean
        If Misc.FilenameContainsIllegalChars(filename, Misc.ErrorMsgMode.Quiet) Then
            MsgBox(String.Format(My.Resources.messages.EXCEL_file_name, vbCrLf, filename))
        End If
    End Function

    ''' <summary>
    ''' создает и перезаписывает excel файл в соответствии с объектом excelDoc. В нем содержатся все данные для записи файла
    ''' </summary>
    ''' <param name="path"></param>
    Public Sub Save(path As String, excelDoc As ExcelDoc)
        ' writeXml and writeXmlInto read the model from this field rather than from a parameter,
        ' so it must be set before either one runs.
        Me.excelDoc = excelDoc
        If FilenameContainsIllegalChars(path) Then Exit Sub

        writeXml(path)
    End Sub

    ''' <summary>
    ''' добавляет данные excelDoc в документ по пути path. Если документ по пути path отсутствует, то его стоит создать.
    ''' </summary>
    ''' <param name="path"></param>
    Public Sub SaveToExisting(path As String, excelDoc As ExcelDoc)
        ' The field is set for the same reason as in Save.
        Me.excelDoc = excelDoc
        If FilenameContainsIllegalChars(path) Then Exit Sub

        Dim openSettings As New OpenSettings() 'DocumentFormat.OpenXml.Packaging.OpenSettings
        ' The second argument opens the package for editing, so changes go into the existing file
        ' instead of a new one.
        Using spreadsheetDocument As SpreadsheetDocument = SpreadsheetDocument.Open(path, True, openSettings)
            writeXmlInto(spreadsheetDocument)
            ' Close saves the changes to the package before the Using block disposes it.
            spreadsheetDocument.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Чтение из существующего файла
    ''' </summary>
    ''' <param name="path">Путь к файлу</param>
    ''' <returns>Считанные данные</returns>
    Public Function Load(path As String) As ExcelDoc
        ' readXml replaces the field. If the file cannot be opened, it exits after the message
        ' with an ExcelDoc holding an empty workbook, and Load returns that rather than Nothing.
        readXml(path)

        Return excelDoc
    End Function
    'Convert A1-style @ref(reference) to R1C1 style
    Private Function absoluteA1toR1C1(ByVal ref As String) As String
        ' Turns a cell reference into R1C1 text, for example "Sheet1!B12" into "Sheet1!R12C2".
        ' readXml splits the result on R and C to get the row and column numbers.
        Dim result As String = ""
        Dim coorX As String = ""
        Dim coorY As String = ""

        Dim sheetName As String = ""
        Dim cellRef As String = ""
        ' Text up to and including the last "!" is the sheet prefix. It is kept as is and placed
        ' in front of the result.
        If ref.LastIndexOf("!") <> -1 Then
            sheetName = ref.Remove(ref.LastIndexOf("!") + 1)
            cellRef = ref.Substring(ref.LastIndexOf("!") + 1)
        Else
            cellRef = ref
        End If
        'trim sheet absolute reference signs '$'
        cellRef = cellRef.Trim("$"c)


        ' Leading letters form the column, and everything after them forms the row.
        For i As Integer = 0 To cellRef.Length - 1
            Dim chars As Char = cellRef.Chars(i)
            If Char.IsLetter(chars) Then
                coorX = coorX + chars
            Else
                Exit For
            End If
        Next

        coorY = cellRef.Substring(coorX.Length())
        coorY = "R" + coorY

        ' getColumnNumber reads the letters in base 26 with A as 1, so "AB" gives 1×26 + 2 = 28.
        coorX = "C" + getColumnNumber(coorX).ToString()

        result = result + sheetName + coorY + coorX

        Return result

    End Function


    ''' <summary>
    ''' Turns model text into the text a cell stores, and may change dataType. A DateTime or Number
    ''' value that cannot be parsed falls back to "String", and convertDataType then stores it as a
    ''' shared string.
    ''' </summary>
    Private Sub convertValueToWrite(ByRef value As String, ByRef dataType As String, style As XCellStyle)
        Dim numberFormat As String = ""
        If Not style Is Nothing Then numberFormat = style.NumberFormat
        If Not String.IsNullOrEmpty(value) Then
            Select Case dataType
                Case "DateTime"
                    ' IsDate parses with the current culture. Text it rejects is kept unchanged
                    ' and marked as a string.
                    If Not IsDate(value) Then
                        value = value.ToString()
                        dataType = "String"
                        Exit Sub
                    End If

                    ' A date becomes its OLE Automation serial number. Commas are then replaced by
                    ' dots, because ToString follows the current culture and may use a comma as
                    ' the decimal separator.
                    value = Convert.ToDateTime(value).ToOADate().ToString()
                    value = value.Replace(",", ".")
                Case "Number"
                    ' With a "0%" format, "25%" loses its sign and becomes 25 / 100 = 0.25.
                    ' convertValueToRead multiplies by 100 again on reading.
                    If numberFormat = "0%" Then
                        value = value.ToString().Replace("%", "")
                        If IsNumeric(value) Then value = CType(value, Double) / 100
                    End If
                    If IsNumeric(value) Then
                        ' XmlConvert writes culture-independent text, so 0.25 is stored as "0.25"
                        ' whatever the thread culture.
                        value = System.Xml.XmlConvert.ToString(CDbl(value))
                    Else
                        value = value.ToString()
                        dataType = "String"
                        Exit Sub
                    End If
                Case Else
                    value = value.ToString()
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Joins the parts with commas, each as "Sheet!$A$1" or "Sheet!$A$1:$C$3". For example, TopLeft
    ''' (2,3) and BottomRight (4,5) on sheet "Data" give "Data!$B$3:$D$5".
    ''' </summary>
    Private Function getRangeReference(nr As NamedRange) As String
        Dim res As String = ""
        For Each part As CellsRange In nr.Parts
            If Not String.IsNullOrEmpty(res) Then res = res + ","


            res = res + part.SheetName + "!"
            res = res + getCoorReference(part.TopLeft, True)
            If Not part.SingleCell Then
                res = res + ":"
                res = res + getCoorReference(part.BottomRight, True)
            End If

        Next

        Return res
    End Function


    ''' <summary>
    ''' Replaces each R…C… token with an A1 reference. Plain numbers are absolute, and bracketed
    ''' numbers are offsets from cellCoors. With cellCoors x=3, y=5, "R[-1]C[2]" gives y = -1+5 = 4
    ''' and x = 2+3 = 5, so "E4"; "R2C1" gives "A2".
    ''' </summary>
    Private Function toA1Formula(rcFormula As String, cellCoors As Coordinates) As String
        Dim a1Formula As String = rcFormula
        Dim rcFormulaLength As Integer = rcFormula.Length()
        Dim movedStringLength As Integer = rcFormulaLength

        ' A token needs both parts: "R" followed by a number or a bracketed, possibly negative,
        ' number, then "C" in the same form.
        Dim matches As MatchCollection = Regex.Matches(rcFormula, "R(\[\-?[0-9]+\]|[0-9]+)+C(\[\-?[0-9]+\]|[0-9]+)+")

        For Each match As Match In matches
            Dim separators = New String() {"R", "C"}

            ' Splitting on R and C leaves the two number parts, so "R[-1]C[2]" becomes "[-1]" and
            ' "[2]". The trims below strip the brackets, and the text converts implicitly to
            ' Integer.
            Dim coordinates() As String = match.Value.Split(separators, StringSplitOptions.RemoveEmptyEntries)
            Dim rows As String = coordinates(0)
            Dim cols As String = coordinates(1)

            Dim x As Integer = 0
            Dim y As Integer = 0

            y = rows.Trim("["c, "]"c)
            If rows.StartsWith("[") Then y = y + cellCoors.y
            x = cols.Trim("["c, "]"c)
            If cols.StartsWith("[") Then x = x + cellCoors.x

            Dim aCell As String = getColumnName(x) + y.ToString()

            ' Match indexes refer to the original string, so each replacement is shifted by the
            ' length change so far. In "R1C1+R2C2", "R1C1" becomes "A1", the string shrinks by 2,
            ' and the second match moves from index 5 to 3.
            Dim movedLength As Integer = movedStringLength - rcFormulaLength ' we should move there to exclude duplicates

            a1Formula = a1Formula.Remove(match.Index + movedLength, match.Length)
            a1Formula = a1Formula.Insert(match.Index + movedLength, aCell)
            movedStringLength = a1Formula.Length()
        Next

        Return a1Formula
    End Function

    ''' <summary>
    ''' Each part is dropped when its coordinate is 0, which allows whole-row or whole-column
    ''' references. With absolute set, (2,3) gives "$B$3", (0,3) gives "$3" and (2,0) gives "$B".
    ''' </summary>
    Private Function getCoorReference(coors As Coordinates, absolute As Boolean) As String
        Dim absText As String = IIf(absolute, "$", "")

        Return IIf(coors.x > 0, absText + getColumnName(coors.x), "") & IIf(coors.y > 0, absText & coors.y, "")
    End Function

    ''' <summary>
    ''' Any type other than "DateTime" or "Number" is stored as a shared string. FillCell sets
    ''' DataType only for shared strings, so date and number cells carry no type and are read back
    ''' through the Number path.
    ''' </summary>
    Private Function convertDataType(ByVal dataType As String) As Integer
        Select Case dataType
            Case "DateTime"
                Return CellValues.Date
            Case "Number"
                Return CellValues.Number
            Case Else
                Return CellValues.SharedString
        End Select
    End Function

#End Region

#Region "Common"
    ''' <summary>
    ''' для перевода из excelDoc.datatype в formula
    ''' </summary>
    ''' <remarks></remarks>
    Private builtinFormats As Dictionary(Of Integer, String)
    ''' <summary>
    ''' The built-in format table must exist before readXml resolves number format ids.
    ''' </summary>
    Public Sub New()
        fillBuiltinFormats()
    End Sub

    Private Sub fillBuiltinFormats()
        ' Maps the number format ids a file may use without declaring them in its own numFmts.
        ' readXml looks here when an id is not among the file's NumberingFormats.
        builtinFormats = New Dictionary(Of Integer, String)()
        builtinFormats.Add(0, "General")
        builtinFormats.Add(1, "0")
        builtinFormats.Add(2, "0.00")
        builtinFormats.Add(3, "#,##0")
        builtinFormats.Add(4, "#,##0.00")
        builtinFormats.Add(9, "0%")
        builtinFormats.Add(10, "0.00%")
        builtinFormats.Add(11, "0.00E+00")
        builtinFormats.Add(12, "# ?/?")
        builtinFormats.Add(13, "# ??/??")
        builtinFormats.Add(14, "mm-dd-yy")
        builtinFormats.Add(15, "d-mmm-yy")
        builtinFormats.Add(16, "d-mmm")
        builtinFormats.Add(17, "mmm-yy")
        builtinFormats.Add(18, "h:mm AM/PM")
        builtinFormats.Add(19, "h:mm:ss AM/PM")
        builtinFormats.Add(20, "h:mm")
        builtinFormats.Add(21, "h:mm:ss")
        builtinFormats.Add(22, "m/d/yy h:mm")
        builtinFormats.Add(37, "#,##0 ;(#,##0)")
        builtinFormats.Add(38, "#,##0 ;[Red](#,##0)")
        builtinFormats.Add(39, "#,##0.00;(#,##0.00)")
        builtinFormats.Add(40, "#,##0.00;[Red](#,##0.00)")
        builtinFormats.Add(45, "mm:ss")
        builtinFormats.Add(46, "[h]:mm:ss")
        builtinFormats.Add(47, "mmss.0")
        builtinFormats.Add(48, "##0.0E+0")
        builtinFormats.Add(49, "@")
    End Sub
#End Region

#Region "Excel 2010(read)"
    ''' <summary>
    ''' Builds a new model from the file, opened read-only. The model holds workbook-level names,
    ''' custom properties, styles and, for each sheet, its names, columns, rows and cells.
    ''' </summary>
    Public Sub readXml(fileName As String)
        '  xmlns:a="http://schemas.openxmlformats.org/drawingml/2006/main" 
        '  xmlns:c="http://schemas.openxmlformats.org/drawingml/2006/chart"
        ' xmlns:r="http://schemas.openxmlformats.org/officeDocument/2006/relationships"

        excelDoc = New ExcelDoc

        Dim wb As New ExcelBook()
        excelDoc.WorkBook = wb

        Dim openSettings As New OpenSettings() 'DocumentFormat.OpenXml.Packaging.OpenSettings
        Dim doc As SpreadsheetDocument
        ' On an IOException the user is shown a message and reading stops. excelDoc then holds an
        ' ExcelBook with nothing in it.
        Try
            doc = SpreadsheetDocument.Open(fileName, False, openSettings)
        Catch ex As IO.IOException
            MessageBox.Show(String.Format(My.Resources.messages.OpenXmlCreator_FileOpen, fileName), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim workbook As Workbook = doc.WorkbookPart.Workbook
        ' Only names without LocalSheetId are read here as workbook names. Sheet-scoped names are
        ' picked up in the sheet loop by comparing LocalSheetId with the sheet's position.
        If Not workbook.DefinedNames Is Nothing Then
            For Each definedName As DocumentFormat.OpenXml.Spreadsheet.DefinedName In workbook.DefinedNames
                Dim dnName As String = definedName.Name
                If definedName.LocalSheetId Is Nothing Then
                    Dim nr As New NamedRange(dnName)
                    nr.AddPart(getCellsRangeParts(definedName.Text))
                    wb.NamedRanges.Add(nr)
                End If
            Next
        End If

        ' Each property's value is the inner text of its first child, or an empty string when it
        ' has none, and properties are keyed by name.
        If Not doc.CustomFilePropertiesPart Is Nothing Then
            For Each customProperty As CustomDocumentProperty In doc.CustomFilePropertiesPart.Properties
                Dim docProperty As String = String.Empty
                Dim child As OpenXmlElement = customProperty.FirstChild

                If Not child Is Nothing Then docProperty = child.InnerText
                wb.DocumentProperties.Add(customProperty.Name, New XDocProperty(customProperty.Name, docProperty))
            Next
        End If


        Dim stylesPart As WorkbookStylesPart = doc.WorkbookPart.WorkbookStylesPart
        If Not stylesPart Is Nothing Then
            Dim stylesheet As Stylesheet = stylesPart.Stylesheet
            Dim cellFormats As CellFormats = stylesheet.CellFormats

            ' Each cellXfs entry gets its position as its ID ("0", "1", …). That text equals the
            ' StyleIndex cells carry, which is how cells find their style below.
            Dim stylesCount As Integer = 0

            For Each stylexf As CellFormat In cellFormats
                Dim styleid As String = stylesCount.ToString()

                Dim alignment As XAlignment = Nothing
                If Not stylexf.Alignment Is Nothing Then
                    alignment = New XAlignment()
                    If Not stylexf.Alignment.Vertical Is Nothing Then alignment.Vertical = stylexf.Alignment.Vertical.ToString()
                    If Not stylexf.Alignment.Horizontal Is Nothing Then alignment.Horizontal = stylexf.Alignment.Horizontal.ToString()
                End If

                Dim interior As XInterior = Nothing
                If Not stylexf.FillId Is Nothing Then
                    ' FillId is used as a position among the Fills children.
                    Dim pattern As PatternFill = CType((stylesheet.Fills.ChildElements((stylexf.FillId.ToString()))), Fill).PatternFill
                    If Not pattern Is Nothing Then
                        Dim patternColor As String = ""
                        Dim patternPattern As String = ""
                        If Not pattern.BackgroundColor Is Nothing AndAlso Not pattern.BackgroundColor.Rgb Is Nothing Then patternColor = pattern.BackgroundColor.Rgb.Value
                        If Not pattern.PatternType Is Nothing Then patternPattern = pattern.PatternType.ToString()
                        ' An interior is kept only when the fill has both an RGB background and a
                        ' pattern type; otherwise the style has no interior.
                        If patternColor <> "" And patternPattern <> "" Then
                            interior = New XInterior(patternColor, patternPattern)
                        End If
                    End If
                End If

                Dim locked As Boolean = False
                ' A Protection element without Locked makes the read throw. The exception is
                ' ignored and locked stays False.
                Try
                    If Not stylexf.Protection Is Nothing Then
                        locked = stylexf.Protection.Locked.Value
                    End If
                Catch ex As Exception
                End Try
                Dim numberFormat As String = ""
                If Not stylexf.NumberFormatId Is Nothing Then
                    Dim builtIn As Boolean = False

                    ' builtIn becomes True when the id is found among the file's own
                    ' NumberingFormats. Only otherwise is builtinFormats consulted, and an id in
                    ' neither leaves the format empty.
                    If Not stylesheet.NumberingFormats Is Nothing Then
                        For Each nformat As NumberingFormat In stylesheet.NumberingFormats
                            If stylexf.NumberFormatId.ToString() = nformat.NumberFormatId.ToString() Then
                                builtIn = True
                                numberFormat = nformat.FormatCode
                                Exit For
                            End If
                        Next
                    End If
                    ' After this lookup, a format holding both "dd" and "yy" has every "m"
                    ' upper-cased, so "dd.mm.yyyy" becomes "dd.MM.yyyy". In .NET format strings
                    ' "MM" means month.
                    If Not builtIn Then builtinFormats.TryGetValue(stylexf.NumberFormatId.ToString(), numberFormat)

                End If
                'приводим к нашему формату
                If numberFormat.IndexOf("dd", StringComparison.Ordinal) >= 0 And numberFormat.IndexOf("yy", StringComparison.Ordinal) >= 0 Then numberFormat = numberFormat.Replace("m", "M")
                Dim cellFont As XFont = Nothing
                If Not stylexf.FontId Is Nothing Then
                    ' A Bold element without Val counts as bold. When Val is present, it decides.
                    cellFont = New XFont(False, "", -1)
                    Dim From As Font = CType((stylesheet.Fonts.ChildElements((stylexf.FontId.ToString()))), Font)
                    If Not From.Bold Is Nothing Then
                        cellFont.Bold = True
                        If Not From.Bold.Val Is Nothing Then cellFont.Bold = From.Bold.Val
                    End If
                    If Not From.Color Is Nothing AndAlso Not From.Color.Rgb Is Nothing Then cellFont.Color = From.Color.Rgb.Value
                    If Not From.FontSize Is Nothing Then cellFont.Size = From.FontSize.Val.ToString()
                End If
                Dim xstyle As New XCellStyle(styleid, "", alignment, interior, locked, numberFormat, cellFont)
                wb.Styles.Add(xstyle.ID, xstyle)

                stylesCount += 1
            Next
        End If

        Dim sharedStringsPart As SharedStringTablePart = doc.WorkbookPart.SharedStringTablePart

        ' Counts sheet positions from 0 in workbook order; LocalSheetId values are compared
        ' against this count.
        Dim defname As Integer = 0
        For Each Sheet As DocumentFormat.OpenXml.Spreadsheet.Sheet In doc.WorkbookPart.Workbook.Sheets
            Dim XSheet As New XSheet(Sheet.Name)

            Dim worksheet As Worksheet = CType(doc.WorkbookPart.GetPartById(Sheet.Id), WorksheetPart).Worksheet
            Dim sheetData As SheetData = worksheet.GetFirstChild(Of SheetData)()
            If Not workbook.DefinedNames Is Nothing Then
                For Each definedName As DocumentFormat.OpenXml.Spreadsheet.DefinedName In workbook.DefinedNames
                    Dim dnName As String = definedName.Name
                    If Not definedName.LocalSheetId Is Nothing AndAlso definedName.LocalSheetId.Value = defname Then
                        Dim nr As New NamedRange(dnName)
                        nr.AddPart(getCellsRangeParts(definedName.Text))
                        XSheet.NamedRanges.Add(nr)
                    End If
                Next
            End If

            Dim columns As Columns = worksheet.GetFirstChild(Of Columns)()

            ' curId is the next column number to create. Columns skipped before a col element's
            ' Min are added with default settings, taking only Hidden from that element.
            Dim curId As New Integer()
            curId = 1

            Dim xdefCol As XColumn = Nothing
            If Not columns Is Nothing Then
                For Each col1 As Column In columns
                    If Not col1.Min Is Nothing Then
                        ' If the first col element has min=3 max=4 and width 10, columns 1 and 2
                        ' get defaults, then columns 3 and 4 get width 10 × 5 = 50. A col element
                        ' without Width adds no columns and leaves curId unchanged.
                        Dim defCount As Integer = CInt(col1.Min.Value) - curId
                        For i As Integer = 1 To defCount
                            xdefCol = New XColumn(curId)
                            If Not col1.Hidden Is Nothing AndAlso col1.Hidden.Value Then xdefCol.Hidden = True
                            XSheet.Columns.Add(xdefCol.ID, xdefCol)
                            curId += 1
                        Next
                    End If

                    Dim newCount As Integer = 0
                    If Not col1.Max Is Nothing Then newCount = CInt(col1.Max.Value) - CInt(col1.Min.Value)
                    For i As Integer = 0 To newCount
                        xdefCol = New XColumn(curId)
                        If Not col1.Width Is Nothing Then
                            If Not col1.Hidden Is Nothing AndAlso col1.Hidden.Value Then xdefCol.Hidden = True
                            xdefCol.Width = col1.Width.Value * sizeRatio
                            XSheet.Columns.Add(xdefCol.ID, xdefCol)
                            curId += 1
                        End If
                    Next
                Next
            End If

            If Not sheetData Is Nothing Then
                ' Rows missing from the file are filled in up to each row present. They all take
                ' that row's height, so after row 2, a row 5 of height 20 yields rows 3, 4 and 5
                ' with height 100.
                Dim curRowId As Integer = 1
                For Each xrow1 As Row In sheetData
                    Dim newRow As XRow = Nothing
                    Dim rowCount As Integer = curRowId
                    If Not xrow1.RowIndex Is Nothing Then rowCount = xrow1.RowIndex.Value
                    ' A row without RowIndex takes the current position, so it produces exactly
                    ' one XRow.
                    For rowId As Integer = curRowId To rowCount
                        newRow = New XRow(rowId)
                        If Not xrow1.Height Is Nothing Then
                            newRow.Height = xrow1.Height.Value * sizeRatio
                        End If

                        XSheet.Rows.Add(newRow.ID, newRow)
                        curRowId += 1
                    Next
                    For Each xCell1 As Cell In xrow1
                        'берем данные по ячейке
                        Dim formula As String = String.Empty
                        'берем формулу ячейки
                        If Not xCell1.CellFormula Is Nothing Then formula = xCell1.CellFormula.Text
                        Dim cellValue As String = String.Empty

                        If Not xCell1.CellValue Is Nothing Then
                            cellValue = xCell1.CellValue.Text
                            ' A shared string cell's value is an index into the string table and
                            ' is replaced by that item's text. Formula cells keep their stored
                            ' text.
                            If Not xCell1.DataType Is Nothing And String.IsNullOrEmpty(formula) Then
                                Select Case xCell1.DataType.Value
                                    Case CellValues.SharedString
                                        Dim ssitem As SharedStringItem = sharedStringsPart.SharedStringTable.ChildElements(cellValue)
                                        If Not ssitem Is Nothing AndAlso Not ssitem.Text Is Nothing Then cellValue = ssitem.Text.Text
                                End Select
                            End If
                        End If

                        Dim styleIndex As String = ""


                        If Not xCell1.StyleIndex Is Nothing Then styleIndex = xCell1.StyleIndex.ToString()
                        Dim style As XCellStyle


                        style = wb.Styles(styleIndex)
                        Dim dataType As String = ""

                        ' A cell without a type attribute is treated as a number, matching how
                        ' FillCell writes numbers and dates.
                        If Not xCell1.DataType Is Nothing Then
                            convertValueToRead(cellValue, dataType, xCell1.DataType.Value, style)
                        Else
                            convertValueToRead(cellValue, dataType, CellValues.Number, style)
                        End If

                        Dim separators As String() = New String() {"R", "C"}
                        ' "C5" becomes "R5C3", splits into "5" and "3", and gives Coordinates with
                        ' x=3 and y=5.
                        Dim coordsR1C1() As String = absoluteA1toR1C1(xCell1.CellReference).Split(separators, StringSplitOptions.RemoveEmptyEntries)
                        Dim coors As New Coordinates(coordsR1C1(1), coordsR1C1(0))
                        Dim newCell As New XCell(coors, cellValue, dataType, styleIndex)
                        newCell.Formula = formula
                        XSheet.AddCell(newCell)
                    Next
                Next
            End If
            ' Sheets are keyed by name in the model, and defname then moves to the next sheet
            ' position.
            wb.Sheets.Add(XSheet.Name, XSheet)
            defname += 1
        Next

        doc.Close()
    End Sub


    ''' <summary>
    ''' Parses a defined name's text. "Data!$B$3:$D$5,Data!$F$1" gives "Data" with B3 to D5, and
    ''' "Data" with F1 to F1.
    ''' </summary>
    Private Function getCellsRangeParts(rangeRef As String) As IEnumerable(Of CellsRange)
        Dim res As New List(Of CellsRange)()

        Dim rangeParts As String() = rangeRef.Split(New [Char]() {","c}, StringSplitOptions.RemoveEmptyEntries)

        For i As Integer = 0 To rangeParts.Length - 1
            Dim rangePart As String = rangeParts(i).Replace("$", "")

            ' With "$" removed, the sheet name is everything before the "!". The column letters
            ' and row digits after it give the top-left corner, and a missing row gives 0.
            Dim sheetName As String = New Regex("^.+(?=!)").Match(rangePart).Value
            Dim x1Str As String = New Regex("(?<=!)[A-Z]+").Match((rangePart)).Value ' "B" по A1
            Dim x1 As Integer = getColumnNumber(x1Str)
            Dim y1Str As String = New Regex("(?<=![A-Z]*)[1-9]?[0-9]+").Match(rangePart).Value
            Dim y1 As Integer = IIf(String.IsNullOrEmpty(y1Str), 0, y1Str) ' "2" по А1
            Dim c1 As New Coordinates(x1, y1)

            Dim x2Str As String = New Regex("(?<=:)[A-Z]+").Match((rangePart)).Value
            Dim x2 As Integer = getColumnNumber(x2Str)
            Dim y2Str As String = New Regex("(?<=:[A-Z]*)[0-9]+").Match(rangePart).Value
            Dim y2 As Integer = IIf(String.IsNullOrEmpty(y2Str), 0, y2Str)
            Dim c2 As New Coordinates(x2, y2)

            ' Without ":" the second column and row are empty and both numbers become 0, so the
            ' bottom-right corner equals the top-left corner and the part is a single cell.
            res.Add(New CellsRange(sheetName, c1, IIf(x2 = 0 And y2 = 0, c1, c2)))
        Next

        Return res
    End Function


    ''' <summary>
    ''' Turns stored text back into model text and sets dataType. An empty value leaves dataType
    ''' empty. Any exception is swallowed, which leaves dataType empty when conversion fails before
    ''' it is set.
    ''' </summary>
    Private Sub convertValueToRead(ByRef value As String, ByRef dataType As String, cellDataType As CellValues, style As XCellStyle)
        If Not String.IsNullOrEmpty(value) Then
            Try
                If cellDataType = CellValues.Number Then
                    Dim numberFormat As String = String.Empty
                    If Not style Is Nothing Then numberFormat = style.NumberFormat.Replace("\", "").ToLower
                    ' The style's format has its backslashes removed and is lower-cased, so
                    ' "dd.MM.yyyy" from readXml matches here. For these formats the number is
                    ' treated as an OLE Automation date serial, and its dot is replaced by a comma
                    ' before the implicit conversion.
                    If numberFormat = "dd.mm.yyyy" Or numberFormat = "dd.mm.yy hh:mm;@" Then
                        value = value.Replace(".", ",")
                        value = Date.FromOADate(value)
                        dataType = "DateTime"
                    Else
                        ' The file holds culture-independent text, as XmlConvert writes it;
                        ' "0.25" is 0.25 whatever the thread culture.
                        value = System.Xml.XmlConvert.ToDouble(value)
                        If Not style Is Nothing AndAlso style.NumberFormat = "0%" Then
                            value = value * 100
                        End If
                        dataType = "Number"
                    End If

                Else
                    ' Every type other than Number, shared strings included, is reported as
                    ' "String".
                    dataType = "String"
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

#End Region

End Class
End Namespace
