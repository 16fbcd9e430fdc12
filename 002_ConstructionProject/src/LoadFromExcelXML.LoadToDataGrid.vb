' Loads an Excel workbook, as .xlsx or XML spreadsheet, into the form's Worksheet grid, then sorts
' its cells by the workbook's named ranges into headers, key columns, columns to import, resource
' and role columns, and timephased plan, actual and comment values. LoadToDataGrid(excelBook)
' empties the grid and the header collections first, then builds columns, then rows, then places
' cells, and classifies each cell while placing it. The results are kept in form fields shared
' with the rest of the class. Helpers copy key fields between a grid row and an MSProject task
' through _fieldsDictionary, prepend notes to tasks, and set a hyperlink field to the
' best-matching file on disk.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Partial Friend Class LoadFromExcelXML
    Inherits System.Windows.Forms.Form

    ' 30/05/2011 - 02/08/2013 ImportData from Linear Check List



#Region "Load Data From Excel Utility Details"
    ''' <summary>
    ''' For each cell of the _keyColumns areas, the cell text names a field, which _fieldsDictionary
    ''' maps to a PjField. The task's value for that field is written into the same column of row
    ''' taskRowIdx. The key header rows therefore decide both which fields are copied and where each
    ''' value lands.
    ''' </summary>
    Private Sub WriteTaskKeyFields(ByVal taskRowIdx As Integer, _
                                   ByVal task As Microsoft.Office.Interop.MSProject.Task)
        Dim fieldName As String
        Dim pjField As Microsoft.Office.Interop.MSProject.PjField

        For Each area As CellsArea.CellsSimpleArea In _keyColumns.Areas
            For rowIdx As Integer = area.TopR To area.BottomR
                For colIdx As Integer = area.LeftC To area.RightC
                    fieldName = Worksheet.Rows(rowIdx).Cells(colIdx).Value
                    pjField = _fieldsDictionary.Item(fieldName)
                    Worksheet.Rows(taskRowIdx).Cells(colIdx).Value = task.GetField(pjField)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Does the reverse of WriteTaskKeyFields. It uses the same header-to-PjField lookup per key
    ''' column, but sets the task field from the value in row taskRowIdx.
    ''' </summary>
    Private Sub WriteTaskKeyFieldsFromCells(ByVal taskRowIdx As Integer, _
                                            ByVal task As Microsoft.Office.Interop.MSProject.Task)
        Dim fieldName As String
        Dim pjField As Microsoft.Office.Interop.MSProject.PjField

        For Each area As CellsArea.CellsSimpleArea In _keyColumns.Areas
            For rowIdx As Integer = area.TopR To area.BottomR
                For colIdx As Integer = area.LeftC To area.RightC
                    fieldName = Worksheet.Rows(rowIdx).Cells(colIdx).Value
                    pjField = _fieldsDictionary.Item(fieldName)
                    task.SetField(pjField, Worksheet.Rows(taskRowIdx).Cells(colIdx).Value)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Prepends a stamped line to the task notes, so the newest entry stays at the top. For
    ''' example, text "Checked" with the file box holding C:\in\list.xlsx gives "Checked [list.xlsx]
    ''' " followed by today's date in dd/MM/yyyy format, a newline, and then the old notes.
    ''' </summary>
    Private Sub AddNoteToTask(ByRef task As Microsoft.Office.Interop.MSProject.Task, _
                              ByVal text As String)
        Dim txt As String: Dim template As String
        Dim standardComment As String
        ' In Visual Basic, Nothing compares equal to String.Empty, so both a null and an empty
        ' text leave the notes unchanged.
        If text <> String.Empty Then
            template = vbNewLine
            standardComment = String.Concat(" [", IO.Path.GetFileName(filePath.Text), "] ", DateTime.Now.ToString("dd/MM/yyyy"))
            txt = text & standardComment & template
            task.Notes = String.Concat(txt, task.Notes)
            'Caution: Reading the Notes property of timescaled data TaskNote objects does not work in the .NET Framework if you call it from .Net Framework applications that run outside of Microsoft Project.The reason is .NET Framework's security restrictions. In Microsoft Project itself the same code runs properly and by design. Here is a workaround which allows your application to read the timescaled note text when run outside of Microsoft Project. Use Information.GetField instead of Information.GetValue to read the timescaled data from TaskNote object: Object note = proj.Selection as object; Object text = NativeMethods.GetField(note, PjNote.pjTaskNoteText, fieldOptions);
        End If

    End Sub

    Private Sub addHyperlinkToTask(ByVal toFind As String, _
                                   ByVal task As Microsoft.Office.Interop.MSProject.Task, _
                                   ByVal hyperlinkField As Microsoft.Office.Interop.MSProject.PjField _
                                   )
        Dim fileFound As String = ""
        Dim filesFound As New List(Of IO.FileInfo)

        ' A bare name such as "report" has an empty directory part, so the search falls back to
        ' the folder from SM.incomingDocsFolder.
        Dim pathPart As String = IO.Path.GetDirectoryName(toFind)
        Dim fileNamePaRt As String = IO.Path.GetFileName(toFind)
        If pathPart = "" Then pathPart = SM.incomingDocsFolder
        Dim Dir As New IO.DirectoryInfo(pathPart)

        ' The method does nothing if the folder does not exist or if toFind ends in a separator
        ' and has no file name.
        If Not Dir.Exists Or fileNamePaRt = String.Empty Then Exit Sub
        'cerco file con nome esatto
        For Each filot As IO.FileInfo In Dir.GetFiles
            ' An exact name match wins at once and ends the scan.
            If filot.Name = fileNamePaRt Then
                fileFound = filot.FullName
                Exit For
            End If

            ' Files only become candidates when toFind has no extension and their name without
            ' extension equals it. For "report", both report.pdf and report.docx qualify.
            If IO.Path.GetFileNameWithoutExtension(filot.Name) = fileNamePaRt And IO.Path.GetExtension(fileNamePaRt) = "" Then
                filesFound.Add(filot)
            End If
        Next
        'Non ho trovato il file come lo chiede l'utente, provo con il file più recente
        If fileFound = "" Then
            Dim nuovoFile As IO.FileInfo = Nothing
            For Each filot As IO.FileInfo In filesFound
                ' The first candidate seeds the comparison. Comparing it with itself changes
                ' nothing.
                If nuovoFile Is Nothing Then nuovoFile = filot
                If filot.LastWriteTime > nuovoFile.LastWriteTime Then
                    nuovoFile = filot
                End If
            Next
            If Not nuovoFile Is Nothing Then fileFound = nuovoFile.FullName
        End If

        ' When no file is found, the hyperlink field is left as it was.
        If fileFound <> "" Then
            PPInterop.SetTaskField(task, "", hyperlinkField, fileFound)
        End If

    End Sub

#End Region


    ''' <summary>
    ''' Closing with DialogResult.Cancel lets the caller of ShowDialog tell an aborted import apart
    ''' from a completed one.
    ''' </summary>
    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub selectFilePathButton_Click(sender As System.Object, e As System.EventArgs) Handles selectFilePathButton.Click
        ' Data is reloaded only when the user confirmed a file in the dialog. Cancelling the
        ' dialog keeps the current grid.
        If Me.SelectFilePath Then
            Me.FileDataLoad()
        End If

    End Sub

    ''' <summary>
    ''' Returns True and stores the chosen path in filePath only when the dialog ends with OK. The
    ''' dialog opens at the current path and lists only .xlsx and .xml files.
    ''' </summary>
    Private Function SelectFilePath() As Boolean
        Dim ofd As New OpenFileDialog()

        ofd.FileName = Me.filePath.Text
        ofd.Filter = String.Format("{0} Excel (*.xlsx,*.xml)|*.xlsx;*.xml", My.Resources.strings.Document)

        If ofd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Me.filePath.Text = ofd.FileName
            SelectFilePath = True
        Else
            SelectFilePath = False
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the grid from one sheet of excelBook, the one named in worksheetName. It records
    ''' where headers, key columns, columns to import, resource and role columns, and timephased
    ''' data lie. Any exception ends the load with LoadedWithErrors set. Whatever was filled in
    ''' before the exception stays in place.
    ''' </summary>
    Public Sub LoadToDataGrid(Optional ByVal excelBook As ExcelDocument.ExcelBook = Nothing)

        Dim resUids As Dictionary(Of Integer, Integer)
        Dim c As DataGridViewCell
        Dim maxColumn As Integer = 0
        Dim colIndex As Integer
        Dim headersRange As ExcelDocument.NamedRange = Nothing
        Dim taskNamesLocalRangeAreas As SortedDictionary(Of Integer, ExcelDocument.NamedRange)
        Dim headerRowsStackHeight As Integer
        Dim rowHeaderCellsStack As Stack(Of DataGridViewCell)
        Try
            ' Clearing happens before the Nothing checks, so a call with no book, or with a book
            ' lacking the named sheet, leaves an empty grid and empty header sets.
            _headersToLoad.Clear(Worksheet)
            _keyColumns.Clear(Worksheet)
            _headers.Clear(Worksheet)

            Worksheet.Rows.Clear()
            Worksheet.Columns.Clear()
            _baseHeaders.Clear()
            _receiverHeaders.Clear()

            If excelBook Is Nothing Then
                Exit Sub
            End If

            _excelSheet = Nothing
            For Each sheet As ExcelDocument.XSheet In excelBook.Sheets
                ' If several sheets share the name, the last one enumerated is used.
                If sheet.Name = Me.worksheetName.Text Then _excelSheet = sheet
            Next

            If (_excelSheet Is Nothing) Then
                Exit Sub
            End If

            ' The map from role codes to resource unique IDs may be Nothing. Role ranges are only
            ' processed when it is not.
            resUids = ResSheetLoader.LoadResourceSheet(excelBook)


            For Each xcol As ExcelDocument.XColumn In _excelSheet.Columns
                ' Each Excel column becomes a grid column whose name and header text are both the
                ' column ID. Add returns the new column's index.
                colIndex = Worksheet.Columns.Add(xcol.ID.ToString, xcol.ID.ToString)
                With Worksheet.Columns(colIndex)
                    ' Excel widths are scaled by 1.5 for the grid. For example, 40 becomes 60; a
                    ' narrower column (the forms' gap columns have width 0) keeps the grid's minimum.
                    .Width = Math.Max(xcol.Width * 1.5, .MinimumWidth)
                    .SortMode = DataGridViewColumnSortMode.NotSortable
                End With

            Next

            ' 14/08/2012
            ' cerco la massima colonna tra quelle nominate con "Headers" e "TaskNames"

            Dim tnRange As ExcelDocument.NamedRange
            Dim tnrN As Integer
            ' The sorted dictionary keeps numbered TaskNames ranges in ascending number order, so
            ' their parts are merged in that order below.
            taskNamesLocalRangeAreas = New SortedDictionary(Of Integer, ExcelDocument.NamedRange)

            For Each nr As ExcelDocument.NamedRange In excelBook.NamedRanges
                If nr.Name = "Headers" Then

                    headersRange = nr
                End If
                ' A range named exactly "TaskNames" is kept as is, but it is replaced further down
                ' if any numbered TaskNames_N ranges exist.
                If nr.Name = "NewTasks" Then _newTaskNamesRange = nr
                If nr.Name = "TaskNames" Then
                    _taskNamesLocalRange = nr
                ElseIf nr.Name.StartsWith("TaskNames") Then
                    ' BASELINE_TN_0
                    Try
                        ' "TaskNames_3" becomes key 3. A name that does not reduce to an integer,
                        ' such as "TaskNamesX", makes the conversion throw. A repeated number
                        ' makes Add throw. In both cases the range is skipped, and for a repeated
                        ' number the first one seen is kept.
                        tnrN = CType(nr.Name.Replace("TaskNames_", ""), Integer)
                        taskNamesLocalRangeAreas.Add(tnrN, nr)
                    Catch ex As Exception
                        Continue For
                    End Try
                End If
            Next
            If taskNamesLocalRangeAreas.Count > 0 Then
                ' All numbered TaskNames parts are merged into a single range, lowest number
                ' first.
                _taskNamesLocalRange = New ExcelDocument.NamedRange("TaskNamesLocalRange")
                For Each tnRange In taskNamesLocalRangeAreas.Values
                    _taskNamesLocalRange.AddPart(tnRange.Parts)
                Next

            End If

            If (headersRange IsNot Nothing) Then
                ' maxColumn becomes the rightmost column of any Headers part with positive left
                ' and right columns. It stays 0 when there is no Headers range.
                For Each cr As ExcelDocument.CellsRange In headersRange.Parts
                    Dim lcol As Integer = cr.TopLeft.x
                    Dim rcol As Integer = cr.BottomRight.x
                    ' 06/12/2013 ***
                    'leggo la colonna finale dell'area Headers solo se sono sulla 
                    ' riga 1 e su riga 2 (areationi multiple all'interno dello stesso nome)
                    If (lcol > 0 And rcol > 0) Then
                        If rcol > maxColumn Then maxColumn = rcol
                    End If
                    ' *************
                Next
            End If


            ' espando lo schema in base al numero massimo di colonne scoperte
            For colIndex = Worksheet.ColumnCount + 1 To maxColumn
                Worksheet.Columns.Add(colIndex.ToString, colIndex.ToString)
            Next

            loadingProgressBar.Value = 0
            Me.headersArea.Text = ""

            Dim workingIndex As Integer = 0
            headerRowsStackHeight = 0
            rowHeaderCellsStack = New Stack(Of DataGridViewCell)

            ' One grid row per sheet row, labelled with the row ID. Cells below are placed by
            ' their y coordinate minus one, so the sheet's rows must cover every y that its cells
            ' use.
            For Each r As ExcelDocument.XRow In _excelSheet.Rows
                Dim newRowIdx As Integer = Worksheet.Rows.Add()
                Worksheet.Rows(newRowIdx).HeaderCell.Value = r.ID.ToString
            Next


            For Each xc As ExcelDocument.XCell In _excelSheet.Cells
                Dim rowIndex As Integer = xc.Coors.y
                colIndex = xc.Coors.x

                Dim cellStyle As ExcelDocument.XCellStyle = excelBook.Styles(xc.StyleId)
                ' An unknown StyleId falls back to the workbook's first style.
                If cellStyle Is Nothing Then cellStyle = excelBook.Styles(0)

                ' These two are kept across cells, so the header stack holds every candidate cell
                ' pushed during the load.

                If colIndex <= Worksheet.ColumnCount Then
                    c = Worksheet.Rows(rowIndex - 1).Cells(colIndex - 1)
                    CellExtData.CreateCellExtData(c, xc, cellStyle)

                    'cerco le aree nominate e assegno le variabili
                    Dim isHeaderCell As Boolean = False
                    Dim isUId As Boolean = False
                    Dim importToLoad As Boolean = False

                    Dim isTskResUidCell As Boolean = False

                    ' Every named range that contains this cell is checked by name. Several flags
                    ' and collections can therefore be set for one cell.
                    For Each nr As ExcelDocument.NamedRange In excelBook.NamedRanges.GetRangesForCell(xc)
                        If nr.Name = "Headers" Then isHeaderCell = True
                        If nr.Name = "Unique_ID" Then
                            _syncCodeNamedRange = nr
                            isUId = True
                        End If

                        ' ***************************************
                        '   07/11/2013  ResUID Deleted
                        ' ***************************************
                        If nr.Name = "ResUID_Task" Then
                            isTskResUidCell = True
                        End If

                        ' Columns to import are stored as zero-based grid column indexes. A Base
                        ' load takes only "toLoad". A Receiver load takes both "toReciever" and
                        ' "toLoad".
                        If Me.LoadType = ExcelLoadType.Base And nr.Name = "toLoad" Then
                            _baseHeaders.Add(xc.Coors.x - 1)
                            importToLoad = True
                        End If

                        If Me.LoadType = ExcelLoadType.Receiver Then
                            If nr.Name = "toReciever" Then
                                _receiverHeaders.Add(xc.Coors.x - 1)
                                importToLoad = True
                            End If
                            If nr.Name = "toLoad" Then
                                _baseHeaders.Add(xc.Coors.x - 1)
                                importToLoad = True
                            End If
                        End If

                        If nr.Name = "TimephasedData_Dates" Then
                            Dim d As DateTime

                            ' Text dates are parsed first. Otherwise the value is read as an OLE
                            ' Automation date serial number. Dates are appended in the order cells
                            ' are enumerated.
                            If Not DateTime.TryParse(xc.Value, d) Then
                                d = DateTime.FromOADate(xc.Value)
                            End If

                            _tsdDates.Add(d)

                        End If

                        If nr.Name.StartsWith("PlanTimephased") Then

                            ' Timephased values are grouped per zero-based grid row. Each row's
                            ' list grows in cell enumeration order.
                            Dim rowi As Integer = xc.Coors.y - 1
                            Dim rowList As ArrayList = Nothing

                            _tsdPlanDic.TryGetValue(rowi, rowList)
                            If rowList Is Nothing Then
                                rowList = New ArrayList
                                _tsdPlanDic.Add(rowi, rowList)
                            End If
                            ' An empty cell adds Nothing instead of a number, so later values keep
                            ' their positions in the row's list.
                            If CType(xc.Value, String) = String.Empty Then 'Patch object reference exception
                                rowList.Add(Nothing)
                            Else
                                ' The value is first passed through ixlemex.Misc.CleanNumber and
                                ' then converted to Double.
                                rowList.Add(CType(ixlemex.Misc.CleanNumber(xc.Value), Double))
                            End If

                        End If
                        ' Actual values are stored exactly like the plan values above, in
                        ' _tsdFactDic.
                        If nr.Name.StartsWith("ActualT") Then

                            Dim rowi As Integer = xc.Coors.y - 1
                            Dim rowList As ArrayList = Nothing

                            _tsdFactDic.TryGetValue(rowi, rowList)
                            If rowList Is Nothing Then
                                rowList = New ArrayList
                                _tsdFactDic.Add(rowi, rowList)
                            End If
                            If CType(xc.Value, String) = String.Empty Then 'Patch object reference exception
                                rowList.Add(Nothing)
                            Else
                                rowList.Add(CType(ixlemex.Misc.CleanNumber(xc.Value), Double))
                            End If

                        End If
                        ' Comments are kept as raw cell values, with Nothing for empty cells, per
                        ' zero-based row.
                        If nr.Name.StartsWith("TimeComment") Then

                            Dim rowi As Integer = xc.Coors.y - 1
                            Dim rowList As ArrayList = Nothing

                            _tsdCommentsDic.TryGetValue(rowi, rowList)
                            If rowList Is Nothing Then
                                rowList = New ArrayList
                                _tsdCommentsDic.Add(rowi, rowList)
                            End If
                            If CType(xc.Value, String) = String.Empty Then 'Patch object reference exception
                                rowList.Add(Nothing)
                            Else
                                rowList.Add(xc.Value)
                            End If

                        End If

                        ' 14/11/2011
                        ' Nome risorsa per assegnazione task
                        If nr.Name = "ResUID_2" Then
                            ' If several cells carry this name, the last one enumerated sets
                            ' GantResUID.
                            GantResUID = CType(xc.Value, Integer)
                        End If


                        ' "ResColumn12" yields code 12, which is tied to this cell's grid column.
                        ' Names starting with "ResColumnData" are excluded. A suffix that is not
                        ' an integer throws and aborts the whole load through the outer handler.
                        If nr.Name.StartsWith("ResColumn") And Not nr.Name.StartsWith("ResColumnData") Then

                            'si cerca di ricavare il nome della colonna da 'NomeColonna_RigaN' dove N è un numero da convertire in integer
                            Dim resCode As Integer = CType(nr.Name.Substring("ResColumn".Length), Integer)
                            _resourceColumns.AddCell(c)
                            _resColumnUidDic.Add(c.ColumnIndex, resCode)
                        End If
                        ' "Role5" looks up role code 5 in the resource sheet map. If that map
                        ' gives 17, the column is tied to resource 17. A missing code, or a value
                        ' of 0 or less, leaves the column unassigned. Names ending in "Data" are
                        ' skipped.
                        If nr.Name.StartsWith("Role") And Not resUids Is Nothing And Not nr.Name.EndsWith("Data") Then
                            'si cerca di ricavare il nome della colonna da 'NomeColonna_RigaN' dove N è un numero da convertire in integer
                            Dim roleCode As Integer = CType(nr.Name.Substring("Role".Length), Integer)
                            If resUids.ContainsKey(roleCode) Then
                                Dim resUid As Integer = resUids(roleCode)
                                If resUid > 0 Then
                                    _resourceColumns.AddCell(c)
                                    _resColumnUidDic.Add(c.ColumnIndex, resUid)

                                End If
                            End If

                        End If

                        ' 31/05/2011
                        ' Code note:
                        ' 1. I added a condition to fix this name to corresponding PjFields
                        ' For this concern CustomFieldSchemas 'Assign Res' and 'Work Used'
                        '
                        ' 2. I also tried to find a place witin this procedure which can detect
                        ' when field is key but I failed to found it. Is It really necessary ?
                        '
                        If nr.Name = "AssignResColumn" Then
                            ' These column indexes are zero-based grid indexes. If several cells
                            ' carry the same name, the last one wins.
                            _assignResColumnIdx = c.ColumnIndex
                        End If

                        ' 31/05/2011 01/06/2011
                        ' Detect "Overrun_" and "RemainWork_" and converts
                        ' into PjFields

                        If nr.Name = "Overrun_" Then
                            _OverrunColumnIdx = c.ColumnIndex
                        End If
                        If nr.Name = "RemainWork_" Then
                            _RemainWorkColumnIdx = c.ColumnIndex
                        End If
                    Next

                    '04/05/2011
                    '31/05/2011
                    '01/06/2011
                    If isHeaderCell Then

                        Dim headerText As String = String.Empty
                        ' TryGetValue sets headerText to Nothing when the cell text is not a
                        ' schema key, so the next line then falls back to the cell text itself.
                        Me._fieldSchemaDictionary.TryGetValue(c.Value, headerText)

                        If headerText Is Nothing Then headerText = CType(c.Value, String)
                        ' A resource unique-ID header is treated as the plain unique-ID field.
                        If headerText = My.Resources.ApplicationDependentStrings.FIELD_RES_UNIQUE_ID Then
                            headerText = My.Resources.ApplicationDependentStrings.FIELD_UNIQUE_ID
                        End If

                        If Me.IsHeader(headerText) Then
                            ' NON ho mai visto un foglio che avesse sia le colonne titolate di risorse e che differenziate per task con lo stesso nome.
                            ' bisognerebbe quindi controllare quando si chiama il caricamento delle risorse se non debba travasare l'UniqueID a ResUniqueID nel datagrid
                            If workingIndex <> Integer.MaxValue Then
                                workingIndex = Integer.MaxValue
                                _headers.Clear(Worksheet)
                            End If

                            _headers.AddCell(c)
                            ' Key, resource-key and to-load sets are only filled from cells that
                            ' are both inside Headers and recognised by IsHeader.
                            If isUId Then
                                _keyColumns.AddCell(c)
                            End If

                            If isTskResUidCell Then
                                _keyResColumns.AddCell(c)
                            End If

                            If importToLoad Then
                                _headersToLoad.AddCell(c)
                            End If


                        End If
                    Else

                        ' Cells outside the Headers range are stacked as header candidates only
                        ' while no recognised Headers cell has been met, that is while
                        ' workingIndex is still 0.
                        If workingIndex < 1 Then
                            If IsHeader(c.Value) Then
                                headerRowsStackHeight += 1
                                rowHeaderCellsStack.Push(c)
                            End If
                        End If
                    End If
                End If

            Next
            ' 28/11/2013 caso di layout ripetuto per due righe
            If headerRowsStackHeight > workingIndex Then
                _headers.Clear(Worksheet)
                While rowHeaderCellsStack.Count > 0
                    _headers.AddCell(rowHeaderCellsStack.Pop)
                End While
            End If

            CreateHeadersList()
            Me.headersArea.Text = _headers.ToString
            Me.IDArea.Text = _keyColumns.ToString
            Me.headersToLoadArea.Text = _headersToLoad.ToString
            SetIDMarksInHeadersList()
            SetToLoadMarksInHeadersList()

        Catch ex As Exception
            ' Any failure in the load, including a bad named-range suffix or date value, ends up
            ' here. The cells and collections filled so far are kept.
            LoadedWithErrors = True
            Misc.ShowExtError("", ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Shows the sheet named "TS" of the file at docPath in the given grid, with cell data and
    ''' styles only. No named-range classification is done here.
    ''' </summary>
    Public Sub LoadToDataGrid(ByVal grid As DataGridView, ByVal docPath As String)

        Dim ExcelDoc As New ExcelDocument.ExcelDoc
        Try
            ExcelDoc = ExcelDoc.Load(docPath)
        Catch ex As Exception
            ' A load failure is rethrown with a localized message, and the original exception is
            ' kept as the inner exception.
            Throw New Exception(My.Resources.messages.LoadFromExcelXML_doc, ex)
        End Try
        Dim excelBook As ExcelDocument.ExcelBook = ExcelDoc.WorkBook

        grid.Rows.Clear()
        grid.Columns.Clear()
        If Not excelBook Is Nothing Then

            For Each sheet As ExcelDocument.XSheet In excelBook.Sheets
                If sheet.Name = "TS" Then _excelSheet = sheet
            Next

            If Not _excelSheet Is Nothing Then

                Dim newColumn As DataGridViewColumn

                For Each c As ExcelDocument.XColumn In _excelSheet.Columns
                    Dim i As Integer = grid.Columns.Add(c.ID.ToString, c.ID.ToString)
                    newColumn = grid.Columns(i)
                    If c.Hidden Then
                        ' Hidden Excel columns get width 0. The others are scaled by 1.5, like the
                        ' main loader.
                        newColumn.Width = 0
                    Else
                        newColumn.Width = c.Width * 1.5
                    End If
                    newColumn.SortMode = DataGridViewColumnSortMode.NotSortable

                    'Prevent number of characters for exceding max Excel column count
                    If grid.Columns.Count = 655 And _excelSheet.Columns.Count > 655 Then
                        MessageBox.Show(My.Resources.messages.LoadFromExcelXML_MaxColumnCount, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit For
                    End If

                Next

                '17/09/2013 Add CellHistory
                Dim cellsHistory As Stack(Of DataGridViewCell)
                cellsHistory = New Stack(Of DataGridViewCell)

                For Each r As ExcelDocument.XRow In _excelSheet.Rows
                    Dim i As Integer = grid.Rows.Add()
                    grid.Rows(i).HeaderCell.Value = r.ID.ToString
                Next

                For Each xc As ExcelDocument.XCell In _excelSheet.Cells
                    Dim rowIndex As Integer = xc.Coors.y
                    Dim colIndex As Integer = xc.Coors.x

                    Dim cellStyle As ExcelDocument.XCellStyle = excelBook.Styles(xc.StyleId)
                    If cellStyle Is Nothing Then cellStyle = excelBook.Styles(0)

                    cellsHistory.Clear()

                    ' The same 1-based to 0-based placement as the main loader, with columns past
                    ' the grid's last one skipped.
                    If colIndex <= grid.ColumnCount Then
                        CellExtData.CreateCellExtData(grid.Rows(rowIndex - 1).Cells(colIndex - 1), xc, cellStyle)
                    End If

                Next

            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the value of the workbook's "Category" document property, taking the last one if
    ''' several exist. It returns an empty string when there is none. Load exceptions are swallowed
    ''' here.
    ''' </summary>
    Public Shared Function SchemaNameFromFile(ByVal filePath As String) As String

        Dim FileSchema As String = ""
        Dim ExcelDoc As New ExcelDocument.ExcelDoc
        Try
            ExcelDoc = ExcelDoc.Load(filePath)
        Catch ex As Exception

        End Try
        Dim excelBook As ExcelDocument.ExcelBook = ExcelDoc.WorkBook
        For Each dp As ExcelDocument.XDocProperty In excelBook.DocumentProperties
            If dp.Name = "Category" Then FileSchema = dp.Value
        Next
        Return FileSchema
    End Function

End Class
