' Loads an Excel XML spreadsheet into a preview form, finds the import schema whose ID equals the
' workbook's "Category" document property, and lets the user mark header, key and to-load cells on
' the grid before the data goes into a project. FileDataLoad reloads the schema list, reads the
' document properties, builds the column-to-field map from the schema's task fields, lists the
' sheets and passes the workbook to the grid loader. The three selection buttons store rectangles
' in CellsArea objects and sync checkboxes in the selectedFields grid through
' _selectedFieldsDictionary. CreateHeadersList rebuilds that map and both Set...Marks methods read
' it, so key and to-load marks only apply to columns that already have headers. TryLoad is the
' non-interactive entry: it loads the file, then either shows the dialog or goes straight to
' FindProjectAndUpdate.
Imports ixlemex
Imports Microsoft.Win32
Imports Microsoft.Office.Interop
Imports System.Text.RegularExpressions

Partial Class LoadFromExcelXML
    Inherits System.Windows.Forms.Form

    Public Sub FileDataLoad()
        Try
            ' An empty path returns quietly without setting LoadedWithErrors, and a path to a file
            ' that does not exist also skips everything below.
            If filePath.Text = "" Then
                Return
            End If
            If IO.File.Exists(filePath.Text) Then
                ' LoadSchemaList must run first because it refills xschema, which the schema
                ' lookup below reads; clearing the field map and schema name keeps the previous
                ' file's mapping from carrying over when no schema matches.
                LoadSchemaList()
                _fieldSchemaDictionary.Clear()
                SchemaName.Text = ""
                Dim doc As New ExcelDocument.ExcelDoc()
                ' A parse failure is rethrown with a resource message, keeping the original as the
                ' inner exception, and the outer handler reports it.
                Try
                    doc = doc.Load(filePath.Text)
                Catch loadEx As Exception
                    Throw New Exception(My.Resources.messages.LoadFromExcelXML_doc, loadEx)
                End Try
                Dim book As ExcelDocument.ExcelBook = doc.WorkBook
                Dim category As String = ""
                fileInfo.Text = My.Resources.strings.EXCEL_FILEINFO
                ' Each property becomes one "Name: Value" line of the info text; if "Category"
                ' appears more than once, the last value wins.
                For Each docProperty As ExcelDocument.XDocProperty In book.DocumentProperties
                    fileInfo.Text = fileInfo.Text & vbCrLf & docProperty.Name & ": " & docProperty.Value
                    If docProperty.Name = "Category" Then
                        category = docProperty.Value
                    End If
                Next
                ' XPathLiteral quotes the category so that quote characters in it cannot break the
                ' XPath expression.
                Dim schema As Xml.XmlNode = xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(category) & "]")
                If schema IsNot Nothing Then
                    Dim previewNode As Xml.XmlNode = schema.SelectSingleNode("Entity[@type='Task']/DisablePreview")
                    ' Only the presence of a DisablePreview element matters, not its content;
                    ' without a matching schema the flag keeps its earlier value.
                    _showPreview = previewNode Is Nothing
                    Dim projectNode As Xml.XmlNode = schema.SelectSingleNode("Entity[@type='Task']/Project")
                    If projectNode IsNot Nothing Then
                        ' The project name read here is joined to _pjFolder later in
                        ' FindProjectAndUpdate.
                        _boundToProject = True
                        Dim nameNode As Xml.XmlNode = projectNode.SelectSingleNode("Name")
                        _projectName = nameNode.InnerText
                    End If
                    Dim fieldsNode As Xml.XmlNode = schema.SelectSingleNode("Entity[@type='Task']/Fields")
                    For Each fieldNode As Xml.XmlNode In fieldsNode.ChildNodes
                        ' The map goes from the sheet column name ("name") to a normalised field
                        ' name, e.g. "% Complete" becomes "PercentComplete"; a repeated "name"
                        ' makes Add throw, which the outer handler turns into LoadedWithErrors.
                        Dim cfName As String = fieldNode.Attributes("cfName").Value
                        cfName = cfName.Replace(" ", "")
                        cfName = cfName.Replace("%", "Percent")
                        If cfName <> "ResourceNames" Then
                            _fieldSchemaDictionary.Add(fieldNode.Attributes("name").Value, cfName)
                        End If
                    Next
                End If
                Try
                    ' If assigning the text throws, the category is blanked so that the prompt
                    ' below is shown.
                    SchemaName.Text = category
                Catch schemaEx As Exception
                    category = ""
                End Try
                If category = "" Or SchemaName.Text = "" Then
                    MsgBox(My.Resources.messages.EXCEL_Select_schema, MsgBoxStyle.OkOnly)
                End If
                ' Each button takes its area's mark colour so the user can match buttons to
                ' highlighted cells.
                selectHeadersAreaButton.BackColor = _headers.Mark
                selectHeadersToLoadAreaButton.BackColor = _headersToLoad.Mark
                selectIDAreaButton.BackColor = _keyColumns.Mark
                worksheetName.Items.Clear()
                For Each sheet As ExcelDocument.XSheet In book.Sheets
                    worksheetName.Items.Add(sheet.Name)
                Next
                If worksheetName.Items.Count > 0 Then
                    worksheetName.Text = CStr(worksheetName.Items(0))
                End If
                LoadToDataGrid(book)
            End If
        Catch ex As Exception
            ' Any failure in the load sets LoadedWithErrors for the caller and shows the full
            ' exception text.
            LoadedWithErrors = True
            Misc.ShowExtError("", ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Null or empty values are never headers; otherwise the application's own field-name lookup
    ''' decides, and because it throws on unknown names the catch is the "not found" path. For two
    ''' culture IDs it then checks the LocalName and LocalNameUA columns of PjTaskFields, doubling
    ''' single quotes for the Select filter syntax.
    ''' </summary>
    Private Function IsHeader(ByVal val As Object) As Boolean
        Dim result As Boolean = False
        If val IsNot Nothing AndAlso val.ToString() <> "" Then
            Try
                PPInterop.application.FieldNameToFieldConstant(CStr(val), MSProject.PjFieldType.pjTask)
                result = True
            Catch ex As Exception
                If Connect.CultureID = 1049 OrElse Connect.CultureID = 1058 Then
                    Try
                        If PPInterop.PjTaskFields.Select("LocalName='" & val.ToString().Replace("'", "''") & "'").Length > 0 Then
                            result = True
                        Else
                            result = PPInterop.PjTaskFields.Select("LocalNameUA='" & val.ToString().Replace("'", "''") & "'").Length > 0
                        End If
                    Catch selectEx As Exception
                        result = False
                    End Try
                End If
            End Try
        End If
        Return result
    End Function

    ''' <summary>
    ''' Resolves the header text to a field constant like IsHeader, but with the localised fallback
    ''' for only one culture ID, and reports whether it is the unique-ID field from SM.
    ''' </summary>
    Private Function IsIDField(ByVal val As String) As Boolean
        ' The -1 start value means an unresolved name does not match the ID field.
        Dim field As MSProject.PjField = CType(-1, MSProject.PjField)
        Try
            field = PPInterop.application.FieldNameToFieldConstant(val, MSProject.PjFieldType.pjTask)
        Catch ex As Exception
            If Connect.CultureID = 1049 Then
                Dim rows As DataRow() = PPInterop.PjTaskFields.Select("LocalName='" & val.ToString().Replace("'", "''") & "'")
                If rows.Length > 0 Then
                    ' A localised match is resolved again through the row's canonical Name column.
                    field = PPInterop.application.FieldNameToFieldConstant(CStr(rows(0)("Name")), MSProject.PjFieldType.pjTask)
                Else
                    rows = PPInterop.PjTaskFields.Select("LocalNameUA='" & val.ToString().Replace("'", "''") & "'")
                    If rows.Length > 0 Then
                        field = PPInterop.application.FieldNameToFieldConstant(CStr(rows(0)("Name")), MSProject.PjFieldType.pjTask)
                    End If
                End If
            End If
        End Try
        Return field = SM.Excel_UniqueID_FieldId
    End Function

    ''' <summary>
    ''' Both the grid and the map are cleared together so the map never points at removed rows.
    ''' Every cell of every header area is walked row by row and becomes a grid row holding the ID
    ''' flag, an unchecked to-load flag, the header value and its row and column.
    ''' </summary>
    Private Sub CreateHeadersList()
        _selectedFieldsDictionary.Clear()
        selectedFields.Rows.Clear()
        Dim cellValue As Object
        Dim isID As Boolean
        For Each area As CellsArea.CellsSimpleArea In _headers.Areas
            For rowIdx As Integer = area.TopR To area.BottomR
                For colIdx As Integer = area.LeftC To area.RightC
                    cellValue = Worksheet.Rows(rowIdx).Cells(colIdx).Value
                    isID = IsIDField(CStr(cellValue))
                    selectedFields.Rows.Add(New Object() {isID, False, cellValue, rowIdx, colIdx})
                    ' The map is keyed by column index, so only the first header row over a
                    ' column is mapped.
                    If Not _selectedFieldsDictionary.ContainsKey(colIdx) Then
                        _selectedFieldsDictionary.Add(colIdx, selectedFields.Rows(selectedFields.RowCount - 1))
                    End If
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clears every ID checkbox, then checks the grid row mapped to each column of the key areas.
    ''' When a key column has no header in the map, the key selection is removed from the worksheet;
    ''' e.g. headers in columns 2 to 5 and a key area on column 7 clears the key area.
    ''' </summary>
    Private Sub SetIDMarksInHeadersList()
        Dim outOfHeaders As Boolean
        For Each row As DataGridViewRow In selectedFields.Rows
            row.Cells("selectedFields_ID").Value = False
        Next
        outOfHeaders = False
        For Each area As CellsArea.CellsSimpleArea In _keyColumns.Areas
            For colIdx As Integer = area.LeftC To area.RightC
                If _selectedFieldsDictionary.ContainsKey(colIdx) Then
                    _selectedFieldsDictionary(colIdx).Cells("selectedFields_ID").Value = True
                Else
                    outOfHeaders = True
                    Exit For
                End If
            Next
        Next
        If outOfHeaders Then
            _keyColumns.Clear(Worksheet)
        End If
    End Sub

    ''' <summary>
    ''' Works like SetIDMarksInHeadersList but for the to-load checkboxes and _headersToLoad.
    ''' </summary>
    Private Sub SetToLoadMarksInHeadersList()
        Dim outOfHeaders As Boolean
        For Each row As DataGridViewRow In selectedFields.Rows
            row.Cells("selectedFields_ToLoad").Value = False
        Next
        outOfHeaders = False
        For Each area As CellsArea.CellsSimpleArea In _headersToLoad.Areas
            For colIdx As Integer = area.LeftC To area.RightC
                If _selectedFieldsDictionary.ContainsKey(colIdx) Then
                    _selectedFieldsDictionary(colIdx).Cells("selectedFields_ToLoad").Value = True
                Else
                    outOfHeaders = True
                    Exit For
                End If
            Next
        Next
        If outOfHeaders Then
            _headersToLoad.Clear(Worksheet)
        End If
    End Sub

    ''' <summary>
    ''' FileDataLoad overwrites the backing field from the schema, which is why TryLoad saves and
    ''' may restore it.
    ''' </summary>
    Public Property ShowPreview() As Boolean
        Get
            Return _showPreview
        End Get
        Set(ByVal value As Boolean)
            _showPreview = value
        End Set
    End Property

    ''' <summary>
    ''' A bound schema runs UpdateMPP through ApplicationHelper.InteractWithProject with a path made
    ''' from _pjFolder and the project name, after logging the search; otherwise UpdateMPP gets
    ''' Nothing.
    ''' </summary>
    Private Sub FindProjectAndUpdate()
        If _boundToProject Then
            Dim projectPath As String = _pjFolder & "\" & _projectName
            _logger.Log(New InfoEntry(My.Resources.messages.LoadFromExcelXML_import, String.Format(My.Resources.messages.LoadFromExcelXML_findProject, _projectName)), CStr(_modName))
            ApplicationHelper.InteractWithProject(AddressOf UpdateMPP, projectPath, True)
            Return
        End If
        UpdateMPP(Nothing)
    End Sub

    ''' <summary>
    ''' When the license task limit is exceeded nothing is loaded and only LoadedWithErrors is set.
    ''' pathTemp is the file that is parsed, while pathReal is kept for the open-in-Excel and
    ''' open-folder buttons.
    ''' </summary>
    Friend Sub TryLoad(ByVal pathTemp As String, Optional ByVal ignorePreviewSettings As Boolean = False, Optional ByVal pathReal As String = "")
        If LicenseRestrictions.TaskLimitExceeded(True) Then
            LoadedWithErrors = True
            Return
        End If
        ' Saved before FileDataLoad because loading applies the schema's preview setting; with
        ' ignorePreviewSettings the caller's earlier value is put back.
        Dim savedShowPreview As Boolean = ShowPreview
        _pathReal = pathReal
        filePath.Text = pathTemp
        FileDataLoad()
        If ignorePreviewSettings Then
            ShowPreview = savedShowPreview
        End If
        ' When the preview is shown, the modal dialog takes over and FindProjectAndUpdate is not
        ' called from here.
        If _showPreview Then
            ShowDialog()
            Return
        End If
        FindProjectAndUpdate()
    End Sub

    ''' <summary>
    ''' Falls back to an empty Schemas root when the config file is missing, so xschema always has a
    ''' document element for the XPath lookups; the combo lists each Schema ID in document order.
    ''' </summary>
    Private Sub LoadSchemaList()
        SchemaName.Items.Clear()
        Dim schemasPath As String = SM.ExcelSchemasPath
        If ConfigManager.IsFileExist(schemasPath, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(schemasPath, "ExcelSchemas", xschema)
        Else
            xschema.LoadXml("<Schemas></Schemas>")
        End If
        Dim schemaNodes As Xml.XmlNodeList = xschema.GetElementsByTagName("Schema")
        For Each schemaNode As Xml.XmlNode In schemaNodes
            SchemaName.Items.Add(schemaNode.Attributes("ID").Value)
        Next
    End Sub

    Private Sub LoadFromExcelXML_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The saved path is only used when no path was set beforehand, so a path set by TryLoad
        ' before ShowDialog is not overwritten.
        If filePath.Text = "" Then
            Dim savedPath As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "ExcelXMLFilePath", Nothing)
            If savedPath IsNot Nothing Then
                filePath.Text = savedPath.ToString()
            End If
        End If
    End Sub

    Private Sub LoadFromExcelXML_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The current path is saved on every close, including an empty one.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "ExcelXMLFilePath", filePath.Text, RegistryValueKind.String)
    End Sub

    Private Sub selectHeadersToLoadAreaButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles selectHeadersToLoadAreaButton.Click
        ' The area is taken from the grid's current selection, then the to-load checkboxes are
        ' synced and the area is shown in R1C1 text.
        _headersToLoad.SelectArea(Worksheet.SelectedCells, Worksheet)
        SetToLoadMarksInHeadersList()
        headersToLoadArea.Text = _headersToLoad.ToString()
    End Sub

    Private Sub selectIDAreaButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles selectIDAreaButton.Click
        _keyColumns.SelectArea(Worksheet.SelectedCells, Worksheet)
        SetIDMarksInHeadersList()
        IDArea.Text = _keyColumns.ToString()
    End Sub

    Private Sub selectHeadersAreaButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles selectHeadersAreaButton.Click
        ' Reselecting headers rebuilds the list, so ID flags come from IsIDField again, to-load
        ' flags reset to unchecked, and existing key and to-load areas are not reapplied.
        _headers.SelectArea(Worksheet.SelectedCells, Worksheet)
        headersArea.Text = _headers.ToString()
        CreateHeadersList()
    End Sub

    Private Sub selectFieldsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles selectFieldsButton.Click
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub worksheetName_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles worksheetName.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Returns the inclusive end of a period starting at iStart: Week adds 6 days (day 1 gives day
    ''' 7), and Month goes to the day before the same day of the next month (day 15 gives day 14 of
    ''' the next month). Day and any other value return iStart unchanged.
    ''' </summary>
    Private Function addInterval(ByVal iStart As Date, ByVal interval As ExchangeTimeInterval) As Date
        Dim result As Date = iStart
        Select Case interval
            Case ExchangeTimeInterval.Week
                result = result.AddDays(6)
            Case ExchangeTimeInterval.Month
                result = result.AddMonths(1).AddDays(-1)
            Case ExchangeTimeInterval.Day
        End Select
        Return result
    End Function

    Private Sub bOpenInExcel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bOpenInExcel.Click
        ' Both open buttons need the real path, since filePath may hold a temporary copy.
        If String.IsNullOrEmpty(_pathReal) Then
            MessageBox.Show(My.Resources.strings.DOCSERVICES_STATUS_NOTFOUND, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End If
        Dim excelApp As Excel.Application = Nothing
        Try
            ' A new Excel instance opens the real file and is made visible before the form closes;
            ' on failure the instance is quit so no hidden process remains.
            excelApp = New Excel.Application()
            excelApp.Workbooks.Open(_pathReal)
            excelApp.Visible = True
            Close()
        Catch comEx As Runtime.InteropServices.COMException
            If excelApp IsNot Nothing Then
                excelApp.Quit()
            End If
            MessageBox.Show(My.Resources.Exceptions.ComException, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            If excelApp IsNot Nothing Then
                excelApp.Quit()
            End If
            Misc.ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub bOpenFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bOpenFolder.Click
        If String.IsNullOrEmpty(_pathReal) Then
            MessageBox.Show(My.Resources.strings.DOCSERVICES_STATUS_NOTFOUND, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End If
        Try
            ' The greedy match keeps everything up to the last backslash (or slash), e.g.
            ' "C:\Data\plan.xml" gives "C:\Data\".
            Process.Start(Regex.Match(_pathReal, ".*[\\/]").ToString())
            Close()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Wraps one grid cell and stores itself in the cell's Tag, so code holding only the grid cell
    ''' can reach the source Excel cell and its style history.
    ''' </summary>
    Public Class CellExtData
        Private unknown As Boolean = False

        Friend excelCell As ExcelDocument.XCell
        Friend Xcell As Xml.XmlNode
        Friend Xdata As Xml.XmlNode
        Friend Xtype As String
        Friend Xstyle As String = "Default"
        Friend Value As Object
        Friend CellXLSStyle As XLSStyle
        Friend CellStyles As New Stack(Of DataGridViewCellStyle)

        Private _cell As DataGridViewCell

        Friend Shared Sub CreateCellExtData(ByVal c As DataGridViewCell, ByVal cell As ExcelDocument.XCell, ByVal cellStyle As ExcelDocument.XCellStyle)
            ' The instance is not kept in a local; the constructor puts it in the cell's Tag,
            ' which is what keeps it reachable.
            Dim ext As New CellExtData(c, cell, cellStyle)
        End Sub

        Private Sub New(ByVal c As DataGridViewCell, ByVal excelCell As ExcelDocument.XCell, ByVal cellStyle As ExcelDocument.XCellStyle)
            _cell = c
            _cell.Tag = Me
            Me.excelCell = excelCell
            Try
                Select Case excelCell.DataType
                    Case "Number"
                        ' Numbers are cleaned, parsed and reformatted with PpCulture's number
                        ' format; with a "0%" style the raw value text with "%" appended is used
                        ' instead.
                        Value = CDbl(ixlemex.Misc.CleanNumber(CStr(excelCell.Value))).ToString(PPInterop.PpCulture.NumberFormat)
                        If cellStyle.NumberFormat = "0%" Then
                            Value = CStr(excelCell.Value) & "%"
                        End If

                    Case "DateTime"
                        ' Excel date formats are turned into .NET ones: the ";@" text section is
                        ' dropped, month "mm" becomes "MM" because .NET reads "mm" as minutes, and
                        ' "hh:mm" becomes 24-hour "HH:mm"; e.g. "dd\.mm\.yyyy;@" becomes
                        ' "dd\.MM\.yyyy".
                        Dim ds As String = cellStyle.NumberFormat.Replace(";@", "")
                        ds = ds.Replace("dd\.mm\.yy\", "dd\.MM\.yyyy\")
                        ds = ds.Replace("dd\.mm\.yy\", "dd\.MM\.yyyy\")
                        ds = ds.Replace("dd\.mm\.yyyy", "dd\.MM\.yyyy")
                        ds = ds.Replace("hh:mm", "HH:mm")
                        Value = CDate(excelCell.Value).ToString(ds)

                    Case "String"
                        Value = excelCell.Value

                    Case Else
                        Value = excelCell.Value
                End Select

                ' If any conversion throws, the cell value is not assigned, but the style below is
                ' still applied.
                _cell.Value = Value
            Catch e As Exception

            End Try
            _cell.Style = cellStyle.Convert()
        End Sub

        Friend ReadOnly Property IsKnownType() As Object
            Get
                Return Not unknown
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Nothing
        End Function

        ''' <summary>
        ''' The style is cloned before the colour changes so a style object shared with other cells
        ''' is not altered; each mark pushes one level, so two marks need two restores.
        ''' </summary>
        Friend Sub MarkCellWithNewBackColor(ByVal mark As Color)
            CellStyles.Push(_cell.Style)
            _cell.Style = _cell.Style.Clone()
            _cell.Style.BackColor = mark
        End Sub

        Friend Sub RestorePrevStyle()
            ' A restore with nothing pushed does nothing.
            If CellStyles.Count > 0 Then
                _cell.Style = CellStyles.Pop()
            End If
        End Sub

    End Class

    Partial Public Class CellsArea
        ''' <summary>
        ''' Holds one or more rectangles in zero-based row and column indices; both constructors add
        ''' a first area, so the Areas(0) properties always have a target. Only the colour
        ''' constructor sets Mark.
        ''' </summary>
        Friend Areas As New List(Of CellsSimpleArea)
        Friend Mark As Color

        Public Sub New(ByVal markColor As Color)
            Mark = markColor
            Areas.Add(New CellsSimpleArea())
        End Sub

        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Areas.Add(New CellsSimpleArea())
            RTop = top
            CLeft = left
            RBottom = bottom
            CRight = right
        End Sub

#Region "наследие"

        ''' <summary>
        ''' This and the next three properties read and write only the first area.
        ''' </summary>
        Friend Property RTop As Integer
            Get
                Return Areas(0).TopR
            End Get
            Set(ByVal val As Integer)
                Areas(0).TopR = val
            End Set
        End Property

        Friend Property CLeft As Integer
            Get
                Return Areas(0).LeftC
            End Get
            Set(ByVal val As Integer)
                Areas(0).LeftC = val
            End Set
        End Property

        Friend Property RBottom As Integer
            Get
                Return Areas(0).BottomR
            End Get
            Set(ByVal val As Integer)
                Areas(0).BottomR = val
            End Set
        End Property

        Friend Property CRight As Integer
            Get
                Return Areas(0).RightC
            End Get
            Set(ByVal val As Integer)
                Areas(0).RightC = val
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Writes each area in one-based R1C1 form followed by ";", e.g. TopR 0, LeftC 1, BottomR
        ''' 2, RightC 3 gives "R1C2:R3C4;", while a single cell at TopR 0, LeftC 1 gives "R1C2;".
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim res As String = ""
            For Each area As CellsSimpleArea In Areas
                res &= "R" & (area.TopR + 1).ToString() & "C" & (area.LeftC + 1).ToString()
                If Not area.LeftC = area.RightC Or Not area.TopR = area.BottomR Then
                    res &= ":R" & (area.BottomR + 1).ToString() & "C" & (area.RightC + 1).ToString()
                End If
                res &= ";"
            Next

            Return res
        End Function

    End Class

End Class
