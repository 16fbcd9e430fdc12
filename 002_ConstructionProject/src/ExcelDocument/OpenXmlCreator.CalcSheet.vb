Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Spreadsheet
Imports DocumentFormat.OpenXml.Packaging
Imports System.Text.RegularExpressions

Namespace ExcelDocument
Partial Public Class OpenXmlCreator
    Private excelDoc As ExcelDoc

    Private Enum xFormatType
        Cell
        Differential
    End Enum


#Region "Запись"
#Region "Простые классы zip"
    Private Sub AddCell(ByVal workbookPart As Packaging.WorkbookPart, worksheetPart As Packaging.WorksheetPart, ByVal value As String, ByVal rowIndex As Integer, ByVal colName As String, ByVal styleIndex As Integer, ByVal dataType As CellValues, formula As String)
        ' Get the cell object 
        Dim theCell As Cell = InsertCellInWorksheet(workbookPart, worksheetPart, colName, rowIndex)
        FillCell(theCell, workbookPart, value, styleIndex, dataType, formula)
    End Sub

    ''' <summary>
    ''' Writes value, type, style and formula into a cell that InsertCellInWorksheet has just
    ''' emptied.
    ''' </summary>
    Private Sub FillCell(cell As Cell, workbookPart As WorkbookPart, value As String, styleIndex As Integer, dataType As DocumentFormat.OpenXml.Spreadsheet.CellValues, formula As String)
        'пишем значение в ячейку
        Dim datavalue As String
        'String с форматом не указываем значение в ячейке, вставляем строку (т.е. в документе этому формату отвечает sharedString)
        If dataType = CellValues.SharedString Then
            'строка таблицы интернированных строк (общее пространство в книге)
            Dim shareStringPart As SharedStringTablePart = Nothing
            ' ищем строку в таблице строк, если её формат SharedString
            For Each part As SharedStringTablePart In workbookPart.GetPartsOfType(Of SharedStringTablePart)()
                ' The loop keeps the last SharedStringTablePart. A new part is added when there is
                ' none.
                shareStringPart = part
            Next
            If shareStringPart Is Nothing Then
                shareStringPart = workbookPart.AddNewPart(Of SharedStringTablePart)()
            End If

            ' Insert the text into the SharedStringTablePart.
            Dim index As Integer = InsertSharedStringItem(value, shareStringPart)
            ' For shared strings the cell holds the table index, so even an empty string yields a
            ' value and a table entry.
            datavalue = index.ToString()
        Else
            datavalue = value
        End If

        ' Set the style of the cell 
        If Not styleIndex = -1 Then cell.StyleIndex = CUInt(styleIndex)
        ' Other types write nothing when the value is empty, which leaves the cell without a
        ' value.
        If datavalue <> "" Then
            cell.CellValue = New CellValue(datavalue)
            ' Numbers and dates get no type attribute and are stored as numbers.
            If dataType = CellValues.SharedString Then
                cell.DataType = dataType
            End If
        End If
        'пишем формулу
        If formula <> "" Then
            cell.CellFormula = New CellFormula()
            ' Formulas are stored without "=", so leading and trailing "=" characters are trimmed.
            cell.CellFormula.Text = formula.Trim("="c)
        End If
    End Sub

    ''' <summary>
    ''' Adds only the collections that are missing. An existing stylesheet keeps its fonts, fills
    ''' and formats.
    ''' </summary>
    Private Sub initStylesheet(stylesPart As WorkbookStylesPart)
        Dim stylesheet As Stylesheet = stylesPart.Stylesheet
        If stylesheet Is Nothing Then
            stylesheet = New Stylesheet()
            stylesPart.Stylesheet = stylesheet
        End If
        If stylesheet.Fonts Is Nothing Then
            stylesheet.Fonts = New Fonts()
            Dim font0 As New Font() With { _
                .Bold = New Bold() _
            }
            ' The default font is an explicit non-bold entry at index 0.
            CType(font0.Bold, BooleanPropertyType).Val = False
            stylesheet.Fonts.Append(font0)
        End If

        'добавляем прозрачный фон и фон для ячеек только для чтения
        If stylesheet.Fills Is Nothing Then
            stylesheet.Fills = New Fills()
            Dim fill0 As New Fill() With { _
                .PatternFill = New PatternFill _
                     }
            fill0.PatternFill.PatternType = PatternValues.None
            ' The first two fills are the None and Gray125 pair that the spreadsheet application
            ' expects at positions 0 and 1.
            stylesheet.Fills.Append(fill0)
            Dim fill1 As New Fill() With { _
                .PatternFill = New PatternFill() _
            }
            fill1.PatternFill.PatternType = PatternValues.Gray125
            stylesheet.Fills.Append(fill1)
        End If

        'Пустые элементы borders и numberingFormats (если их не заполнять) в excel 2007 приводят к отказу в открытии файла, 
        ' поэтому при записи их в stylesheet.xml создаём.Откаты тут: 1263, 1318
        If stylesheet.Borders Is Nothing Then stylesheet.Borders = New Borders()

        If stylesheet.NumberingFormats Is Nothing Then
            stylesheet.NumberingFormats = New NumberingFormats()
        End If

        If stylesheet.CellFormats Is Nothing Then stylesheet.CellFormats = New CellFormats()

    End Sub

    Private Function toRGBA(ByVal hex As String) As String
        ' Appends an "FF" byte, so "00FF00" becomes "00FF00FF".
        hex = hex & "FF"
        Return hex
    End Function

    Private Function covertFormatCode(ByVal code As String) As String
        Dim codes As New Dictionary(Of String, String)()
        ' Only "Short Date" is mapped. Any other code is returned unchanged.
        codes.Add("Short Date", "dd-MM-yyyy")


        If codes.ContainsKey(code) Then
            Return codes(code)
        Else
            Return code
        End If
    End Function

    Private Function convertHorAlignment(ByVal alignment As String) As System.Windows.Forms.HorizontalAlignment
        ' Matches enum names ignoring case. An unknown name makes Enum.Parse throw
        ' ArgumentException.
        Return CType([Enum].Parse(GetType(HorizontalAlignment), alignment, True), HorizontalAlignment)
    End Function

    Private Function convertVertAlignment(ByVal alignment As String) As Integer
        Select Case alignment
            Case "Top"
                Return 0
            Case "Bottom"
                Return 2
            Case "Center"
                Return 1
            Case "Justify"
                Return 3
            Case "Distributed"
                Return 4
            Case "JustifyDistributed"
                Return 3
            Case Else
                ' Unlisted values fall back to 1, the same result as "Center".
                Return 1
        End Select
    End Function

    ''' <summary>
    '''Inserts a value for a Shared String into the SharedStringTable
    '''we also need fill SharedStgring part of documnet. We look element with the text, if we find - add inex of this string element,
    '''if  we don't find - create new element, that we have only unique strins inside.
    'Для заполнения части документа, отвечающей за строковые значения. Ищем такой элемент, если нашли - добавляем его индекс, если нет - создаём новый элемент,
    ''в итоге получаем только уникальные значения
    ''' </summary>
    ''' <param name="text">Значение, которое нужно записать в часть документа, отвечающую за sharedstings</param>
    ''' <param name="shareStringPart"> часть документа sharedstings.xml</param>
    ''' <returns>index of result sharedstring elemet</returns>
    Private Function InsertSharedStringItem(ByVal text As String, ByVal shareStringPart As SharedStringTablePart) As Integer
        ' If the part does not contain a SharedStringTable, create one.
        If shareStringPart.SharedStringTable Is Nothing Then shareStringPart.SharedStringTable = New SharedStringTable()

        ' Iterate through each existing items.
        Dim i As Integer = 0
        ' This is a linear search by InnerText, so each insert costs one pass over the table.
        ' Equal text always reuses the existing index.
        For Each oSerialItem As SharedStringItem In shareStringPart.SharedStringTable.Elements(Of SharedStringItem)()
            If oSerialItem.InnerText = text Then Return i
            i += 1
        Next

        Dim sharedStringItem As New SharedStringItem(New Text(text))
        ' Preserve keeps leading and trailing spaces that the XML could otherwise drop.
        CType(sharedStringItem.Text, Text).Space = SpaceProcessingModeValues.Preserve
        shareStringPart.SharedStringTable.AppendChild(sharedStringItem)


        ' i equals the item count before the append, which is the new item's index.
        Return i

    End Function

    ''' <summary>
    ''' Converts a 1-based column number to letters: 1 is "A", 26 is "Z", 27 is "AA" and 52 is "AZ".
    ''' Zero or a negative number gives "".
    ''' </summary>
    Private Function getColumnName(ByVal colNum As Integer) As String
        Dim cNum As Integer = colNum
        Dim copNum As Integer
        Dim colname As String = ""
        Do While cNum > 0
            ' Subtracting 1 first makes the digits run 1..26 instead of 0..25, so there is no zero
            ' letter.
            copNum = (cNum - 1) Mod 26
            colname = Chr(65 + copNum) & colname
            cNum = Int((cNum - copNum) / 26)
        Loop

        Return colname
    End Function

    ''' <summary>
    '''ф-ция обратная написанной выше
    ''' </summary>
    ''' <param name="colName"></param>
    ''' <returns></returns>
    Private Function getColumnNumber(ByVal colName As String) As Integer
        ' This is the inverse of getColumnName: "AB" is 1*26 + 2 = 28. It expects uppercase A to
        ' Z, and an empty name returns 0.
        Dim i As Integer
        i = 0
        Dim num As Integer
        Dim asciiarr As Byte()
        Dim N As Integer
        N = colName.Length
        Do While N >= 1
            num = 0
            asciiarr = System.Text.Encoding.ASCII.GetBytes(colName(N - 1))
            num = asciiarr(0) - 64
            num = num * (26 ^ i)
            i = i + 1
            colName = colName.Remove(N - 1)
            N = colName.Length
            getColumnNumber = getColumnNumber + num
        Loop
    End Function

#Region "Вставка ячейки в файл"
    ''' <summary>
    '''Given a column name, a row index, and a WorksheetPart, inserts a cell into the worksheet. 
    '''If the cell already exists, returns it.
    ''' </summary>
    ''' <param name="workbookPart"></param>
    ''' <param name="worksheetPart"></param>
    ''' <param name="columnName">колонка xlsx c латинскими Буквами А,В,...</param>
    ''' <param name="rowIndex">номер строки в xlsx</param>
    ''' <returns>вставляет ячейку в файл и возвращает её, если она уже существовала</returns>
    Private Function InsertCellInWorksheet(workbookPart As WorkbookPart, worksheetPart As WorksheetPart, columnName As String, rowIndex As UInteger) As Cell
        ' A Row with rowIndex must already exist in sheetData. writeXmlInto creates rows from the
        ' model before it writes cells.
        Dim worksheet As Worksheet = worksheetPart.Worksheet
        ' находим часть документа(workpart), ответствующую за список формул
        Dim calcChain As CalculationChainPart = workbookPart.CalculationChainPart
        Dim cellReference As String = columnName & rowIndex.ToString()

        ' Ищем строку с указанным индексом или делаем новую
        Dim sheetData As SheetData = worksheet.GetFirstChild(Of SheetData)()
        Dim row As Row = Nothing
        'Ищем строку с нашим индексом. Записываем элементы в порядке возрастания указана ли строка в  calcChart или ссылка на нее
        For Each r As Row In sheetData.Elements(Of Row)()
            If r.RowIndex.Value = rowIndex Then
                row = r
                Exit For
            End If
        Next

        ' Ищем ячейку с точно таким же номером и колонкой либо вставляем ячейку так, чтобы сохранить порядок расположения ячеек по колонкам
        Dim refCell As Cell = Nothing
        For Each c As Cell In row.Elements(Of Cell)()
            'Находим ячейку с таким же номером 
            If c.CellReference.Value = cellReference Then
                ' делаем обычную ячейку(не calculated об этом, что делает ячейку calculated, см ниже, а так же проверка такая, что если в calcChain есть элементы, то удаляем calcChain.
                If Not c.CellFormula Is Nothing And Not calcChain Is Nothing Then
                    ' The chain entry for the formula cell is removed, and the whole part is
                    ' deleted once the chain is empty.
                    For Each cc As CalculationCell In calcChain.CalculationChain.Elements(Of CalculationCell)()
                        If cc.CellReference.Value = c.CellReference.Value Then calcChain.CalculationChain.RemoveChild(Of CalculationCell)(cc)
                        If calcChain.CalculationChain.ChildElements.Count = 0 Then workbookPart.DeletePart(calcChain)
                    Next
                End If
                ' An existing cell is emptied of value, formula, style and type and keeps only its
                ' reference, because the caller writes everything again.
                c.RemoveAllChildren()
                c.ClearAllAttributes()
                c.CellReference = cellReference
                Return c
            End If
            Dim prevLetter As String = Regex.Match(c.CellReference.Value, "[A-Z]*", RegexOptions.IgnoreCase).Value
            ' Cells are kept in column order. Longer letter names sort after shorter ones ("AA"
            ' after "Z"), and names of equal length compare alphabetically, ignoring case. With no
            ' later cell, refCell stays Nothing and the new cell is appended.
            If (String.Compare(prevLetter, columnName, True) > 0 And prevLetter.Length = columnName.Length) Or prevLetter.Length > columnName.Length Then
                refCell = c
                Exit For
            End If
        Next
        Dim newCell As New Cell
        newCell.CellReference = cellReference
        row.InsertBefore(newCell, refCell)
        Return newCell
    End Function
