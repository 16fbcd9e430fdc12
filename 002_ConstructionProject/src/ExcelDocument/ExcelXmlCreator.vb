' Converts between an in-memory workbook model (ExcelDoc with its ExcelBook, sheets, styles, cells
' and named ranges) and an XML Spreadsheet file in the Office spreadsheet namespaces. Save builds
' a fresh XmlDocument through WriteXml and writes it to a path. Load parses a path and rebuilds
' the model through readXml. The xDoc, excelDoc and nsmgr fields hold the state of the current
' call, and each Save or Load replaces them. The helpers createAndAppend and addXAttribute create
' every element and attribute written. convertValueToRead and convertValueToWrite translate cell
' values, so a percent-formatted number read back equals the number that was written.
Imports System.Xml

Namespace ExcelDocument

Public Class ExcelXmlCreator
    
    ''' <summary>
    ''' The ss namespace is the one every attribute is created in, and the default namespace of the
    ''' Workbook root. All elements that inherit their namespace from the root therefore land in it.
    ''' </summary>
    Const xmlns_ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
    Const xmlns_x As String = "urn:schemas-microsoft-com:office:excel"
    Const xmlns_o As String = "urn:schemas-microsoft-com:office:office"
    Const xmlns_pwa As String = "http://tempuri.org/myschema"
    Const xmlns_html As String = "http://www.w3.org/TR/REC-html40"
    ''' <summary>
    ''' Upper bounds used by readXml to reject a column or row Index, or a column Span, that would
    ''' pass the worksheet limits.
    ''' </summary>
    Const maxColumnCount As Integer = 16384
    Const maxRowCount As Integer = 1048576
    ''' <summary>
    ''' Built in readXml so that XPath queries can use the ss, x and o prefixes; elements in a
    ''' namespace cannot be matched by their bare names.
    ''' </summary>
    Dim nsmgr As XmlNamespaceManager
    Dim excelDoc As ExcelDoc
    Dim xDoc As XmlDocument


    ''' <summary>
    ''' With no ns given, the new element takes its parent's namespace URI. Children of Workbook
    ''' thus stay in ss, and children of DocumentProperties stay in o, without repeating the
    ''' namespace.
    ''' </summary>
    Private Function createAndAppend(name As String, appendTo As XmlNode, Optional ns As String = "") As XmlNode
        Dim node As XmlNode
        If ns <> String.Empty Then
            node = xDoc.CreateElement(name, ns)
        Else
            node = xDoc.CreateElement(name, appendTo.NamespaceURI)
        End If
        appendTo.AppendChild(node)
        Return node
    End Function

    ''' <summary>
    ''' Every attribute is created in the ss namespace whatever its name. Because the root declares
    ''' xmlns:ss, the serializer writes it as ss:Name, which is the form readXml looks up. The
    ''' element parameter also receives XmlNode arguments from WriteXml through implicit conversion.
    ''' </summary>
    Private Function addXAttribute(elem As XmlElement, name As String, value As String) As XmlAttribute
        Dim attr = xDoc.CreateAttribute(name, ExcelXmlCreator.xmlns_ss)
        attr.InnerText = value
        elem.Attributes.Append(attr)
        Return attr
    End Function

    ''' <summary>
    ''' WriteXml must run against a new XmlDocument. Reusing the previous one would append a second
    ''' declaration and root.
    ''' </summary>
    Public Sub Save(path As String, excelDoc As ExcelDoc)
        Me.xDoc = New XmlDocument()
        Me.excelDoc = excelDoc
        Me.WriteXml()
        Me.xDoc.Save(path)
    End Sub

    ''' <summary>
    ''' Returns the model built by readXml, which replaces the excelDoc field; any model passed to
    ''' an earlier Save is no longer held.
    ''' </summary>
    Public Function Load(path As String) As ExcelDoc
        Me.xDoc = New XmlDocument()
        Me.xDoc.Load(path)
        Me.readXml()
        Return Me.excelDoc
    End Function

    ''' <summary>
    ''' Works on the raw text taken from a Data element. An empty value returns at once and stays as
    ''' text. A Number becomes a Double, and under the "0%" format it is scaled by 100, so "0.25" is
    ''' returned as 25. DateTime values stay as text. Any exception is swallowed and the value keeps
    ''' whatever it held before the failing step. For example, a Nothing value fails on ToString and
    ''' stays Nothing, and a missing style leaves the already converted Double unscaled.
    ''' </summary>
    Private Sub convertValueToRead(ByRef value As Object, dataType As String, style As XCellStyle)
        Try
            If value.ToString() = String.Empty Then Exit Sub
            Select Case dataType
                Case "Number"
                    value = CDbl(value)
                    If style.NumberFormat = "0%" Then
                        value = value * 100
                    End If
                Case "DateTime"
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns a model value into the text and ss:Type written to a Data element; both parameters are
    ''' ByRef and may change. Under the "0%" format, "25%" loses the percent sign and is divided by
    ''' 100, so it is written as "0.25", the inverse of the read-side scaling. Numbers and dates go
    ''' through XmlConvert, so the output does not depend on the current culture. A value that fails
    ''' IsDate or IsNumeric is written unchanged with its type downgraded to "String".
    ''' </summary>
    Private Sub convertValueToWrite(ByRef value As String, ByRef dataType As String, style As XCellStyle)
        ' A missing style leaves the format empty, so no percent handling applies.
        Dim numberFormat As String = String.Empty
        If style IsNot Nothing Then
            numberFormat = style.NumberFormat
        End If
        If value.ToString() <> String.Empty Then

            Select Case dataType
                Case "DateTime"
                    If IsDate(value) Then
                        value = XmlConvert.ToString(Convert.ToDateTime(value), XmlDateTimeSerializationMode.Unspecified)
                    Else
                        value = value.ToString()
                        dataType = "String"
                    End If
                Case "Number"
                    If numberFormat = "0%" Then
                        value = value.ToString().Replace("%", String.Empty)
                        If IsNumeric(value) Then value = CDbl(value) / 100
                    End If
                    If IsNumeric(value) Then
                        value = XmlConvert.ToString(CDbl(value))
                    Else
                        value = value.ToString()
                        dataType = "String"
                    End If
                Case Else
                    value = value.ToString()
            End Select


        End If
    End Sub


    ''' <summary>
    ''' Parses the loaded document in this order: document properties, workbook named ranges,
    ''' styles, then worksheets. Styles must be filled before the sheets, because each cell looks up
    ''' its style for value conversion. Named ranges are created with a name only; their RefersTo is
    ''' not read, and sheet-level ranges get their parts later from NamedCell elements.
    ''' </summary>
    Private Sub readXml()
        Me.excelDoc = New ExcelDoc()
        Dim book As ExcelBook = New ExcelBook()
        Me.excelDoc.WorkBook = book
        Me.nsmgr = New XmlNamespaceManager(Me.xDoc.NameTable)
        Me.nsmgr.AddNamespace("ss", ExcelXmlCreator.xmlns_ss)
        Me.nsmgr.AddNamespace("x", ExcelXmlCreator.xmlns_x)
        Me.nsmgr.AddNamespace("o", ExcelXmlCreator.xmlns_o)

        ' The root must be an ss:Workbook element; the following lookups run against it.
        Dim xWorkBook As XmlElement = Me.xDoc.SelectSingleNode("ss:Workbook", Me.nsmgr)

        'DocumentProperties
        Dim xDocProps As XmlElement = xWorkBook.SelectSingleNode("o:DocumentProperties", Me.nsmgr)
        If xDocProps IsNot Nothing Then
            ' Each property is keyed by its element's qualified name and keeps its inner text as
            ' the value.
            For Each xDocProp As XmlElement In xDocProps.ChildNodes
                book.DocumentProperties.Add(xDocProp.Name, New XDocProperty(xDocProp.Name, xDocProp.InnerText))
            Next
        End If

        'Name
        Dim xNames As XmlElement = xWorkBook.SelectSingleNode("ss:Names", Me.nsmgr)
        If xNames IsNot Nothing Then
            For Each xRange As XmlElement In xNames.SelectNodes("ss:NamedRange", Me.nsmgr)
                Dim nr As NamedRange = New NamedRange(xRange.Attributes("ss:Name").Value)
                Me.excelDoc.WorkBook.NamedRanges.Add(nr)
            Next
        End If

        'Styles
        Dim xStyle As XCellStyle = Nothing
        Dim xStyles As XmlElement = xWorkBook.SelectSingleNode("ss:Styles", Me.nsmgr)
        ' The Styles element is expected to exist. Each child Style becomes an XCellStyle keyed by
        ' its ss:ID. Sub-elements that are absent leave their part as Nothing, or as the defaults
        ' below.
        For Each styleNode As XmlElement In xStyles.SelectNodes("ss:Style", Me.nsmgr)
            Dim ID As String = String.Empty
            Dim addValue As XmlAttribute = styleNode.Attributes("ss:ID")

            If addValue IsNot Nothing Then
                ID = addValue.Value
            End If
            Dim alignment As XAlignment = Nothing
            Dim AlignementX As XmlElement = styleNode.SelectSingleNode("ss:Alignment", Me.nsmgr)
            If AlignementX IsNot Nothing Then
                Dim vertical As String = String.Empty
                Dim addVert As XmlAttribute = AlignementX.Attributes("ss:Vertical")
                If addVert IsNot Nothing Then
                    vertical = addVert.Value
                End If
                Dim wrapText As Boolean = False
                Dim addwrap As XmlAttribute = AlignementX.Attributes("ss:WrapText")
                If addwrap IsNot Nothing Then
                    ' Boolean flags are read numerically, so "1" gives True and "0" gives False;
                    ' non-numeric text throws from CDbl.
                    wrapText = CDbl(addwrap.Value) = 1
                End If
                ' The horizontal alignment is always given as "Left"; only Vertical and WrapText
                ' come from the file.
                alignment = New XAlignment(vertical, wrapText, "Left")
            End If

            Dim borders As List(Of XBorder) = New List(Of XBorder)()
            Dim XborderCx As XmlElement = styleNode.SelectSingleNode("ss:Borders", Me.nsmgr)
            If XborderCx IsNot Nothing Then
                For Each XborderX As XmlElement In XborderCx.SelectNodes("ss:Border", Me.nsmgr)
                    Dim border As XBorder = Nothing
                    If XborderX IsNot Nothing Then
                        Dim position As String = String.Empty
                        Dim style As String = String.Empty
                        Dim color As String = String.Empty
                        ' A weight of -1 marks an attribute that was absent.
                        Dim weight As Integer = -1

                        Dim addPosition As XmlAttribute = XborderX.Attributes("ss:Position")
                        If addPosition IsNot Nothing Then
                            position = addPosition.Value
                        End If
                        Dim addstyle As XmlAttribute = XborderX.Attributes("ss:LineStyle")
                        If addstyle IsNot Nothing Then
                            style = addstyle.Value
                        End If
                        Dim addweight As XmlAttribute = XborderX.Attributes("ss:Weight")
                        If addweight IsNot Nothing Then
                            weight = CInt(addweight.Value)
                        End If
                        Dim addColor As XmlAttribute = XborderX.Attributes("ss:Color")
                        If addColor IsNot Nothing Then
                            color = addColor.Value
                        End If
                        border = New XBorder(position, style, weight, color)

                    End If
                    If border IsNot Nothing Then borders.Add(border)
                Next
            End If

            Dim font As XFont = Nothing
            Dim fontX As XmlElement = styleNode.SelectSingleNode("ss:Font", Me.nsmgr)
            If fontX IsNot Nothing Then
                Dim color As String = String.Empty
                Dim bold As Boolean = False
                Dim name As String = String.Empty
                ' A size of -1 marks an absent Size attribute. WriteXml uses the same value to
                ' decide whether to omit Size.
                Dim size As Integer = -1
                Dim addName As XmlAttribute = fontX.Attributes("ss:FontName")
                If addName IsNot Nothing Then
                    name = addName.Value
                End If
                Dim addColor As XmlAttribute = fontX.Attributes("ss:Color")
                If addColor IsNot Nothing Then
                    color = addColor.Value
                End If
                Dim addBold As XmlAttribute = fontX.Attributes("ss:Bold")
                If addBold IsNot Nothing Then
                    bold = (CDbl(addBold.Value) = 1)
                End If
                Dim addSize As XmlAttribute = fontX.Attributes("ss:Size")
                If addSize IsNot Nothing Then
                    size = CInt(addSize.Value)
                End If
                font = New XFont(bold, color, size)
            End If

            Dim interior As XInterior = Nothing
            Dim interiorX As XmlElement = styleNode.SelectSingleNode("ss:Interior", Me.nsmgr)
            If interiorX IsNot Nothing Then
                Dim color As String = String.Empty
                Dim pattern As String = String.Empty
                Dim addColor As XmlAttribute = interiorX.Attributes("ss:Color")
                If addColor IsNot Nothing Then
                    color = addColor.Value
                End If
                Dim addPattern As XmlAttribute = interiorX.Attributes("ss:Pattern")
                If addPattern IsNot Nothing Then
                    pattern = addPattern.Value
                End If
                interior = New XInterior(color, pattern)
            End If

            Dim numberFormat As String = String.Empty
            Dim numberFormatX As XmlElement = styleNode.SelectSingleNode("ss:NumberFormat", Me.nsmgr)
            If numberFormatX IsNot Nothing Then
                Dim addNb As XmlAttribute = numberFormatX.Attributes("ss:Format")
                If addNb IsNot Nothing Then
                    numberFormat = addNb.Value
                End If
            End If

            Dim protection As Boolean = False
            Dim protectionX As XmlNode = styleNode.SelectSingleNode("ss:Protection", Me.nsmgr)
            If protectionX IsNot Nothing Then
                Dim addProtect As XmlAttribute = protectionX.Attributes("ss:Protected")
                If addProtect IsNot Nothing Then
                    protection = (CDbl(addProtect.Value) = 1)
                End If
            End If

            xStyle = New XCellStyle(ID, String.Empty, alignment, interior, protection, numberFormat, font)
            xStyle.Borders = borders
            book.Styles.Add(xStyle.ID, xStyle)
        Next

        'WorkSheet
        For Each xTable As XmlElement In xWorkBook.SelectNodes("ss:Worksheet", Me.nsmgr)
            ' Every Worksheet needs an ss:Name, which becomes the key in book.Sheets.
            Dim sheet As XSheet = New XSheet(xTable.Attributes("ss:Name").Value)
            book.Sheets.Add(sheet.Name, sheet)

            Dim isProtectedAttr As XmlAttribute = xTable.Attributes("ss:Protected")
            If isProtectedAttr IsNot Nothing Then
                sheet.IsProtected = (CDbl(isProtectedAttr.Value) = 1)
            End If

            Dim xNames2 As XmlElement = xTable.SelectSingleNode("ss:Names", Me.nsmgr)
            If xNames2 IsNot Nothing Then
                For Each xRange As XmlElement In xNames2.SelectNodes("ss:NamedRange", Me.nsmgr)
                    Dim nr As NamedRange = New NamedRange(xRange.Attributes("ss:Name").Value)
                    sheet.NamedRanges.Add(nr)
                Next
            End If

            ' Columns are numbered from 1. colIndex always holds the number the next created
            ' column will get.
            Dim table As XmlElement = xTable.SelectSingleNode("ss:Table", Me.nsmgr)
            Dim colIndex As Integer = 1
            Dim column As XColumn = Nothing
            'handle each column
            For Each xCol As XmlElement In table.SelectNodes("ss:Column", Me.nsmgr)
                Dim indexAttr As XmlAttribute = xCol.Attributes("ss:Index")
                ' An explicit Index adds width-less filler columns for the gap. With colIndex 2
                ' and Index 5, columns 2, 3 and 4 are added, and the loop below then creates
                ' column 5.
                If indexAttr IsNot Nothing Then
                    Dim columnIndexValue As Integer = CInt(indexAttr.Value)
                    If columnIndexValue > ExcelXmlCreator.maxColumnCount Then
                        Throw New XmlException("Column index exceeds the worksheet column limit.")
                    End If
                    'addition of empty columns
                    For i As Integer = 1 To columnIndexValue - colIndex
                        column = New XColumn(colIndex)
                        sheet.Columns.Add(column.ID, column)
                        colIndex += 1
                    Next
                End If

                'handle all column's attribute : only width is currently supported
                Dim nbColumn As Integer = 0
                Dim spanAttr As XmlAttribute = xCol.Attributes("ss:Span")
                ' Span counts the columns after the first, so the loop below runs nbColumn + 1
                ' times. A Span of 2 creates three columns with the same width. The check rejects
                ' a span that would run past maxColumnCount from the current position; at colIndex
                ' 16380, a Span of 5 exceeds 4 and throws.
                If spanAttr IsNot Nothing Then
                    nbColumn = CInt(spanAttr.Value)
                    If nbColumn > ExcelXmlCreator.maxColumnCount - colIndex Then
                        Throw New XmlException("Column span exceeds the worksheet column limit.")
                    End If
                End If
                For i As Integer = 0 To nbColumn
                    column = New XColumn(colIndex)
                    Dim widthAttr As XmlAttribute = xCol.Attributes("ss:Width")
                    If widthAttr IsNot Nothing Then
                        column.Width = CDbl(widthAttr.Value)
                    End If
                    sheet.Columns.Add(column.ID, column)
                    colIndex += 1
                Next
            Next

            ' rowIndex is the number of the last row created. A Row without Index advances it by
            ' one.
            Dim rowIndex As Integer = 0
            'handle each row
            For Each rowNode As XmlElement In table.SelectNodes("ss:Row", Me.nsmgr)
                'handle empty rows
                Dim indexAttr As XmlAttribute = rowNode.Attributes("ss:Index")
                Dim nbRowsToHandle As Integer = 1
                ' An Index of n creates every row from rowIndex + 1 through n, so a gap is filled
                ' with empty rows. With rowIndex 2 and Index 5, rows 3, 4 and 5 are added, and the
                ' cells go to row 5. An Index not above rowIndex adds no row, and its cells attach
                ' to the last row created.
                If indexAttr IsNot Nothing Then
                    Dim rowIndexValue As Integer = CInt(indexAttr.Value)
                    If rowIndexValue > ExcelXmlCreator.maxRowCount Then
                        Throw New XmlException("Row index exceeds the worksheet row limit.")
                    End If
                    nbRowsToHandle = rowIndexValue - rowIndex
                End If
                For i As Integer = 1 To nbRowsToHandle
                    rowIndex += 1
                    Dim row As XRow = New XRow(rowIndex)
                    sheet.Rows.Add(row.ID, row)
                Next

                ' Cell positions restart at 1 in each row. An ss:Index jumps to that column, and
                ' each cell then advances the position by one.
                Dim cellIndex As Integer = 1
                'handle each cell
                For Each cellNode As XmlElement In rowNode.SelectNodes("ss:Cell", Me.nsmgr)
                    'handle empty Cell
                    Dim cellIndexAttr As XmlAttribute = cellNode.Attributes("ss:Index")
                    If cellIndexAttr IsNot Nothing Then
                        cellIndex = CInt(cellIndexAttr.Value)
                    End If
                    Dim styleId As String = String.Empty
                    Dim addStyleId As XmlAttribute = cellNode.Attributes("ss:StyleID")
                    If addStyleId IsNot Nothing Then
                        styleId = addStyleId.InnerText
                    End If
                    Dim xData As XmlElement = cellNode.SelectSingleNode("ss:Data", Me.nsmgr)
                    Dim value As Object = Nothing
                    Dim dataType As String = "String"
                    ' A cell without a Data element keeps a Nothing value and the "String" type.
                    If Not xData Is Nothing Then
                        value = xData.InnerText
                        Dim addtype As XmlAttribute = xData.Attributes("ss:Type")
                        If addtype IsNot Nothing Then
                            dataType = addtype.InnerText
                        End If
                    End If
                    ' The style is fetched before conversion so that the "0%" format can rescale
                    ' the value.
                    Dim style As XCellStyle = book.Styles(styleId)
                    convertValueToRead(value, dataType, style)
                    Dim cell As XCell = New XCell(New Coordinates(cellIndex, rowIndex), value, dataType, "")
                    sheet.AddCell(cell)
                    ' Each NamedCell adds this cell, as a single-cell range, to every sheet-level
                    ' named range with that name. Workbook-level ranges are not matched here.
                    For Each xNamedCell As XmlElement In cellNode.SelectNodes("ss:NamedCell", Me.nsmgr)
                        For Each nr As NamedRange In sheet.NamedRanges
                            If nr.Name = xNamedCell.Attributes("ss:Name").Value Then
                                nr.Parts.Add(New CellsRange(cell.Sheet.Name, cell.Coors))
                            End If
                        Next
                    Next
                    ' A StyleID that names no loaded style is replaced by "Default", as is a
                    ' missing StyleID.
                    Dim styleIdAttr As XmlAttribute = cellNode.Attributes("ss:StyleID")
                    If styleIdAttr IsNot Nothing Then
                        If book.Styles.ContainsKey(styleIdAttr.Value) Then
                            cell.StyleId = styleIdAttr.Value
                        Else
                            cell.StyleId = "Default"
                        End If
                    Else
                        cell.StyleId = "Default"
                    End If
                    cellIndex += 1
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds a RefersTo string from the range parts, joined by commas. Each part is Sheet!TopLeft,
    ''' plus :BottomRight unless it is a single cell. For example, one part on sheet S from (x 1, y
    ''' 2) to (x 3, y 4) gives "S!R2C1:R4C3". A range with no parts gives an empty string, and
    ''' callers then omit the attribute.
    ''' </summary>
    Private Function getRangeReference(nr As NamedRange) As String
        Dim refersTo As String = String.Empty
        For Each range In nr.Parts
            If Not String.IsNullOrEmpty(refersTo) Then
                refersTo += ","
            End If
            refersTo += range.SheetName & "!"
            refersTo += getCoorReference(range.TopLeft)
            If Not range.SingleCell Then
                refersTo += ":"
                refersTo += getCoorReference(range.BottomRight)
            End If
        Next

        Return refersTo
    End Function

    ''' <summary>
    ''' R1C1 notation with x as the column and y as the row. A zero component is dropped, so (3, 5)
    ''' gives "R5C3", (0, 4) gives the whole-row form "R4", and (2, 0) gives "C2".
    ''' </summary>
    Private Function getCoorReference(coor As Coordinates) As String
        Return IIf(coor.y > 0, "R" & coor.y, String.Empty) + IIf(coor.x > 0, "C" & coor.x, String.Empty)
    End Function

    ''' <summary>
    ''' Writes the model into the empty xDoc in this order: declaration, processing instruction,
    ''' Workbook root with namespace declarations, Names, DocumentProperties, Styles, then one
    ''' Worksheet per sheet. Nothing is written when excelDoc is Nothing, and Save then stores an
    ''' empty document.
    ''' </summary>
    Private Sub WriteXml()
        If Me.excelDoc IsNot Nothing Then
            'XmlDeclaration
            Dim xDeclaration As XmlDeclaration = xDoc.CreateXmlDeclaration("1.0", String.Empty, String.Empty)
            xDoc.AppendChild(xDeclaration)

            'ProcessingInstruction
            Dim xInstr As XmlProcessingInstruction = Me.xDoc.CreateProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
            Me.xDoc.AppendChild(xInstr)

            'root node : WorkBook
            Dim workBook As XmlNode = xDoc.CreateElement("Workbook", ExcelXmlCreator.xmlns_ss)
            Me.xDoc.AppendChild(workBook)

            ' The prefixes are declared explicitly on the root, so the serializer uses ss:, o: and
            ' x: instead of inventing prefixes for namespaced attributes and elements.
            Dim xAttr As XmlAttribute = xDoc.CreateAttribute("xmlns:o")
            xAttr.Value = ExcelXmlCreator.xmlns_o
            workBook.Attributes.Append(xAttr)

            xAttr = xDoc.CreateAttribute("xmlns:x")
            xAttr.Value = ExcelXmlCreator.xmlns_x
            workBook.Attributes.Append(xAttr)

            xAttr = xDoc.CreateAttribute("xmlns:ss")
            xAttr.Value = ExcelXmlCreator.xmlns_ss
            workBook.Attributes.Append(xAttr)

            xAttr = xDoc.CreateAttribute("xmlns:pwa")
            xAttr.Value = ExcelXmlCreator.xmlns_pwa
            workBook.Attributes.Append(xAttr)

            xAttr = xDoc.CreateAttribute("xmlns:html")
            xAttr.Value = ExcelXmlCreator.xmlns_html
            workBook.Attributes.Append(xAttr)

            'WorkBook.Names (Named ranges)
            Dim xNames As XmlNode = createAndAppend("Names", workBook)
            For Each range As NamedRange In Me.excelDoc.WorkBook.NamedRanges
                Dim xNamedRange As XmlNode = createAndAppend("NamedRange", xNames)
                addXAttribute(xNamedRange, "Name", range.Name)
                Dim refersTo As String = getRangeReference(range)
                If Not refersTo = String.Empty Then
                    addXAttribute(xNamedRange, "RefersTo", refersTo)
                End If
            Next

            'WorkBook.DocumentPoperties
            If Me.excelDoc.WorkBook.DocumentProperties.Count > 0 Then
                ' DocumentProperties lives in the o namespace, and its child elements inherit it
                ' through createAndAppend.
                Dim xDocProps As XmlNode = Me.xDoc.CreateElement("DocumentProperties", ExcelXmlCreator.xmlns_o)
                workBook.AppendChild(xDocProps)
                For Each xProp As XDocProperty In Me.excelDoc.WorkBook.DocumentProperties
                    Dim xdocProp As XmlNode = createAndAppend(xProp.Name, xDocProps)
                    xdocProp.InnerText = xProp.Value
                Next
            End If

            'WorkBook.Styles
            Dim xStyles As XmlNode = createAndAppend("Styles", workBook)
            ' Each style is written with its ID. Alignment, Borders, Font, Interior and
            ' NumberFormat appear only when present. Protection is always written, so readXml sees
            ' an explicit 0 or 1.
            For Each style As XCellStyle In Me.excelDoc.WorkBook.Styles
                Dim cs As XmlNode = createAndAppend("Style", xStyles)
                addXAttribute(cs, "ID", style.ID)

                'Style Alignment
                If style.Alignment IsNot Nothing Then
                    Dim alignmentNode As XmlNode = createAndAppend("Alignment", cs)
                    addXAttribute(alignmentNode, "Vertical", style.Alignment.Vertical)
                    addXAttribute(alignmentNode, "WrapText", IIf(style.Alignment.WrapText, "1", "0"))
                End If

                'Style Borders
                If style.Borders.Count > 0 Then
                    Dim xBorders As XmlNode = createAndAppend("Borders", cs)
                    For Each border As XBorder In style.Borders
                        Dim xB As XmlNode = createAndAppend("Border", xBorders)
                        addXAttribute(xB, "Position", border.Position)
                        addXAttribute(xB, "LineStyle", border.LineStyle)
                        addXAttribute(xB, "Weight", border.Weight.ToString())
                        addXAttribute(xB, "Color", border.Color)
                    Next
                End If

                'Style font
                If style.Font IsNot Nothing Then
                    Dim fontNode As XmlNode = createAndAppend("Font", cs)
                    addXAttribute(fontNode, "Bold", IIf(style.Font.Bold, "1", "0"))
                    If style.Font.Color <> String.Empty Then
                        addXAttribute(fontNode, "Color", style.Font.Color)
                    End If
                    ' -1 is the "no size" marker set by readXml for a missing Size, so such fonts
                    ' round-trip without a Size attribute.
                    If style.Font.Size <> -1 Then
                        addXAttribute(fontNode, "Size", style.Font.Size.ToString())
                    End If
                End If

                'Style Interior
                If style.Interior IsNot Nothing Then
                    Dim interiorNode As XmlNode = createAndAppend("Interior", cs)
                    addXAttribute(interiorNode, "Color", style.Interior.Color)
                    addXAttribute(interiorNode, "Pattern", style.Interior.Pattern)
                End If

                'Numberformat
                If style.NumberFormat <> String.Empty Then
                    Dim xNumberFormat As XmlNode = createAndAppend("NumberFormat", cs)
                    addXAttribute(xNumberFormat, "Format", style.NumberFormat)
                End If

                'Style Protection
                Dim xProtection As XmlNode = createAndAppend("Protection", cs)
                addXAttribute(xProtection, "Protected", IIf(style.Protection, "1", "0"))

            Next

            'Workbook.Worksheets
            For Each sheet As XSheet In Me.excelDoc.WorkBook.Sheets
                'Worksheet
                Dim sheetNode As XmlNode = Me.createAndAppend("Worksheet", workBook, ExcelXmlCreator.xmlns_ss)
                addXAttribute(sheetNode, "Name", sheet.Name)
                addXAttribute(sheetNode, "Protected", IIf(sheet.IsProtected, "1", "0"))

                'Names (named ranges)
                Dim xSheetNames As XmlNode = Nothing
                ' The sheet's Names element is created only when ranges exist. The loop below does
                ' not run otherwise, so the Nothing node is never used.
                If sheet.NamedRanges.Count > 0 Then
                    xSheetNames = createAndAppend("Names", sheetNode)
                End If
                For Each range As NamedRange In sheet.NamedRanges
                    Dim xNamedRange As XmlNode = createAndAppend("NamedRange", xSheetNames)
                    addXAttribute(xNamedRange, "Name", range.Name)
                    Dim refersTo As String = getRangeReference(range)
                    If Not refersTo = String.Empty Then
                        addXAttribute(xNamedRange, "RefersTo", refersTo)
                    End If
                Next

                'Table
                Dim table As XmlNode = createAndAppend("Table", sheetNode)

                'column properties
                For Each column As XColumn In sheet.Columns
                    Dim columnNode As XmlNode = createAndAppend("Column", table)
                    addXAttribute(columnNode, "Index", column.ID)
                    addXAttribute(columnNode, "Width", XmlConvert.ToString(column.Width))
                Next

                'rows and cells
                Dim xRows As New Dictionary(Of Integer, XmlNode)
                For Each cell As XCell In sheet.Cells
                    Dim rowIndex As Integer = cell.Coors.y
                    Dim colIndex As Integer = cell.Coors.x
                    Dim rowNode As XmlNode = Nothing
                    If Not xRows.TryGetValue(rowIndex, rowNode) Then
                        rowNode = createAndAppend("Row", table)
                        addXAttribute(rowNode, "Index", rowIndex.ToString())
                        ' sheet.Rows must contain an entry for every row number used by a cell. A
                        ' hidden row is written with a height of 0.
                        If sheet.Rows(rowIndex).IsHidden Then
                            addXAttribute(rowNode, "Height", "0")
                        End If
                        xRows.Add(rowIndex, rowNode)
                    End If


                    Dim cellNode As XmlNode = createAndAppend("Cell", rowNode)
                    ' The column number is written on every cell. Because readXml honours
                    ' ss:Index, gaps and out-of-order cells keep their columns.
                    addXAttribute(cellNode, "Index", colIndex)
                    If cell.StyleId <> String.Empty Then addXAttribute(cellNode, "StyleID", cell.StyleId)
                    If cell.Formula <> String.Empty Then addXAttribute(cellNode, "Formula", cell.Formula)
                    ' A Nothing value writes no Data element, which readXml reads back as a
                    ' Nothing value.
                    If cell.Value IsNot Nothing Then
                        Dim xData As XmlNode = createAndAppend("Data", cellNode)
                        Dim type As String = cell.DataType
                        Dim value As String = cell.Value.ToString()
                        ' The lookup uses the cell's StyleId, so that ID must exist in the
                        ' workbook styles. The style's number format decides the percent
                        ' conversion.
                        Dim style As XCellStyle = Me.excelDoc.WorkBook.Styles(cell.StyleId)
                        Me.convertValueToWrite(value, type, style)
                        addXAttribute(xData, "Type", type)
                        xData.InnerText = value
                    End If
                    ' Each sheet-level range containing this cell gets a NamedCell child. readXml
                    ' uses these to rebuild the range parts.
                    For Each namedRange In sheet.NamedRanges.GetRangesForCell(cell)
                        Dim xNamedCell As XmlNode = createAndAppend("NamedCell", cellNode)
                        addXAttribute(xNamedCell, "Name", namedRange.Name)
                    Next
                Next

                'WorkSheet.WorkSheetOptions
                Dim xWorksheetOptions As XmlNode = createAndAppend("WorksheetOptions", sheetNode, ExcelXmlCreator.xmlns_x)
                createAndAppend("AllowSizeCols", xWorksheetOptions, ExcelXmlCreator.xmlns_x)
                createAndAppend("AllowSizeRows", xWorksheetOptions, ExcelXmlCreator.xmlns_x)
            Next
        End If
    End Sub

End Class

End Namespace