#End Region

#End Region
#Region "Различные селекторы стилей, шрифтов"

    ''' <summary>
    ''' Drops every sheet view together with its selection, panes and attributes, leaving an empty
    ''' SheetViews element.
    ''' </summary>
    Private Sub clearSheetExt(ws As DocumentFormat.OpenXml.Spreadsheet.Worksheet)
        Dim sheetViews As SheetViews = ws.SheetViews
        If Not sheetViews Is Nothing Then
            sheetViews.RemoveAllChildren()
            sheetViews.ClearAllAttributes()
        End If
    End Sub

    ''' <summary>
    '''Запись столбцов
    '''копируем в dest информация о source
    ''' </summary>
    ''' <param name="source">Информация об objectColumn</param>
    ''' <param name="dest">новая колонка или существующая колонка(из файла), в кот. пишется информация из objectColumn</param>
    ''' <param name="existing">если существующая колонка, то ширина уже есть, при записи добавляем ширину только в пустую колонку</param>
    ''' <remarks></remarks>
    Private Sub fillColumn(source As XColumn, dest As Column, existing As Boolean)

        If source Is Nothing Or dest Is Nothing Then Exit Sub
        ' Each entry covers exactly one column, matching the one-per-column split done before.
        dest.Min = source.ID
        dest.Max = source.ID

        ' Width is always overwritten, even for existing columns: a model width of 50 becomes 10.
        dest.Width = source.Width / sizeRatio


        ' For existing columns, Collapsed and Hidden only change when they are currently false,
        ' and OutlineLevel only rises, so a true or higher value already in the file is kept.
        If existing Then 'если существующая колока, то не перезаписываем  Collapsed, OutLevel если есть и она уже свернута (или имеет уровень больше). Hidden то же
            If Not dest.Collapsed Is Nothing Then
                If Not dest.Collapsed.Value Then dest.Collapsed = source.Collapsed
            Else
                dest.Collapsed = source.Collapsed
            End If
            If Not dest.OutlineLevel Is Nothing Then
                If source.outlineLevel > dest.OutlineLevel.Value Then dest.OutlineLevel = source.outlineLevel
            Else
                dest.OutlineLevel = source.outlineLevel
            End If
            If Not dest.Hidden Is Nothing Then
                If Not dest.Hidden.Value Then dest.Hidden = source.Hidden
            Else
                dest.Hidden = source.Hidden
            End If
        Else
            dest.OutlineLevel = source.outlineLevel
            dest.Collapsed = source.Collapsed
            dest.Hidden = source.Hidden
        End If
    End Sub
#End Region
#Region "Запись Conditional Formatting, Datavalidations, SheetProperties"
    Private Sub writeDataValidations(ws As DocumentFormat.OpenXml.Spreadsheet.Worksheet, excelSheet As XSheet)
        ' No element is written when the sheet has no validations.
        If excelSheet.dataValidations.Count = 0 Then Exit Sub

        Dim dataValidations As New DocumentFormat.OpenXml.Spreadsheet.DataValidations()

        For Each xDataValidation As XDataValidation In excelSheet.dataValidations
            Dim newDataValidation As New DocumentFormat.OpenXml.Spreadsheet.DataValidation
            newDataValidation.AllowBlank = xDataValidation.allowBlank
            newDataValidation.Error = xDataValidation.ErrorMessage
            newDataValidation.ErrorTitle = xDataValidation.errorTitle
            newDataValidation.Formula1 = New DocumentFormat.OpenXml.Spreadsheet.Formula1(xDataValidation.formula1)
            newDataValidation.Formula2 = New DocumentFormat.OpenXml.Spreadsheet.Formula2(xDataValidation.formula2)
            newDataValidation.Prompt = xDataValidation.prompt
            newDataValidation.PromptTitle = xDataValidation.promptTitle
            newDataValidation.ShowDropDown = xDataValidation.showDropDown
            newDataValidation.ShowErrorMessage = xDataValidation.showErrorMessage
            newDataValidation.ShowInputMessage = xDataValidation.showInputMessage
            newDataValidation.Type = xDataValidation.type
            If newDataValidation.SequenceOfReferences Is Nothing Then newDataValidation.SequenceOfReferences = New ListValue(Of StringValue)()
            ' sqref is stored in R1C1 form and resolved against the validation's own coordinates.
            newDataValidation.SequenceOfReferences.Items.Add(toA1Formula(xDataValidation.sqref, xDataValidation.coors))
            dataValidations.AppendChild(newDataValidation)
        Next

        ws.AppendChild(dataValidations)


    End Sub

    Private Sub writeCalculationProperties(wb As DocumentFormat.OpenXml.Spreadsheet.Workbook)

        'Устанавливаем, что автоматически производить полный расчёт, особенно если CalculationOnSave запрещён в приложении
        If wb.CalculationProperties Is Nothing Then

            wb.CalculationProperties = New CalculationProperties()

        End If

        ' Makes the opening application recompute all formulas on load.
        wb.CalculationProperties.FullCalculationOnLoad = True


    End Sub
    Private Sub writeConditionalFormattings(ws As DocumentFormat.OpenXml.Spreadsheet.Worksheet, excelSheet As XSheet)

        Dim cfList As xConditionalFormattings = excelSheet.conditionalFormattings

        For Each xfdbFormatting As xConditionalFormatting In cfList.cfList.Values
            Dim conditionalFormatting As New ConditionalFormatting()
            conditionalFormatting.Pivot = xfdbFormatting.Pivot
            ' Relative references in sqref and in rule formulas are resolved against the top-left
            ' of the first range, or against (0, 0) when there is no range.
            Dim CFCoors As New Coordinates(0, 0)
            If xfdbFormatting.refRanges.Count > 0 Then
                CFCoors.x = xfdbFormatting.refRanges(0).xMin
                CFCoors.y = xfdbFormatting.refRanges(0).yMin
            End If

            If conditionalFormatting.SequenceOfReferences Is Nothing Then conditionalFormatting.SequenceOfReferences = New ListValue(Of StringValue)()
            For Each reference As String In xfdbFormatting.SequenceOfReferences
                conditionalFormatting.SequenceOfReferences.Items.Add(toA1Formula(reference, CFCoors))
            Next

            For Each cfRule As xConditionalFormattingRule In xfdbFormatting.rules
                Dim conditionalFormattingRule1 As New ConditionalFormattingRule()
                conditionalFormattingRule1.Type = cfRule.ruleType
                conditionalFormattingRule1.FormatId = cfRule.formatId
                conditionalFormattingRule1.Priority = cfRule.priority
                conditionalFormattingRule1.StopIfTrue = cfRule.stopIfTrue

                For Each formula As String In cfRule.formulas
                    conditionalFormattingRule1.Append(New Formula(toA1Formula(formula, CFCoors)))
                Next

                conditionalFormatting.Append(conditionalFormattingRule1)
            Next

            ws.Append(conditionalFormatting)
        Next

    End Sub
    Private Sub writeCFStyles(workbookStylesPart As WorkbookStylesPart, excelSheet As XSheet)
        'для всех форматов из ФДБ, которые используются в ConditionalFormatting пишем в styles.xml элемент dxf
        ' и сохраняем в словари id нашего стиля - id формата(!) в массиве форматов OpenXml, и  id нашего стиля - индекс сформированного аналогичного стиля(!!), но в массиве стилей OpenXml 
        Dim cfList As xConditionalFormattings = excelSheet.conditionalFormattings

        For Each fdbStyle As XCellStyle In cfList.Styles.Values
            ' Writes one differential format per style used by the sheet's conditional formatting.
            getOrCreateDifferentialFormat(fdbStyle, workbookStylesPart.Stylesheet)
        Next
    End Sub

    Private Sub SetSheetOutlineProperties(ws As DocumentFormat.OpenXml.Spreadsheet.Worksheet)

        Dim sheetProperties = ws.SheetProperties
        If sheetProperties Is Nothing Then
            sheetProperties = New SheetProperties()
            ws.SheetProperties = sheetProperties
        End If

        Dim outlineProperties = sheetProperties.OutlineProperties
        If outlineProperties Is Nothing Then
            outlineProperties = New OutlineProperties
            sheetProperties.OutlineProperties = outlineProperties
        End If

        ' Summary rows sit above their detail and summary columns to the left, so group buttons
        ' appear above and to the left.
        outlineProperties.SummaryBelow = False
        outlineProperties.SummaryRight = False
    End Sub
    ''' <summary>
    ''' запись закрепления областей
    ''' </summary>
    ''' <param name="ws"></param>
    ''' <param name="frozenPaneCoors"></param>
    Private Sub FreezePanes(ws As DocumentFormat.OpenXml.Spreadsheet.Worksheet, frozenPaneCoors As Coordinates)
        ' Appends a frozen pane to the first sheet view, creating a view with WorkbookViewId 0
        ' when none exists. After clearSheetExt there is never one.
        Dim views = ws.SheetViews
        If views Is Nothing Then
            views = New SheetViews()
            ws.SheetViews = views
        End If

        Dim sheetView = views.GetFirstChild(Of SheetView)()
        If sheetView Is Nothing Then
            sheetView = New SheetView()
            sheetView.WorkbookViewId = 0

            views.AppendChild(sheetView)
        End If

        Dim pane = New DocumentFormat.OpenXml.Spreadsheet.Pane()

        pane.VerticalSplit = frozenPaneCoors.y 'если нет границы, то ставим 0 или удаляем элемент pane
        ' HorizontalSplit is the number of frozen columns, and VerticalSplit is the number of
        ' frozen rows.
        pane.HorizontalSplit = frozenPaneCoors.x
        ' The first scrolling cell is one column right and one row down: x=2, y=3 gives "C4", and
        ' (0, 0) gives "A1" with no split.
        pane.TopLeftCell = toA1Formula("R[1]C[1]", frozenPaneCoors)  '"A3"
        pane.ActivePane = PaneValues.BottomRight
        pane.State = PaneStateValues.Frozen
        sheetView.Append(pane)
    End Sub


    Private Sub AddAutoFilter(ws As DocumentFormat.OpenXml.Spreadsheet.Worksheet, excelSheet As XSheet)
        Dim autoFilterRef As Range = excelSheet.autoFilterRef
        ' An absolute R1C1 range is turned into A1: xMin 1, yMin 2, xMax 4 and yMax 10 give
        ' "A2:D10".
        Dim xcoors As String = "R" + autoFilterRef.yMin.ToString() + "C" + autoFilterRef.xMin.ToString() + ":" +
                               "R" + autoFilterRef.yMax.ToString() + "C" + autoFilterRef.xMax.ToString()

        xcoors = toA1Formula(xcoors, New Coordinates(autoFilterRef.xMin, autoFilterRef.yMin))
        Dim autoFilter As New AutoFilter()
        autoFilter.Reference = xcoors
        ws.Append(autoFilter)
    End Sub
#End Region
#Region "Запись метода writesheetXml"

    ''' <summary>
    ''' запись sheetExt, определенных атрибутом name.
    ''' </summary>
    ''' <param name="ws">Лист excel</param>
    ''' <param name="excelSheet">навзвание sheetExt</param>
    ''' <remarks></remarks>

    Private Sub writeSheetExt(ws As DocumentFormat.OpenXml.Spreadsheet.Worksheet, excelSheet As XSheet)
        ' Autofilter, conditional formatting and data validations are appended in this order,
        ' which is the order in which the worksheet schema lists them.
        SetSheetOutlineProperties(ws)
        FreezePanes(ws, excelSheet.frozenPaneCoors)
        AddAutoFilter(ws, excelSheet)
        writeConditionalFormattings(ws, excelSheet)
        writeDataValidations(ws, excelSheet)
    End Sub

#End Region
#End Region

End Class
End Namespace
