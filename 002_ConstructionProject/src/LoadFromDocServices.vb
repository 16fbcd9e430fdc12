' Implements a form that lists the documents tracked by a document-tracking manager, checks each
' one on a document service for newer content, previews the selected workbook and imports,
' archives or stops tracking the ticked ones. The manager's DocumentsTable drives everything
' through DocumentsView. The grid shows that view, and its tick boxes are kept in step with the
' EnableSynch column in both directions. Status checks, imports and synchronization each download
' a file to TempFolder, work on the local copy and delete it afterwards. Syncronize opens each
' linked Microsoft Project file in turn and either imports the ready documents into it or exports
' from it, then closes the projects it opened and reloads the tracking data.
Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Linq
Imports System.Runtime.InteropServices
Imports System.Xml
Imports Microsoft.Office.Interop.MSProject

''' <summary>
''' The form holds one service client and one tracking manager for its whole life. The constructor
''' must receive both before any handler runs, because every action dereferences them.
''' </summary>
Public Class LoadFromDocServices
    ''' <summary>
    ''' Progress and log captions chosen in the constructor to match the kind of service client.
    ''' They stay empty when the client is none of the four handled kinds.
    ''' </summary>
    Private Excel_CheckingDocServiceUpdates As String = ""
    Private Excel_ConnectingToDocService As String = ""
    Private Excel_ImportFromDocService As String = ""

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Shared log. Each toolbar action clears it first and shows it at the end only when entries
    ''' with errors were added.
    ''' </summary>
    Private logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
#Enable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Owns DocumentsTable, ProjectsTable and InboxItems. Save persists edits to tracked rows, and
    ''' Load rereads them, which rebuilds the grid rows.
    ''' </summary>
    Dim docMgr As SkyDriveIntegration.DocumentTrackingManager
    Dim modName = My.Resources.strings.GL_mod_forms
    ''' <summary>
    ''' Destination folder passed to the export scenarios in Syncronize. It stays empty for an
    ''' unrecognized client kind.
    ''' </summary>
    Dim exportFolderPath As String = ""

    Dim serviceClient As SkyDriveIntegration.IDocServiceManager

    ''' <summary>
    ''' While True, LoadPreview returns at once. Syncronize raises it for the whole run so that
    ''' reloading the grid doesn't download and render previews, and clears it at the end.
    ''' </summary>
    Private disablePreview As Boolean = False
    ''' <summary>
    ''' Chooses captions and the export folder by the runtime type of the client. The type checks
    ''' run first because InitGridView may already set control values that raise handlers, and those
    ''' handlers use docMgr.
    ''' </summary>
    Sub New(ByVal client As SkyDriveIntegration.IDocServiceManager, ByVal trackingManager As SkyDriveIntegration.DocumentTrackingManager)

        ' This call is required by the designer.
        InitializeComponent()

        ' The checks run in order and the first match wins, so a client type derived from two of
        ' these classes gets the earlier branch's strings.
        If TypeOf client Is SkyDriveIntegration.SharepointServerManager Then
            Excel_CheckingDocServiceUpdates = My.Resources.strings.Excel_CheckingSharepointUpdates
            Excel_ConnectingToDocService = My.Resources.strings.Excel_ConnectingToSharepoint
            Excel_ImportFromDocService = My.Resources.strings.Excel_ImportFromSharepoint
            exportFolderPath = spLib
        ElseIf TypeOf client Is SkyDriveIntegration.SharepointOnlineManager Then
            Excel_CheckingDocServiceUpdates = My.Resources.strings.Excel_CheckingSharepointUpdates
            Excel_ConnectingToDocService = My.Resources.strings.Excel_ConnectingToSharepoint
            Excel_ImportFromDocService = My.Resources.strings.Excel_ImportFromSharepointOnline
            exportFolderPath = spoLib
        ElseIf TypeOf client Is SkyDriveIntegration.SkyDriveManager Then
            Excel_CheckingDocServiceUpdates = My.Resources.strings.Excel_CheckingSkyDriveUpdates
            Excel_ConnectingToDocService = My.Resources.strings.Excel_ConnectingToSD
            Excel_ImportFromDocService = My.Resources.strings.Excel_ImportFromSkyDrive
            exportFolderPath = sdFolderPath
        ElseIf TypeOf client Is SkyDriveIntegration.LocalFoldersManager Then
            Excel_CheckingDocServiceUpdates = My.Resources.strings.Excel_CheckingLocalFoldersUpdates
            Excel_ConnectingToDocService = My.Resources.strings.Excel_ConnectingToLocalFolders
            Excel_ImportFromDocService = My.Resources.strings.Excel_ImportFromLocalFolders
            exportFolderPath = LFExFormFolderPath

        End If

        serviceClient = client

        docMgr = trackingManager

        ' Needs docMgr to be set first, because the grid is bound to docMgr.DocumentsTable.
        InitGridView()

    End Sub
    ''' <summary>
    ''' Binds the grid to the tracked documents, sizes the form relative to the primary screen,
    ''' orders and renames the known columns, hides all other columns and sets the initial filter
    ''' controls. On a 1920×1080 screen the form opens at 1728×864, and it can't be shrunk below
    ''' 960×324.
    ''' </summary>
    Private Sub InitGridView()
        ' DocumentsView is the filtered view that every later action reads. Hiding grid rows does
        ' not remove them from the view, but RowFilter does.
        DocumentsView.Table = docMgr.DocumentsTable
        WinGrid1_DocsView.DataSource = DocumentsView
        WinGrid1_DocsView.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Row

        Dim ScreenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim ScreenHeight As Integer = Screen.PrimaryScreen.Bounds.Height

        Width = 0.9 * ScreenWidth
        Height = 0.8 * ScreenHeight
        MinimumSize = New Drawing.Size(0.5 * ScreenWidth, 0.3 * ScreenHeight)
        StartPosition = FormStartPosition.CenterScreen

        ' Without columns the grid has nothing to configure, so grouping, ticks and default filter
        ' settings are all skipped.
        If WinGrid1_DocsView.Columns.Count > 0 Then
            WinGrid1_DocsView.GroupColumn = WinGrid1_DocsView.Columns.Item("Project")

            WinGrid1_DocsView.AllowGroupCollapse = True
            WinGrid1_DocsView.CheckBoxes = True

            WinGrid1_DocsView.ShadeAlternateRows = True  'Each second row will have a gray background
            WinGrid1_DocsView.GridLines = WinFrame.WinGrid.GridLinesDisplayType.RowsAndColumns 'Display thin lines between rows and columns
            Dim displayCols = WinGrid1_DocsView.Columns.DisplayColumns 'This contains all columns that are currently displayed on the screen


            ' One display position per column, indexed by the column's current position. Known
            ' data columns get positions 0–7 and 9–12 in a fixed order. Every unknown column gets
            ' 13 and is hidden, although columns such as Hash and EnableSynch can still be read
            ' with GetCellValue.
            Dim indexes(WinGrid1_DocsView.Columns.Count - 1) As Integer
            For cnt As Integer = 0 To WinGrid1_DocsView.Columns.Count - 1

                Dim column = WinGrid1_DocsView.Columns(cnt)

                If TypeOf column Is WinFrame.WinGrid.Specialized.GridBooleanColumn Then
                    DirectCast(column, WinFrame.WinGrid.Specialized.GridBooleanColumn).DisplayType = WinFrame.WinGrid.BooleanDisplayType.CheckBox
                End If

                ' The match is on the bound property name, not the header. Renaming a DataTable
                ' column therefore drops it into the hidden Case Else group.
                Select Case column.DataPropertyName

                    Case "ResName"
                        column.HeaderText = My.Resources.strings.DocsCol_ResourceUID_h
                        indexes(cnt) = 0
                    Case "StatusName"
                        column.HeaderText = My.Resources.strings.DocsCol_StatusName_h
                        indexes(cnt) = 1
                    Case "LastChangedLocal"
                        column.HeaderText = My.Resources.strings.DocsCol_LastChangedLocal_h
                        indexes(cnt) = 2
                    Case "Project"
                        column.HeaderText = My.Resources.strings.DocsCol_ProjID_h
                        indexes(cnt) = 3
                    Case "PeriodLabel"
                        column.HeaderText = My.Resources.strings.DocsCol_Period_h
                        indexes(cnt) = 4
                    Case "Schema"
                        column.HeaderText = My.Resources.strings.DocsCol_SchemaName_h
                        indexes(cnt) = 5
                    Case "FullPath"
                        column.HeaderText = My.Resources.strings.DocsCol_FullPath_h
                        indexes(cnt) = 6

                    Case "MoveToArchve"
                        column.HeaderText = My.Resources.strings.DocsCol_MoveToArchve_h
                        indexes(cnt) = 7

                    Case "ID"
                        column.HeaderText = My.Resources.strings.DocsCol_ID_h
                        indexes(cnt) = 9

                    Case "EnableSynch"
                        column.HeaderText = My.Resources.strings.DocsCol_enable_h
                        indexes(cnt) = 10

                    Case "LoadPriority"
                        column.HeaderText = My.Resources.strings.DocsCol_LoadPriority_h
                        indexes(cnt) = 11


                    Case "Processed"
                        column.HeaderText = My.Resources.strings.DocsCol_Processed_h
                        indexes(cnt) = 12

                    Case Else
                        column.Visible = False 'Do not display this column
                        indexes(cnt) = 13
                End Select
            Next
            ' Applies all positions in one call after the loop, so the order doesn't depend on the
            ' order of the underlying DataTable columns.
            WinGrid1_DocsView.Columns.SetDisplayIndices(indexes)

            RadioButton1_ByProj.Checked = True
            CheckBox2_OpenPjonly.Checked = False
            CheckBox1_ChangedOnly.Checked = False

            dateFilter.Enabled = False

            ' The date filter starts out disabled, with a seven-day window ending today that is
            ' ready for when it is turned on.
            periodStart.Value = Now.Date - TimeSpan.FromDays(7)

            ' The formatter dictionary is global to the spreadsheet library, so it is registered
            ' only once across every instance of this form. LoadPreview's Custom format depends on
            ' this registration.
            If Not unvell.ReoGrid.DataFormat.DataFormatterManager.Instance.DataFormatters.ContainsKey(unvell.ReoGrid.DataFormat.CellDataFormatFlag.Custom) Then
                unvell.ReoGrid.DataFormat.DataFormatterManager.Instance.DataFormatters.Add(unvell.ReoGrid.DataFormat.CellDataFormatFlag.Custom, New PreviewDataFormater())
            End If

        End If

    End Sub
    ''' <summary>
    ''' Runs UpdateDocsData under a progress dialog and then re-ticks the grid rows, because saving
    ''' the refreshed rows rebuilds them. When isLoad is True, every document found is also marked
    ''' Received. An empty table skips the whole check, including connecting to the service.
    ''' </summary>
    Protected Sub UpdateDocsDataStart(Optional ByVal isLoad As Boolean = False)
        Try

            If docMgr.DocumentsTable.Rows.Count > 0 Then
                ' isLoad travels to UpdateDocsData as args(0).
                Dim p As New ProgressController(AddressOf UpdateDocsData, Excel_CheckingDocServiceUpdates,
                                                isLoad)
                p.DoWork(False)

                Synch_WingridChecked_with_DocColEnable()

            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Connects, runs SetDocStatus on every tracked row and saves once at the end. Progress is the
    ''' share of rows done, for example 3 of 4 reports 75. Cancelling stops the loop, but the rows
    ''' already checked are still saved. An exception ends the loop and shows the error without
    ''' saving.
    ''' </summary>
    Private Sub UpdateDocsData(ByVal worker As ProgressController.ProgressReporter, ByVal args() As Object)

        Try
            worker.ReportProgress(0, Excel_ConnectingToDocService)
            serviceClient.Connect()

            Dim checkedCounter As Integer = 0
            Dim allDocsCount As Integer = docMgr.DocumentsTable.Rows.Count

            For Each doc As DataRow In docMgr.DocumentsTable.Rows

                If worker.CancellationPending Then
                    Exit For
                End If

                ' FullPath holds a path relative to the service root. GetFullPath turns it into
                ' the path that SearchFile expects.
                Dim webFilePath As String = GetFullPath(doc.Item("FullPath"))
                SetDocStatus(webFilePath, doc, (CType(args(0), Boolean)))

                checkedCounter += 1
                worker.ReportProgress(checkedCounter / allDocsCount * 100,
                    String.Format(My.Resources.strings.Excel_CheckedDocs, checkedCounter.ToString, allDocsCount.ToString))

            Next

            docMgr.Save()

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Refreshes one tracked row from the service. A missing file sets NotFound, and a found file
    ''' clears it. Only when the workbook's embedded date differs from the stored LastChanged by
    ''' more than a tolerance does the row receive the new LastChanged and the StatusID that the
    ''' client reports for import readiness. A Nothing row is ignored.
    ''' </summary>
    Private Sub SetDocStatus(ByVal webFilePath As String, ByVal docRow As DataRow, ByVal isLoad As Boolean)
        Dim webItm As SkyDriveIntegration.WebItemInfo
        If docRow IsNot Nothing Then

            webItm = serviceClient.SearchFile(webFilePath)
            If webItm Is Nothing Then
                docRow("NotFound") = True

            Else
                docRow("NotFound") = False

                ' A null LastChanged compares as the earliest date, so any readable workbook date
                ' is treated as a change.
                Dim webLastChanged As Date = DateTime.MinValue
                If docRow("LastChanged") IsNot DBNull.Value Then
                    webLastChanged = CDate(docRow("LastChanged"))

                End If

                If isLoad Then

                    docRow("StatusID") = SkyDriveIntegration.WebDocStatus.Received
                End If

                ' The file date comes from the workbook's Info_CurrentDate cell, read from a copy
                ' downloaded to the temp folder as for the import. An empty result ends the check
                ' here, after NotFound and the Received status have already been written.
                Dim tempFileName = TempFolder & "\" & webItm.Name
                If File.Exists(tempFileName) Then File.Delete(tempFileName)
                serviceClient.DownLoadFile(webItm, tempFileName)
                Dim datestr As String = FileFormulaFlag(tempFileName)
                File.Delete(tempFileName)
                If datestr = "" Then
                    Return 'exit function
                End If
                ' TryParse takes text dates. Otherwise the text is read as a numeric OLE
                ' Automation date. If both fail, the Catch leaves filedate at its default, the
                ' earliest date, and the next test skips the update.
                Dim filedate As Date
                Try
                    If Not Date.TryParse(datestr, filedate) Then
                        filedate = DateTime.FromOADate(datestr)
                    End If

                Catch ex As Exception

                End Try

                If filedate > DateTime.MinValue Then
                    Dim schems = From _row As DataRow In docMgr.DocumentsTable Where _row("ProjectID") = docRow("ProjectID")

                    ' The query counts every tracked row of the same project, this row included.
                    ' The tolerance in seconds is 120 for up to 10 rows and 20 per row above that.
                    ' For example, 15 rows give 300 s, so a difference of 200 s is ignored and one
                    ' of 400 s updates the row.
                    Dim tolerance As Integer = schems.Count
                    If tolerance > 10 Then
                        tolerance = tolerance * 20
                    Else
                        tolerance = 120
                    End If

                    If Math.Abs((filedate - webLastChanged).TotalSeconds) > tolerance Then

                        docRow("LastChanged") = filedate

                        docRow("StatusID") = serviceClient.IsReadyForImport(webItm)

                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns the text of the top-left cell of the workbook's Info_CurrentDate named range. It
    ''' returns an empty string for an empty path, a missing file, a missing range or a cell that
    ''' can't be looked up. A workbook that fails to load raises an exception that wraps the load
    ''' error.
    ''' </summary>
    Private Function FileFormulaFlag(ByVal filePath As String) As String
        Dim ReturnStr As String

        If filePath = "" Then
            ReturnStr = ""
        Else

            If File.Exists(filePath) Then

                Dim doc As New ExcelDocument.ExcelDoc
                Try
                    doc = doc.Load(filePath)
                Catch ex As Exception
                    Throw New Exception(My.Resources.messages.LoadFromExcelXML_doc, ex)

                End Try

                Dim Book As ExcelDocument.ExcelBook = doc.WorkBook

                Dim nmdRange As ExcelDocument.NamedRange = Book.NamedRanges("Info_CurrentDate")

                If nmdRange Is Nothing Then
                    ReturnStr = "" 'exit function
                Else
                    Dim dataCell As ExcelDocument.XCell
                    Try
                        Dim datarng As ExcelDocument.CellsRange = nmdRange.TopPart
                        dataCell = DirectCast(Book.Sheets(datarng.SheetName), ExcelDocument.XSheet).Cells.GetCell(datarng.SheetName, datarng.TopLeft)
                    Catch ex As Exception
                        Return ""
                    End Try
                    ' If the cell has no value, ReturnStr becomes Nothing. Callers comparing it
                    ' with "" still see it as empty, because VB string equality treats Nothing as
                    ' empty.
                    ReturnStr = dataCell.Value

                End If

            Else
                ReturnStr = ""
            End If

        End If
        Return ReturnStr
    End Function
    ''' <summary>
    ''' Download wrapper around the path overload. It replaces any stale temp copy, imports the copy
    ''' and passes the service path as the real location. It then deletes the copy and returns the
    ''' import result.
    ''' </summary>
    Private Function importDoc(ByVal docInfo As SkyDriveIntegration.WebItemInfo, ByVal loadType As ExcelLoadType, ByVal params As DataRow, Optional ByVal showPreview As Boolean = True) As Boolean
        Dim tempFileName = TempFolder & "\" & docInfo.Name
        If File.Exists(tempFileName) Then File.Delete(tempFileName)

        serviceClient.DownLoadFile(docInfo, tempFileName)
        Dim res = importDoc(tempFileName, loadType, params, showPreview, docInfo.Path)

        File.Delete(tempFileName)
        Return res
    End Function

    ''' <summary>
    ''' Builds a LoadFromExcelXML loader for one file, seeds it with the row's ResourceUID and runs
    ''' TryLoad. filePathReal is the location reported for the file when the local path is only a
    ''' temp copy.
    ''' </summary>
    Private Function importDoc(ByVal filePathTemp As String, ByVal loadType As ExcelLoadType, ByVal params As DataRow, Optional ByVal showPreview As Boolean = True, Optional ByVal filePathReal As String = "") As Boolean
        Dim loader As New LoadFromExcelXML With {.LoadType = loadType, .ShowPreview = showPreview}

        If params IsNot Nothing Then loader.GantResUID = CInt(params("ResourceUID"))

        loader.TryLoad(filePathTemp, True, filePathReal)

        ' For Receiver loads the loader may settle on a resource. Writing a positive UID back to
        ' the tracking row and saving lets the next import of the same document reuse it.
        If loadType = ExcelLoadType.Receiver AndAlso params IsNot Nothing AndAlso loader.GantResUID > 0 Then
            params.Item("ResourceUID") = loader.GantResUID
            docMgr.Save()
        End If

        ' Success requires both a load without errors and a preview dialog that wasn't cancelled.
        ' Callers use this to decide whether to mark the document Processed or Received.
        If Not loader.LoadedWithErrors And (Not loader.DialogResult = DialogResult.Cancel) Then

            Return True

        Else
            Return False

        End If
    End Function
    Private Sub WinGrid1_DocsView_DoubleClick(sender As Object, e As System.EventArgs) Handles WinGrid1_DocsView.DoubleClick

    End Sub

    ''' <summary>
    ''' Progress-worker body of the Load button. It imports every ticked row that is visible in
    ''' DocumentsView, in view order, and uses a preview only for the first document. Rows that
    ''' can't be imported are logged rather than raising an error.
    ''' </summary>
    Private Sub ImportSelectedDocuments(ByVal worker As ProgressController.ProgressReporter, ByVal args() As Object)


        serviceClient.Connect()


        ' The query reads DocumentsView, so rows removed by RowFilter are never imported even if
        ' EnableSynch is set on them.
        Dim q = From _rw As DataRowView In DocumentsView Where CType(_rw("EnableSynch"), Boolean)

        If q Is Nothing OrElse q.Count = 0 Then
            Return
        End If

        ' The query is lazy. Copying its rows into an array fixes the set before importing and
        ' saving start changing row values.
        Dim Vrows(q.Count - 1) As DataRow
        Dim cnt As Integer = 0
        For Each item In q
            Vrows(cnt) = item.Row
            cnt += 1

        Next
        Dim allDocscount As Integer = 0
        Dim OverallItemsCount As Integer = Vrows.Length
        Dim OverallProgress As Integer = 0


        ' This local hides the field of the same name. Only this loop's preview choice changes,
        ' and LoadPreview still sees the field.
        Dim disablePreview As Boolean = False


        For Each curRow As DataRow In Vrows

            Dim filepathWeb As String = GetFullPath(curRow.Item("FullPath").ToString)
            Dim statusId As Integer = CType(curRow.Item("StatusID"), Integer)
            Dim webAttachment As SkyDriveIntegration.WebItemInfo = serviceClient.SearchFile(filepathWeb)
            allDocscount += 1
            worker.ReportProgress(OverallProgress, String.Format(My.Resources.strings.Excel_ImportingDoc, allDocscount, OverallItemsCount))

            If webAttachment IsNot Nothing Then
                ' A row imports when its StatusID is 3, or always when the client has no
                ' ReadyRestriction. Any other status is logged with the row's status name.
                If statusId = 3 Or (Not serviceClient.ReadyRestriction) Then
                    If importDoc(webAttachment, ExcelLoadType.Base, curRow, Not disablePreview) Then
                        curRow("Processed") = True
                        docMgr.Save()
                    End If

                Else
                    Dim stRstrct = String.Format(My.Resources.strings.Excel_unable_to_import, curRow("StatusName"))

                    Dim errExFrm = New ErrorEntry(Excel_ImportFromDocService, stRstrct)
                    logger.Log(errExFrm, modName)

                End If

            Else

                Dim filenotfound = String.Format(My.Resources.strings.DOCSERVICES_FILENOTFOUND, filepathWeb)
                Dim errExFrm = New ErrorEntry(Excel_ImportFromDocService, filenotfound)
                logger.Log(errExFrm, modName)

            End If

            ' Progress is reported before each document with the share already done. With 4
            ' documents the values are 0, 25, 50 and 75.
            OverallProgress = allDocscount / OverallItemsCount * 100
            disablePreview = True
        Next

    End Sub
    ''' <summary>
    ''' Saves pending tick and status edits and clears the reference held in TpImportExport, so a
    ''' later request creates a new form instead of reusing this one.
    ''' </summary>
    Private Sub LoadFromDocServices_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        docMgr.Save()
        TpImportExport.LoadFromDocForm = Nothing
    End Sub

    ''' <summary>
    ''' Refreshes the statuses, then ticks the grid rows from EnableSynch. It selects the first row
    ''' and previews it. currentRowIndex is set so that the selection event doesn't load the same
    ''' preview a second time.
    ''' </summary>
    Private Sub LoadFromDocServices_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        UpdateDocsDataStart()
        If WinGrid1_DocsView.Rows.Count <> 0 Then

            For Each rowsW As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
                rowsW.Checked = CType(rowsW.GetCellValue(WinGrid1_DocsView.Columns("EnableSynch")), Boolean)
            Next
            WinGrid1_DocsView.Select()
            WinGrid1_DocsView.Rows(0).Selected = True 'So we can track the moving from row to row
            currentRowIndex = WinGrid1_DocsView.Rows(0).Index

            LoadPreview()

        End If
    End Sub

    ''' <summary>
    ''' Moves a tracked file into an Archive subfolder next to it and stops tracking it. Example:
    ''' "Site\Res\plan.xlsx" goes to "Site\Res\Archive\plan.xlsx". A FullPath without a backslash
    ''' or slash makes Insert throw.
    ''' </summary>
    Private Sub ToArchive(ByVal dr As DataRow)
        ' FullPath keeps its relative form here because the Archive folder is inserted into it
        ' before it is resolved.
        Dim ofpath As String = dr.Item("FullPath").ToString
        Dim pth = GetFullPath(ofpath)
        Dim attachmentInfo = serviceClient.SearchFile(pth)
        If attachmentInfo IsNot Nothing Then
            'Check for dublicates
            Dim mdCash1 As String = ofpath.Insert(ofpath.LastIndexOfAny({"\"c, "/"c}), "\Archive")
            mdCash1 = GetFullPath(mdCash1)
            ' Creates the Archive folder, and any parent folders, next to the file when it doesn't
            ' exist yet.
            Directory.CreateDirectory(mdCash1.Substring(0, mdCash1.LastIndexOfAny({"\"c, "/"c})))

            ' An archived file with the same name is kept. The moved file takes the name
            ' GenFileName derives from the target path instead.
            If File.Exists(mdCash1) Then
                mdCash1 = GenFileName(mdCash1)

            End If

            File.Move(pth, mdCash1)
            File.Delete(pth)


            ' The row is only marked deleted. The following Save makes the removal from tracking
            ' permanent.
            dr.Delete()

            docMgr.Save()
        Else
            Dim filenotfound = String.Format(My.Resources.strings.DOCSERVICES_FILENOTFOUND, pth)
            Dim errExFrm = New ErrorEntry(Excel_ImportFromDocService, filenotfound)
            logger.Log(errExFrm, modName)
        End If

    End Sub

    ''' <summary>
    ''' Turning the date filter on or off enables the two pickers and applies both the grid-row
    ''' hiding and the DataView filter.
    ''' </summary>
    Private Sub dateFilter_CheckedChanged(sender As Object, e As EventArgs) Handles dateFilter.CheckedChanged
        periodStart.Enabled = sender.Checked
        periodEnd.Enabled = sender.Checked

        PeriodFiltering()
        applyRowFilter()
    End Sub
    ''' <summary>
    ''' Acts only while "changed only" is ticked. Rows whose status isn't the processing status and
    ''' whose LastChangedLocal lies outside the chosen period are hidden and unticked when the date
    ''' filter is on, and shown again when it is off.
    ''' </summary>
    Private Sub PeriodFiltering()

        If CheckBox1_ChangedOnly.Checked Then
            Dim qfilteredRows = From _doc As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
                    Where (_doc.GetCellValue(WinGrid1_DocsView.Columns("StatusName")) <> My.Resources.strings.DOCSERVICES_STATUS_PROCESSING) _
                    And ((_doc.GetCellValue(WinGrid1_DocsView.Columns("LastChangedLocal")) < periodStart.Value) Or (_doc.GetCellValue(WinGrid1_DocsView.Columns("LastChangedLocal")) > periodEnd.Value))
                    Select _doc


            ' Hiding a row also clears its EnableSynch, so later imports, archiving and
            ' stop-tracking skip it.
            If dateFilter.Checked Then
                If qfilteredRows Is Nothing OrElse qfilteredRows.Count = 0 Then
                    Return
                End If

                For Each grdrw In qfilteredRows
                    grdrw.SetFilteredOut(True)
                    grdrw.Checked = False
                    Synch_DocColEnableRow_with_WinGridCheckRow(grdrw)
                Next

            Else
                If qfilteredRows IsNot Nothing AndAlso qfilteredRows.Count > 0 Then
                    For Each grdrw In qfilteredRows
                        grdrw.SetFilteredOut(False)
                    Next

                End If

            End If


        End If

    End Sub
    ''' <summary>
    ''' With the date filter on, only rows with the processing status whose LastChangedLocal falls
    ''' within the chosen days remain in DocumentsView. The end bound is exclusive and set to the
    ''' day after the end date. For example, a period of the 1st to the 3rd keeps times up to
    ''' midnight at the start of the 4th. With the filter off, the empty string removes all
    ''' filtering.
    ''' </summary>
    Private Sub applyRowFilter()

        Dim filterStr As String = ""
        If dateFilter.Checked Then
            filterStr = String.Format("{3} = '{4}' And {0} >= '{1}' And {0} < '{2}'",
                                       "LastChangedLocal", periodStart.Value.Date, periodEnd.Value.Date.AddDays(1), "StatusName", My.Resources.strings.DOCSERVICES_STATUS_PROCESSING)

            Me.DocumentsView.RowFilter = filterStr

        Else

            Me.DocumentsView.RowFilter = filterStr

        End If

        ' The new filter rebuilds the grid's rows: their ticks come back from EnableSynch, as after
        ' a sort, and the rows "changed only" and "open project only" hide are hidden again.
        Synch_WingridChecked_with_DocColEnable()
        If CheckBox1_ChangedOnly.Checked Then CheckBox1_ChangedOnly_CheckedChanged(CheckBox1_ChangedOnly, EventArgs.Empty)
        If CheckBox2_OpenPjonly.Checked Then CheckBox2_OpenPjonly_CheckedChanged(CheckBox2_OpenPjonly, EventArgs.Empty)
    End Sub
    Private Sub periodStart_ValueChanged(sender As Object, e As EventArgs) Handles periodStart.ValueChanged
        applyRowFilter()
    End Sub

    Private Sub periodEnd_ValueChanged(sender As Object, e As EventArgs) Handles periodEnd.ValueChanged
        applyRowFilter()
    End Sub
    ''' <summary>
    ''' Sets both ends of the period to the current time. Each change raises a picker event that
    ''' reapplies the filter.
    ''' </summary>
    Private Sub today_Click(sender As Object, e As EventArgs)
        periodStart.Value = DateTime.Now
        periodEnd.Value = DateTime.Now
    End Sub
    ''' <summary>
    ''' Registers new workbooks from the inbox folder as received documents. Only top-level .xlsx
    ''' files whose schema is known to CheckSchema and whose file name isn't already an inbox item
    ''' are registered. The first such file asks the user which project the documents belong to.
    ''' </summary>
    Private Sub CheckInboxFolder()
        If Not InboxFolderPath = "" AndAlso Directory.Exists(InboxFolderPath) Then
            Dim fileList As String() = Directory.GetFiles(InboxFolderPath,
                                                                        "*.xlsx",
                                                                        SearchOption.TopDirectoryOnly)
            ' The license check comes after the file scan, so the restriction message appears only
            ' when there is something to import.
            If fileList.Length > 0 Then
                If Activation.License = EnumLicenseType.EDU.ToString Then
                    MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_Import),
                                    My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return
                End If
                Dim newProjectOpened As String = ""
                docMgr.GetInboxItems()
                Dim inboxItems As DataTable = docMgr.InboxItems

                For Each fl As String In fileList
                    Dim sname = LoadFromExcelXML.SchemaNameFromFile(fl)
                    If CheckSchema(sname) Then
                        Dim hash As String = Path.GetFileName(fl)
                        ' The file name serves as the inbox item key. A file that has been renamed
                        ' is registered again even when its content is unchanged.
                        If inboxItems.Rows.Find(hash) Is Nothing Then
                            ' The user's choice is kept in newProjectOpened, so the dialog appears
                            ' at most once per scan unless the chosen path is empty.
                            If newProjectOpened = "" Then
                                Dim dlg As New newTasksReceived
                                dlg.rb_inboxProject.Enabled = (Not inboxProjectPath = "")
                                dlg.inboxProject.Enabled = (Not inboxProjectPath = "")
                                dlg.rb_ActiveProject.Enabled = False
                                If Not application.ActiveProject Is Nothing AndAlso File.Exists(application.ActiveProject.FullName) Then
                                    dlg.rb_ActiveProject.Enabled = True
                                End If

                                dlg.ShowDialog()
                                Select Case dlg.optionSelected
                                    Case newTasksReceived.SelectedOption.Current
                                        newProjectOpened = inboxProjectPath

                                    Case newTasksReceived.SelectedOption.Active

                                    Case Else
                                        ' Closing or cancelling the dialog ends the scan. Files
                                        ' after this point are not registered, and files already
                                        ' registered stay registered.
                                        Return

                                End Select

                                ' Choosing the active project also makes it the stored inbox
                                ' project, which is saved in the user settings for later scans.
                                If dlg.optionSelected = newTasksReceived.SelectedOption.Active Then
                                    newProjectOpened = application.ActiveProject.FullName
                                    inboxProjectPath = newProjectOpened
                                    usersSettingsStoreManager.SetItem("inboxProject", inboxProjectPath)
                                    usersSettingsStoreManager.Save()

                                End If

                            End If

                            If sname <> "" Then
                                Dim schm As New ExchangeSchema
                                If ExchangeSchema.Exists(sname) Then

                                    ' A schema that fails to load is still passed on with its
                                    ' default priority and archive settings, so registration goes
                                    ' ahead.
                                    Try
                                        schm.Load(sname)
                                    Catch ex As Exception
                                    End Try

                                End If

                                docMgr.Register(
                                    New SkyDriveIntegration.WebItemInfo(New FileInfo(fl)), FileHash(fl),
                                    New SkyDriveIntegration.DocumentTrackingKey(hash, "", sname, newProjectOpened),
                                    New SkyDriveIntegration.DocumentTrackingInfoFields(0, schm),
                                    schm.LoadPriority, schm.MoveToArchive,
                                    SkyDriveIntegration.WebDocStatus.Received, ExcelLoadType.Receiver)

                            End If
                        End If
                    End If

                Next

            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads a workbook and collects its document properties into text. The schema name is taken
    ''' from the Category property.
    ''' </summary>
    Private Sub GetExcelSchema(ByVal filePath As String)
        Dim doc As New ExcelDocument.ExcelDoc
        Try
            doc = doc.Load(filePath)
        Catch ex As Exception
            Throw New Exception(My.Resources.messages.LoadFromExcelXML_doc, ex)

        End Try

        Dim Book As ExcelDocument.ExcelBook = doc.WorkBook

        'For excel custom properties
        Dim SchemaName As String = ""
        Dim strFileProperties As String = My.Resources.strings.EXCEL_FILEINFO

        For Each custProp As ExcelDocument.XDocProperty In Book.DocumentProperties
            strFileProperties += vbCrLf & custProp.Name & ": " & custProp.Value
            If custProp.Name = "Category" Then SchemaName = custProp.Value

        Next

        'Check if schema exists

        Dim SchemaMapDoc As New XmlDocument

        Dim schemaNode As XmlNode = SchemaMapDoc.DocumentElement.SelectSingleNode("Schema[@ID='" & SchemaName & "']")
        If schemaNode IsNot Nothing Then
            Dim disPreviewNode = schemaNode.SelectSingleNode("Entity[@type='Task']/DisablePreview")

        End If

    End Sub
    ''' <summary>
    ''' Shows a read-only preview of the selected document and tints the cells that differ from the
    ''' matching assignment values in the open project. It returns without doing anything when
    ''' previews are suspended, screen updating is off or nothing is selected. Before it works, it
    ''' re-ticks the grid rows, because loading a preview can follow a rebuild of the grid.
    ''' </summary>
    Private Sub LoadPreview()

        ' Testing application.ScreenUpdating also skips previews while another operation has
        ' turned screen updates off.
        If disablePreview OrElse Not application.ScreenUpdating OrElse WinGrid1_DocsView.SelectedElements.Count = 0 Then Exit Sub
        Synch_WingridChecked_with_DocColEnable()
        Dim docrow As WinFrame.WinGrid.GridRow = WinGrid1_DocsView.SelectedElements(0)

        Dim dc = CStr(docrow.GetCellValue(WinGrid1_DocsView.Columns("FullPath")))
        Dim curfilepath = GetFullPath(dc)
        Dim wItem As SkyDriveIntegration.WebItemInfo = serviceClient.SearchFile(curfilepath)

        If wItem Is Nothing Then Exit Sub

        Dim prName As String = CStr(docrow.GetCellValue(WinGrid1_DocsView.Columns("Project")))
        Dim stName As String = CStr(docrow.GetCellValue(WinGrid1_DocsView.Columns("StatusName")))

        ' The preview uses its own temp copy, deleted at the end. The copy is left behind only
        ' when the download or the load into the grid throws.
        Dim tempFileName = TempFolder & "\" & wItem.Name
        If File.Exists(tempFileName) Then File.Delete(tempFileName)
        Me.Cursor = Cursors.WaitCursor
        serviceClient.DownLoadFile(wItem, tempFileName)
        ExcelGridPreview.Load(tempFileName)

        ExcelGridPreview.Readonly = True

        If ExcelGridPreview.Worksheets.Count > 0 Then

            ' Only the first worksheet is previewed. It is recalculated so that formulas show
            ' values, drawn at 70 % and given a wider second column.
            Dim sheet As unvell.ReoGrid.Worksheet = ExcelGridPreview.Worksheets(0)
            sheet.Recalculate()
            sheet.SetScale(0.7)
            sheet.SetColumnsWidth(1, 1, 28)

            Try


                Dim FullDataTable = sheet.NamedRanges.Item("FullDataTable")
                Dim GantTotalColumn As unvell.ReoGrid.NamedRange = sheet.NamedRanges.Item("GantTotalColumn")
                Dim ExFormHeaders = sheet.NamedRanges.Item("ExFormHeaders")
                Dim ResUID_UnList = sheet.NamedRanges.Item("Unique_ID")

                ' Defines a one-column range from the Unique_ID cell down to the last sheet row.
                ' The comparison loop reads task UIDs from it.
                Dim ResUIDrange_UnList As unvell.ReoGrid.NamedRange = sheet.DefineNamedRange("TaskUIDrange", ResUID_UnList.StartPos.Row, ResUID_UnList.StartPos.Col, sheet.RowCount - ResUID_UnList.StartPos.Row, 1)

                Dim workHeader As unvell.ReoGrid.NamedRange = sheet.NamedRanges.Item("Work")

                If workHeader IsNot Nothing Then
                    ' Uses the Custom formatter registered in InitGridView for the Work range.
                    sheet.SetRangeDataFormat(workHeader, unvell.ReoGrid.DataFormat.CellDataFormatFlag.Custom)
                End If

                ' ExFormHeaders spans several rows. Only its first row stays visible, and the rows
                ' below it go into a collapsed group. For example, headers at row 5 spanning 3
                ' rows leave rows 6–7 collapsed.
                sheet.AddOutline(unvell.ReoGrid.RowOrColumn.Row, ExFormHeaders.Row + 1, ExFormHeaders.Rows - 1).Collapse()


                sheet.SetRowsHeight(ExFormHeaders.Row, 1, 35)


                Dim propSchemaMapDoc As New XmlDocument
                Dim TSScale As PjTimescaleUnit = PjTimescaleUnit.pjTimescaleDays
                Dim TSDataType As PjAssignmentTimescaledData = PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork
                Dim ResHiddenCols As Boolean = True
                Try


                    ' When no schema file exists, an empty root is loaded, so the lookup below
                    ' finds nothing and the defaults stay: days, actual work, hidden resource
                    ' columns. Any error in this block also leaves the defaults.
                    If ConfigManager.IsFileExist(ExcelSchemasPath, "ExcelSchemas") Then
                        ConfigManager.LoadXmlDoc(ExcelSchemasPath, "ExcelSchemas", propSchemaMapDoc)
                    Else
                        propSchemaMapDoc.LoadXml("<Schemas></Schemas>")
                    End If


                    Dim ES = propSchemaMapDoc.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(LoadFromExcelXML.SchemaNameFromFile(tempFileName)) & "]")


                    If ES IsNot Nothing Then
                        Dim tsDataNode As XmlNode = ES.SelectSingleNode("Entity[@type='Task']/TSData")
                        Dim tsDateEnabled As XmlNode = Nothing
                        If tsDataNode IsNot Nothing Then
                            tsDateEnabled = tsDataNode.SelectSingleNode("ShowTSData")

                            Dim TSPeriodNode As XmlNode = tsDataNode.SelectSingleNode("Period")

                            If TSPeriodNode IsNot Nothing Then
                                ' Only Day, Week and Month change the scale. Any other Dimension
                                ' text keeps days.
                                Dim tsPeriod As String = TSPeriodNode.Attributes("Dimension").Value

                                If tsPeriod = LoadFromExcelXML.ExchangeTimeInterval.Day.ToString Then
                                    TSScale = PjTimescaleUnit.pjTimescaleDays

                                ElseIf tsPeriod = LoadFromExcelXML.ExchangeTimeInterval.Week.ToString Then
                                    TSScale = PjTimescaleUnit.pjTimescaleWeeks
                                ElseIf tsPeriod = LoadFromExcelXML.ExchangeTimeInterval.Month.ToString Then
                                    TSScale = PjTimescaleUnit.pjTimescaleMonths

                                End If
                            End If

                            Dim planDTnode As XmlNode = tsDataNode.SelectSingleNode("PlanDataType")

                            ' A PlanDataType of 26 switches the compared values to the actual-cost
                            ' series. Any other value keeps actual work.
                            If planDTnode IsNot Nothing AndAlso CInt(planDTnode.InnerText) = 26 Then
                                TSDataType = PjAssignmentTimescaledData.pjAssignmentTimescaledActualCost

                            End If

                        End If

                        ' Resource columns stay hidden when the schema defines none or when
                        ' ShowTSData is "False".
                        ResHiddenCols = ES.SelectSingleNode("Entity[@type='Task']/ResourceColumns") Is Nothing OrElse (tsDateEnabled IsNot Nothing AndAlso tsDateEnabled.InnerText = "False")

                    End If

                Catch ex As Exception

                End Try

                ' HideColumns takes a start index and a count, so this hides the first two
                ' columns, or the first three when resource columns aren't shown.
                If ResHiddenCols Then
                    sheet.HideColumns(0, 2)

                Else
                    sheet.HideColumns(0, 3)

                End If

                If GantTotalColumn IsNot Nothing Then
                    Try

                        Dim ColumnsPercol As New List(Of KeyValuePair(Of Date, Integer))
                        ' Scans the date header row to the right of GantTotalColumn and records
                        ' the position and date of each date column. Columns that are blank
                        ' between two dates are collapsed.
                        Dim newStartColIndex As Integer = GantTotalColumn.EndColumn + 1
                        Dim cSch As Short = 4
                        ' The loop stops cSch columns before the sheet's last column, so the
                        ' look-ahead below never reads past it.
                        While newStartColIndex < sheet.ColumnCount - cSch

                            If sheet.Cells(GantTotalColumn.EndRow, newStartColIndex).Data IsNot Nothing AndAlso sheet.Cells(GantTotalColumn.EndRow, newStartColIndex).DataFormat = unvell.ReoGrid.DataFormat.CellDataFormatFlag.DateTime AndAlso Not String.IsNullOrEmpty(sheet.Cells(GantTotalColumn.EndRow, newStartColIndex).DisplayText) Then

                                Dim dateCol1 As Date = CDate(sheet.Cells(GantTotalColumn.EndRow, newStartColIndex).Data)
                                ColumnsPercol.Add(New KeyValuePair(Of Date, Integer)(dateCol1, newStartColIndex))

                                'Check if next column is empty - it will go normaly left to right.
                                Dim dateCol2 As Date = DateTime.MinValue

                                ' When the column next to a date is blank, the look-ahead searches
                                ' up to cSch columns for the next date and groups the blank
                                ' columns between. Example: a date at column 10, blanks at 11–12
                                ' and a date at 13 give nextCol = 3. Columns 11–12 are collapsed,
                                ' cSch becomes 3 and the index jumps to 12, then 13 after the
                                ' increment.
                                If String.IsNullOrEmpty(sheet.Cells(GantTotalColumn.EndRow, newStartColIndex + 1).DisplayText) Then
                                    'Look for the next filled date column

                                    For nextCol As Integer = 2 To cSch

                                        If sheet.Cells(GantTotalColumn.EndRow, newStartColIndex + nextCol).Data IsNot Nothing AndAlso sheet.Cells(GantTotalColumn.EndRow, newStartColIndex + nextCol).DataFormat = unvell.ReoGrid.DataFormat.CellDataFormatFlag.DateTime AndAlso Not String.IsNullOrEmpty(sheet.Cells(GantTotalColumn.EndRow, newStartColIndex + nextCol).DisplayText) Then

                                            dateCol2 = CDate(sheet.Cells(GantTotalColumn.EndRow, newStartColIndex + nextCol).Data)
                                            sheet.AddOutline(unvell.ReoGrid.RowOrColumn.Column, newStartColIndex + 1, nextCol - 1).Collapse()
                                            cSch = CShort(nextCol)
                                            newStartColIndex = newStartColIndex + nextCol - 1
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                            newStartColIndex += 1
                        End While

                        ' Formatting and comparison are skipped for sheets of 300 rows or more,
                        ' which limits the per-cell work of large previews.
                        If sheet.RowCount < 300 Then
                            Dim rngFormatRangeDSORIGIN As New unvell.ReoGrid.NamedRange(sheet, "TSV_GantPart_NRange",
                                                                                        New unvell.ReoGrid.CellPosition(GantTotalColumn.EndRow + 1, GantTotalColumn.EndColumn + 1),
                                                                                        New unvell.ReoGrid.CellPosition(sheet.RowCount - 1, sheet.ColumnCount - 1))

                            ' Covers the four columns ending at GantTotalColumn, below its header
                            ' row.
                            Dim rngFormatRangeDS As New unvell.ReoGrid.NamedRange(sheet, "DataTableLastColumns_NRange",
                                                                                        New unvell.ReoGrid.CellPosition(GantTotalColumn.EndRow + 1, GantTotalColumn.EndColumn - 3),
                                                                                        New unvell.ReoGrid.CellPosition(sheet.RowCount - 1, GantTotalColumn.EndColumn))
                            sheet.SetRangeDataFormat(rngFormatRangeDSORIGIN, unvell.ReoGrid.DataFormat.CellDataFormatFlag.Custom)
                            sheet.SetRangeDataFormat(rngFormatRangeDS, unvell.ReoGrid.DataFormat.CellDataFormatFlag.Custom)

                            Dim taskProj As Project = Nothing
                            ' The grid's Project value can be an absolute path or one relative to
                            ' DirectorySharingPath, so both forms are compared with each open
                            ' project's full name.
                            For Each ApsProj As Project In application.Projects

                                If ApsProj.FullName = prName OrElse ApsProj.FullName = DirectorySharingPath & prName Then
                                    taskProj = ApsProj
                                    Exit For

                                End If
                            Next
                            ' Comparison needs the project open, at least one date column and
                            ' visible resource columns, since the resource UID column is read.
                            If taskProj IsNot Nothing AndAlso ColumnsPercol.Count > 0 AndAlso Not ResHiddenCols Then

                                Dim ResUID_Task As unvell.ReoGrid.NamedRange = sheet.NamedRanges.Item("ResUID_Task")

                                Dim ResUIDrange As unvell.ReoGrid.NamedRange = sheet.DefineNamedRange("ResUIDrange", ResUID_Task.StartPos.Row, ResUID_Task.StartPos.Col, sheet.RowCount - ResUID_Task.StartPos.Row, 1)
                                Dim tsTimeEnd As TimeSpan
                                ' The end of the requested series is the last date plus one
                                ' period: 7 days for weeks, 1 day for days and 30 days otherwise.
                                Select Case TSScale
                                    Case PjTimescaleUnit.pjTimescaleWeeks
                                        tsTimeEnd = TimeSpan.FromDays(7)

                                    Case PjTimescaleUnit.pjTimescaleDays
                                        tsTimeEnd = TimeSpan.FromDays(1)
                                    Case Else
                                        tsTimeEnd = TimeSpan.FromDays(30)
                                End Select
                                ' Starts one row below the Unique_ID cell and reads each row's
                                ' task and resource UIDs. Rows whose UIDs don't parse, or whose
                                ' task or resource is missing, are skipped by the empty Catch.
                                For rowInd As Integer = ResUIDrange_UnList.Row + 1 To ResUIDrange_UnList.EndRow

                                    Dim PpjTask As Task = Nothing
                                    Dim PpjRes As Microsoft.Office.Interop.MSProject.Resource = Nothing
                                    Try

                                        PpjTask = taskProj.Tasks.UniqueID(Convert.ToInt32(ResUIDrange_UnList.Cells(rowInd, ResUIDrange_UnList.Column).Data))
                                        PpjRes = taskProj.Resources.UniqueID(Convert.ToInt32(ResUIDrange.Cells(rowInd, ResUIDrange.Column).Data))


                                        ' Inactive and summary tasks are not compared, and neither
                                        ' are tasks with no assignment for the row's resource.
                                        If PpjTask IsNot Nothing AndAlso PpjRes IsNot Nothing AndAlso PpjTask.Active AndAlso Not PpjTask.Summary Then

                                            Dim pjAss As Assignment = Nothing
                                            For Each ass In PpjTask.Assignments
                                                If ass.ResourceUniqueID = PpjRes.UniqueID Then
                                                    pjAss = ass
                                                    Exit For
                                                End If
                                            Next
                                            If pjAss IsNot Nothing Then
                                                ' One timescaled value per recorded date column.
                                                ' They are read with 1-based indexes, so the value
                                                ' for ColumnsPercol(k) is ES(k + 1).
                                                Dim ES As TimeScaleValues = pjAss.TimeScaleData(ColumnsPercol(0).Key, ColumnsPercol(ColumnsPercol.Count - 1).Key + tsTimeEnd, TSDataType, TSScale, 1)
                                                Dim RowChanged As Boolean = False
                                                For TimeScaleCl As Integer = 1 To ColumnsPercol.Count

                                                    Dim currExval As Double = 0
                                                    If sheet.Cells(rowInd, ColumnsPercol(TimeScaleCl - 1).Value).Data IsNot Nothing Then
                                                        currExval = CDbl(sheet.Cells(rowInd, ColumnsPercol(TimeScaleCl - 1).Value).Data)
                                                    End If
                                                    Dim tmp As Double = 0
                                                    ' Non-numeric or missing values count as 0. Work
                                                    ' resources are divided by DALREBEX_Constants.WorkScaler
                                                    ' before they are compared with the sheet.
                                                    If ES IsNot Nothing AndAlso IsNumeric(ES(TimeScaleCl).Value) Then
                                                        If pjAss.ResourceType = PjResourceTypes.pjResourceTypeWork Then
                                                            tmp = ES(TimeScaleCl).Value / DALREBEX_Constants.WorkScaler
                                                        Else
                                                            tmp = ES(TimeScaleCl).Value

                                                        End If

                                                    End If
                                                    ' Differences up to 0.001 count as equal. For
                                                    ' example, 100 on the sheet against 100.0005 in the
                                                    ' project is not tinted.
                                                    If Math.Abs(tmp - currExval) > 0.001 Then
                                                        sheet.Cells(rowInd, ColumnsPercol(TimeScaleCl - 1).Value).Style.BackColor = Drawing.Color.LavenderBlush
                                                        RowChanged = True

                                                    End If

                                                Next

                                                ' One differing cell tints the whole row across
                                                ' FullDataTable. The callback returns True so that
                                                ' iteration continues over every cell.
                                                If RowChanged Then
                                                    sheet.IterateCells(FullDataTable,
                                                                       Function(row As Integer, col As Integer, cell As unvell.ReoGrid.Cell)
                                                                           If row = rowInd Then
                                                                               cell.Style.BackColor = Drawing.Color.LavenderBlush
                                                                           End If
                                                                           Return True
                                                                       End Function)

                                                End If 'RowChanged 
                                            End If
                                        End If


                                    Catch ex As Exception

                                    End Try

                                Next

                            End If

                        End If

                        ExcelGridPreview.Refresh()

                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

                ' The preview shows in its partial state. The message appears only when the named
                ' ranges or the steps above them fail, not for errors inside the date-column
                ' block.
                MsgBox(My.Resources.messages.EXCEL_OF_preview_fails, MsgBoxStyle.Information, My.Resources.strings.ConstructionProject)
                Cursor = Cursors.Default
            End Try


        End If

        Cursor = Cursors.Default

        File.Delete(tempFileName)

    End Sub

    Private Sub WinGrid1_AfterEdit(sender As Object, e As EventArgs) Handles WinGrid1_DocsView.ActiveGridChanged

    End Sub

    Private Sub WinGrid1_2(sender As Object, e As EventArgs) Handles WinGrid1_DocsView.CausesValidationChanged

    End Sub

    Private Sub WinGrid1_3(sender As Object, e As EventArgs) Handles WinGrid1_DocsView.DataError

    End Sub


    ''' <summary>
    ''' Writes a row's new tick into both the grid's EnableSynch cell and the matching DocumentsView
    ''' row. This keeps imports and filters, which read EnableSynch, in agreement with what the user
    ''' ticked.
    ''' </summary>
    Private Sub WinGrid1_RowCheckedStateChanged(sender As Object, e As WinFrame.WinGrid.GridRowCheckEventArgs) Handles WinGrid1_DocsView.AfterCheck
        If e.Row IsNot Nothing Then
            e.Row.SetCellValue(WinGrid1_DocsView.Columns("EnableSynch"), e.Row.Checked)
            Synch_DocColEnableRow_with_WinGridCheckRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Index of the row whose preview is shown. Starting at -1 ensures the first selection always
    ''' loads a preview, and later selection events on the same row don't download it again.
    ''' </summary>
    Dim currentRowIndex As Integer = -1
    ' handles selectionCanged
    Private Sub WinGrid1_5(sender As Object, e As EventArgs) Handles WinGrid1_DocsView.SelectionChanged

        If Not WinGrid1_DocsView.SelectedElements Is Nothing AndAlso WinGrid1_DocsView.SelectedElements.Count <> 0 Then
            Try
                Dim cRow As WinFrame.WinGrid.GridRow = WinGrid1_DocsView.SelectedElements(0)

                ' Reloads the preview only when the selection moves to a different row. The ticks
                ' are restored afterwards because changing selection can reset them.
                If Not currentRowIndex = cRow.Index Then
                    currentRowIndex = cRow.Index
                    LoadPreview()

                End If

                For Each rowsW As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
                    rowsW.Checked = CType(rowsW.GetCellValue(WinGrid1_DocsView.Columns("EnableSynch")), Boolean)
                Next


            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Hashes of the ticked rows are collected before archiving starts, because ToArchive deletes
    ''' rows and saves, which changes the grid rows.
    ''' </summary>
    Private Sub tsbArchive_Click(sender As Object, e As EventArgs) Handles tsbArchive.Click
        Try
            logger.ClearLog()
            serviceClient.Connect()
            Dim checkedRows As New List(Of Object)
            For Each docRow As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows

                If docRow.Checked Then
                    checkedRows.Add(docRow.GetCellValue(WinGrid1_DocsView.Columns("Hash")))

                End If

            Next

            For Each item In checkedRows

                Dim itemHash = CStr(item)
                For Each dataView As DataRowView In DocumentsView
                    If itemHash = dataView.Row.Item("Hash") Then
                        ToArchive(dataView.Row)
                    End If

                Next

            Next

            If logger.HasErrors Then
                logger.Show()
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes all statuses, then forces a preview reload for the selected row even if the same
    ''' row stays selected.
    ''' </summary>
    Private Sub tsbUpdate_Click(sender As Object, e As EventArgs) Handles tsbUpdate.Click
        UpdateDocsDataStart()
        If WinGrid1_DocsView.SelectedElements.Count <> 0 Then

            Dim cRow As WinFrame.WinGrid.GridRow = WinGrid1_DocsView.SelectedElements(0)
            currentRowIndex = cRow.Index
            LoadPreview()


        End If

    End Sub

    Private Sub tsbStopTracking_Click(sender As Object, e As EventArgs) Handles tsbStopTracking.Click

        Try
            logger.ClearLog()

            ' Removes every ticked row visible in DocumentsView from tracking. No files are
            ' touched, and Save makes the removal permanent.
            Dim q = From _rw As DataRowView In DocumentsView Where CType(_rw("EnableSynch"), Boolean)

            If q IsNot Nothing AndAlso q.Count > 0 Then

                For Each row In q
                    row.Delete()

                Next

            End If
            docMgr.Save()

            If logger.HasErrors Then
                logger.Show()
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try


    End Sub

    Private Sub tsbLoad_Click(sender As Object, e As EventArgs) Handles tsbLoad.Click
        Try
            logger.ClearLog()

            ' Runs ImportSelectedDocuments on the progress dialog. Errors logged for individual
            ' documents are shown after it ends.
            Dim p As New ProgressController(AddressOf ImportSelectedDocuments, Excel_ImportFromDocService)
            p.DoWork(False)
            ' Saving the tracking data rebuilds the rows: their ticks come back from EnableSynch.
            Synch_WingridChecked_with_DocColEnable()


            If logger.HasErrors Then
                logger.Show()
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the period editor. Any exception it raises is shown instead of propagating.
    ''' </summary>
    Private Sub tsbPeriods_Click(sender As Object, e As EventArgs) Handles tsbPeriods.Click

        Try
            BulkOfPeriods.Edit()

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Both buttons hand the tracking manager to the SyncFolders helpers, which send or receive the
    ''' sync folders by e-mail.
    ''' </summary>
    Private Sub tsbSyncFoldersRecieve_Click(sender As Object, e As EventArgs) Handles tsbSyncFoldersRecieve.Click
        SyncFolders.RecieveByEmail(docMgr)
    End Sub

    Private Sub tsbSendSyncFolders_Click(sender As Object, e As EventArgs) Handles tsbSendSyncFolders.Click
        SyncFolders.SendByEmail(docMgr)

    End Sub
    ''' <summary>
    ''' Returns True when the ExcelSchemas configuration at SchemaPath has a Schema element whose ID
    ''' equals the given name. XPathLiteral quotes the name so that apostrophes can't break the
    ''' query. Without the configuration file every name is unknown.
    ''' </summary>
    Private Function CheckSchema(ByVal schemaName As String) As Boolean

        Dim propSchemaMapDoc As New Xml.XmlDocument

        If ConfigManager.IsFileExist(SchemaPath, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(SchemaPath, "ExcelSchemas", propSchemaMapDoc)
        Else
            propSchemaMapDoc.LoadXml("<Schemas></Schemas>")
        End If

        Dim ES = propSchemaMapDoc.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(schemaName) & "]")

        If ES IsNot Nothing Then
            Return True

        Else
            Return False

        End If

    End Function
    ''' <summary>
    ''' Runs the synchronization across linked projects. With export set, it exports each enabled
    ''' project. Otherwise it imports the ready documents of each enabled project into that project,
    ''' archives what is marked for archiving and saves the project. The active project must have
    ''' been saved to a file first. Any project opened by the run is closed again, and the tracking
    ''' data is reloaded at the end.
    ''' </summary>
    Private Sub Syncronize(export As Boolean, Optional impotrSelectedItem As Boolean = False)
        Dim wScrUpd As AppState = Nothing
        Dim appStateDisabled As Boolean = False
        Try


            ' A license restriction ends the run before anything is changed.
            If LicenseRestrictions.CheckRestrictionsOF(True, False) Then Exit Sub

            ' An unsaved active project has no Path. The user may save it, which also closes this
            ' form, but the run ends either way and must be started again.
            If application.ActiveProject.Path = "" Then

                If MsgBox(My.Resources.messages.Save_project_before, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Close()
                    PromtForProjectRecalculate = False
                    Try
                        application.FileSave()
                    Catch ex As Exception

                    End Try

                    PromtForProjectRecalculate = True

                End If

                Return
            End If
            logger.ClearLog()

            serviceClient.Connect()


            ' Under an EDU license the inbox scan and the inbox refresh are skipped.
            If WsActivation.GetLicenseType <> EnumLicenseType.EDU.ToString Then

                CheckInboxFolder()
                docMgr.GetInboxItems()

            End If


            ' The statuses are refreshed before the loop, because the document filter below
            ' selects by StatusID.
            UpdateDocsDataStart()

            ' The project count and the active project are recorded so that the run can tell which
            ' projects it opened and restore the original one.
            Dim curProjCount As Integer = application.Projects.Count

            Dim lastProjWas = application.ActiveProject

            ' Switches application state for the run. Each exit path that set appStateDisabled
            ' must call Revert, which is why the flag is tracked for the Catch.
            wScrUpd = AppState.Disable(False, True, False)
            appStateDisabled = True

            disablePreview = True


            ' When exporting with no linked projects yet, the user may link the active project. It
            ' is stored relative and enabled, so the loop below processes it.
            If export And docMgr.ProjectsTable.Rows.Count = 0 And Not application.ActiveProject Is Nothing _
                AndAlso MsgBox(My.Resources.messages.LoadFromDoc, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim dr As DataRow = docMgr.ProjectsTable.NewRow()
                dr.Item("Name") = GetRelativePath(application.ActiveProject.FullName)
                dr.Item("EnableSynch") = True
                docMgr.ProjectsTable.Rows.Add(dr)
                docMgr.ProjectsTable.AcceptChanges()
                docMgr.Save()

            End If


            ' ToTable copies the enabled projects, so rows added or saved during the run don't
            ' change the set being looped.
            Dim LinkedProjects As DataTable = (New DataView(docMgr.ProjectsTable) With {.RowFilter = "EnableSynch"}).ToTable()

            For Each prw As DataRow In LinkedProjects.Rows

                Dim prjName As String = CType(prw("Name"), String)

                ' Names starting with "<>" are kept as they are, and all others are resolved with
                ' GetFullPath. The short name is the last segment after a backslash or slash, for
                ' example "plan.mpp" from "Site\plan.mpp".
                If Not prjName.StartsWith("<>", StringComparison.InvariantCultureIgnoreCase) Then prjName = GetFullPath(prjName)

                Dim shortProjName As String = prjName.Split("\"c, "/"c).Last
                Dim vdoc As New DataView(docMgr.DocumentsTable)

                ' Selects this project's enabled documents with StatusID 2, 3 or 5, highest
                ' LoadPriority first, so higher-priority documents import earlier.
                vdoc.RowFilter = "EnableSynch and ProjectID=" & prw("ID").ToString & " and (StatusID=2 or StatusID=3 or StatusID=5)"
                vdoc.Sort = "LoadPriority DESC"

                Dim result As Boolean

                ' An empty project name creates a new project. Otherwise the file is opened only
                ' when there is at least one document to process.
                If prjName = "" Then
                    result = application.FileNew()
                ElseIf vdoc.Count > 0 Then 'docs in one project could have differenete schemas but only one baseline 

                    result = ApplicationHelper.OpenFile(prjName)
                End If


                If Not export Then

                    ' The table is a detached copy of the filtered view. Writes go to the live
                    ' DocumentsTable rows, found by Hash, and the loop keeps working through the
                    ' original selection.
                    Dim docs As DataTable = vdoc.ToTable

                    Dim ArchiveCashe As New List(Of String)

                    For Each item As DataRow In docs.Rows
                        Dim curStatusId As Integer = item.Item("StatusID")
                        If curStatusId = 4 Or curStatusId = 1 Then

                            GoTo NextItem
                        End If

                        If result Then
                            Dim ofpath As String = item.Item("FullPath").ToString
                            Dim pth As String = GetFullPath(ofpath)
                            Dim attachmentInfo As SkyDriveIntegration.WebItemInfo = serviceClient.SearchFile(pth)
                            If attachmentInfo IsNot Nothing Then


                                Dim tempFileName = TempFolder & "\" & attachmentInfo.Name
                                If File.Exists(tempFileName) Then File.Delete(tempFileName)

                                serviceClient.DownLoadFile(attachmentInfo, tempFileName)
                                Dim srcRow As DataRow = item
                                For Each srcView As DataRowView In New DataView(docMgr.DocumentsTable)
                                    If item("Hash") = srcView("Hash") Then
                                        srcRow = srcView.Row
                                        Exit For
                                    End If
                                Next
                                ' The row from the live table is passed so that importDoc's
                                ' ResourceUID write-back reaches the tracked data. No preview is
                                ' shown during synchronization.
                                Dim res = importDoc(tempFileName, CInt(item("LoadType")), srcRow, False)

                                ' The first failed or cancelled import stops this project's
                                ' remaining documents. The project is still saved and the loop
                                ' moves on to the next project.
                                If Not res Then
                                    Exit For
                                End If

                                'Reload IsOpened
                                For Each row As DataRowView In New DataView(docMgr.DocumentsTable)
                                    ' Marks the live row Received and saves at once, so a later
                                    ' failure doesn't lose the record of this import. Setting
                                    ' curStatusId to 5 lets the archive test below pass.
                                    If item("Hash") = row("Hash") Then
                                        row.Row.Item("StatusID") = SkyDriveIntegration.WebDocStatus.Received
                                        curStatusId = 5
                                        docMgr.Save()
                                        Exit For
                                    End If
                                Next

                                File.Delete(tempFileName)


                                ' Only documents marked for archiving whose import completed here
                                ' are queued.
                                If CType(item("MoveToArchve"), Boolean) And curStatusId = 5 Then
                                    ArchiveCashe.Add(item.Item("Hash").ToString)
                                End If

                            Else
                                Dim filenotfound = String.Format(My.Resources.strings.DOCSERVICES_FILENOTFOUND, pth)
                                Dim errExFrm = New ErrorEntry(Excel_ImportFromDocService, filenotfound)
                                logger.Log(errExFrm, modName)

                            End If

                        End If

NextItem:
                    Next

                    ' Archiving waits until the import loop ends because ToArchive deletes rows
                    ' from the tracking table. The rows are looked up in the table itself: the
                    ' filtered view no longer holds them once they are received.
                    For Each itemHash In ArchiveCashe
                        For Each dataView As DataRowView In New DataView(docMgr.DocumentsTable)
                            If itemHash = dataView.Row.Item("Hash") Then
                                ToArchive(dataView.Row)
                            End If

                        Next

                    Next

                    ' The project is saved only when none of its tasks has a Subproject set. A
                    ' read-only project is logged instead of saved.
                    Dim isMspdiExported As Boolean = True

                    For Each task As Task In application.ActiveProject.Tasks
                        If task IsNot Nothing AndAlso Not task.Subproject = String.Empty Then 'not project and not group 
                            isMspdiExported = False
                            Exit For
                        End If
                    Next
                    If isMspdiExported Then

                        If Not application.ActiveProject.ReadOnly Then
                            programmaticallySaving = False
                            PromtForProjectRecalculate = False
                            Try
                                application.FileSave()
                            Catch ex As System.Runtime.InteropServices.COMException
                                MessageBox.Show(ex.Message, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)

                            End Try
                            PromtForProjectRecalculate = True
                        Else
                            logger.Log(New ErrorEntry(My.Resources.messages.LoadFromDoc_file, My.Resources.messages.LoadFromDoc_readonly), My.Resources.strings.GL_mod_PPI)
                        End If

                    End If

                Else

                    ' Export always writes the inbox scenario. The bulk and WBS exports run only
                    ' when the project being processed is not the inbox project.
                    Dim SaveWExchOb As New SaveAsExcelXML

                    SaveWExchOb.BulkExportScenario(serviceClient, docMgr, exportFolderPath, ExcelExportType.Inbox, "")

                    If Not inboxProjectPath = application.ActiveProject.FullName Then

                        SaveWExchOb.BulkExportScenario(serviceClient, docMgr, exportFolderPath, ExcelExportType.Bulk, shortProjName)
                        SaveWExchOb.SaveToDocServiceScenario(serviceClient, docMgr, exportFolderPath, ExcelExportType.WBS, Nothing)

                    End If

                End If

                ' The project is closed unsaved when the loop opened it, shown by a higher project
                ' count or by a different active project while only one is open, and when it isn't
                ' the original project. Closing keeps the run from leaving extra projects open.
                If (application.Projects.Count > curProjCount Or (Not application.ActiveProject Is lastProjWas And application.Projects.Count = 1)) AndAlso Not application.ActiveProject.ID = lastProjWas.ID Then
                    ' close opened project in syncronization process
                    application.FileCloseEx(PjSaveType.pjDoNotSave)

                End If
            Next

            ' Restores the user's original project, then the application state, then reloads the
            ' tracking rows that changed during the run.
            lastProjWas.Activate()
            programmaticallySaving = False

            AppState.Revert(wScrUpd)
            appStateDisabled = False
            docMgr.Load()
            ' The reloaded rows are filtered again, as after a filter change.
            applyRowFilter()
            If logger.HasErrors Then
                logger.Show()
            End If
        Catch ex As Exception
            ' On failure, the application state is restored only if it was switched off. The
            ' following lines always run, so previews resume in both cases.
            If appStateDisabled Then AppState.Revert(wScrUpd)
            Misc.ShowExtError("", ex.ToString)
        End Try
        disablePreview = False
        LoadPreview()
    End Sub

    ''' <summary>
    ''' The two toolbar buttons differ only in direction: tsbSync exports, and tsb_Load imports.
    ''' </summary>
    Private Sub tsbSync_Click(sender As Object, e As EventArgs) Handles tsbSync.Click
        Syncronize(True)
    End Sub

    ''' <summary>
    ''' The linked-projects dialog can change tracked rows, so the ticks are reapplied after it
    ''' closes.
    ''' </summary>
    Private Sub tsbProjects_Click(sender As Object, e As EventArgs) Handles tsbProjects.Click

        Dim lp As New LinkedProjects(serviceClient, docMgr)
        lp.ShowDialog(Me)
        Synch_WingridChecked_with_DocColEnable()

    End Sub

    Private Sub tsb_Load_Click(sender As Object, e As EventArgs) Handles tsb_Load.Click
        Syncronize(False)
    End Sub

    ''' <summary>
    ''' Escape closes the form through the cancel button, and the key is reported as handled. Every
    ''' other key goes to the base handling.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
                                                ByVal keyData As System.Windows.Forms.Keys) _
                                                As Boolean

        Dim result As Boolean = True
        Select Case keyData
            Case Keys.Escape
                tsbCancel.PerformClick()


            Case Else
                result = MyBase.ProcessCmdKey(msg, keyData)

        End Select

        Return result
    End Function

    ''' <summary>
    ''' Sets EnableSynch on every row visible in DocumentsView, then copies the values to the grid
    ''' ticks. Rows hidden by RowFilter keep their old value.
    ''' </summary>
    Private Sub CheckBox3_SelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3_SelectAll.CheckedChanged
        'check\uncheck all
        For Each doc As DataRowView In DocumentsView
            doc.Item("EnableSynch") = CheckBox3_SelectAll.Checked

        Next
        Synch_WingridChecked_with_DocColEnable()

    End Sub

    ''' <summary>
    ''' Reverses the argument order of a case-insensitive comparison, which gives descending order.
    ''' For example, "b" sorts before "A".
    ''' </summary>
    Private Class DescendingSorter
        Implements IComparer

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Return New CaseInsensitiveComparer().Compare(y, x)
        End Function
    End Class

    ''' <summary>
    ''' The three grouping options clear each other by hand. Each handler acts only for the button
    ''' being checked, so the nested changes don't loop back.
    ''' </summary>
    Private Sub RadioButton1_ByProj_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1_ByProj.CheckedChanged
        If RadioButton1_ByProj.Checked Then
            WinGrid1_DocsView.GroupColumn = WinGrid1_DocsView.Columns.Item("Project")
            RadioButton2_ByRes.Checked = False
            RadioButton3_NoGroup.Checked = False

        End If
    End Sub

    Private Sub RadioButton2_ByRes_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2_ByRes.CheckedChanged
        If RadioButton2_ByRes.Checked Then
            WinGrid1_DocsView.GroupColumn = WinGrid1_DocsView.Columns.Item("ResName")
            RadioButton1_ByProj.Checked = False
            RadioButton3_NoGroup.Checked = False

        End If

    End Sub

    Private Sub RadioButton3_NoGroup_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3_NoGroup.CheckedChanged
        If RadioButton3_NoGroup.Checked Then
            WinGrid1_DocsView.GroupColumn = Nothing
            RadioButton2_ByRes.Checked = False
            RadioButton1_ByProj.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Ticking "changed only" hides every grid row whose status text isn't the processing status,
    ''' unticks it and clears its EnableSynch. Unticking shows those rows again. The date filter is
    ''' usable only while this box is ticked.
    ''' </summary>
    Private Sub CheckBox1_ChangedOnly_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_ChangedOnly.CheckedChanged

        Dim qfilteredRows = From _doc As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
                    Where (_doc.GetCellValue(WinGrid1_DocsView.Columns("StatusName")) <> My.Resources.strings.DOCSERVICES_STATUS_PROCESSING)

        If qfilteredRows IsNot Nothing AndAlso qfilteredRows.Count > 0 Then

            If CheckBox1_ChangedOnly.Checked Then
                For Each grdrw In qfilteredRows
                    grdrw.SetFilteredOut(True)
                    grdrw.Checked = False
                    Synch_DocColEnableRow_with_WinGridCheckRow(grdrw)
                Next
            Else

                For Each grdrw In qfilteredRows
                    grdrw.SetFilteredOut(False)
                Next
            End If

        End If
        dateFilter.Enabled = CheckBox1_ChangedOnly.Checked
    End Sub

    ''' <summary>
    ''' Hides the rows whose project is not among the open projects and clears their EnableSynch, so
    ''' they drop out of later actions. With no projects open, the box has no effect. Unticking
    ''' shows every grid row again.
    ''' </summary>
    Private Sub CheckBox2_OpenPjonly_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2_OpenPjonly.CheckedChanged

        If Not Globals.Connect.Application.Projects.Count > 0 Then
            Return
        End If

        If CheckBox2_OpenPjonly.Checked Then
            For Each dataRowV As DataRowView In DocumentsView

                Dim projFound As Boolean = False
                For Each ProjItem As Project In Globals.Connect.Application.Projects
                    ' The row's Project may be stored absolute or relative to
                    ' DirectorySharingPath, so both are compared with each open project's full
                    ' name.
                    If ProjItem.FullName = DirectorySharingPath & dataRowV.Item("Project") OrElse dataRowV.Item("Project") = ProjItem.FullName Then
                        projFound = True
                        Exit For
                    End If

                Next

                If Not projFound Then
                    dataRowV.Item("EnableSynch") = False


                    Dim qfilteredRow = From _doc As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
                        Where _doc.GetCellValue(WinGrid1_DocsView.Columns("Hash")) = dataRowV.Item("Hash")


                    If qfilteredRow IsNot Nothing AndAlso qfilteredRow.Count > 0 Then
                        qfilteredRow(0).SetFilteredOut(True)
                    End If

                End If


            Next

            Synch_WingridChecked_with_DocColEnable()

        Else
            For Each rwgridrow As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
                rwgridrow.SetFilteredOut(False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies EnableSynch into each grid row's tick. It is called after anything that rebuilds or
    ''' resets grid rows: filters, saves, sorts, dialogs and bulk edits.
    ''' </summary>
    Private Sub Synch_WingridChecked_with_DocColEnable()
        For Each rowsW As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
            rowsW.Checked = CType(rowsW.GetCellValue(WinGrid1_DocsView.Columns("EnableSynch")), Boolean)
        Next
    End Sub
    ''' <summary>
    ''' Copies one grid row's tick into the first DocumentsView row with the same Hash. A row
    ''' filtered out of the view isn't found and isn't updated.
    ''' </summary>
    Private Sub Synch_DocColEnableRow_with_WinGridCheckRow(ByVal winGridgRow As WinFrame.WinGrid.GridRow)
        For Each [dataView] As DataRowView In DocumentsView
            If [dataView].Item("Hash") = winGridgRow.GetCellValue(WinGrid1_DocsView.Columns("Hash")) Then
                [dataView].Item("EnableSynch") = winGridgRow.Checked
                Exit For
            End If

        Next

    End Sub

    Private Sub WinGrid1_5(ByVal sender As Object, ByVal e As WinFrame.WinGrid.SelectionChangedEventArgs) Handles WinGrid1_DocsView.SelectionChanged

    End Sub


    Private Sub WinGrid1_3(ByVal sender As Object, ByVal e As WinFrame.WinGrid.GridDataErrorEventArgs) Handles WinGrid1_DocsView.DataError

    End Sub

    ''' <summary>
    ''' Opens the selected document in a new visible Excel instance and closes this form. The
    ''' FullPath cell is used as it stands, so only a path that exists locally opens. Any other
    ''' value shows the not-found message.
    ''' </summary>
    Private Sub Button1_OpenCurrInExcel_Click(sender As Object, e As EventArgs) Handles Button1_OpenCurrInExcel.Click

        If WinGrid1_DocsView.SelectedElements.Count > 0 Then

            Dim filepath As Object = CType(WinGrid1_DocsView.SelectedElements(0), WinFrame.WinGrid.GridRow).GetCellValue(WinGrid1_DocsView.Columns("FullPath"))
            If filepath Is Nothing OrElse String.IsNullOrEmpty(CType(filepath, String)) OrElse Not File.Exists(CType(filepath, String)) Then
                MessageBox.Show(My.Resources.strings.DOCSERVICES_STATUS_NOTFOUND, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                Dim xlApp As New Microsoft.Office.Interop.Excel.Application
                Try
                    Dim xlWB = xlApp.Workbooks.Open(CType(filepath, String))
                    xlApp.Visible = True
                    Me.Close()

                Catch ex As COMException
                    ' If opening fails, the instance started here is quit so that no hidden Excel
                    ' process is left running.
                    xlApp.Quit()


                    MessageBox.Show(My.Resources.Exceptions.ComException, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Catch ex2 As Exception

                    xlApp.Quit()
                    Misc.ShowExtError("", ex2.ToString)


                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same action as tsbStopTracking_Click, on the form's button.
    ''' </summary>
    Private Sub Button2_StopTracking_Click(sender As Object, e As EventArgs) Handles Button2_StopTracking.Click
        Try
            logger.ClearLog()

            Dim q = From _rw As DataRowView In DocumentsView Where CType(_rw("EnableSynch"), Boolean)

            If q IsNot Nothing AndAlso q.Count > 0 Then

                For Each row In q
                    row.Delete()

                Next

            End If
            docMgr.Save()

            If logger.HasErrors Then
                logger.Show()
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Same action as tsbArchive_Click, on the form's button.
    ''' </summary>
    Private Sub Button3_Archive_Click(sender As Object, e As EventArgs) Handles Button3_Archive.Click
        Try
            logger.ClearLog()
            serviceClient.Connect()
            Dim checkedRows As New List(Of Object)
            For Each docRow As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows

                If docRow.Checked Then
                    checkedRows.Add(docRow.GetCellValue(WinGrid1_DocsView.Columns("Hash")))

                End If

            Next

            For Each item In checkedRows

                Dim itemHash = CStr(item)
                For Each dataView As DataRowView In DocumentsView
                    If itemHash = dataView.Row.Item("Hash") Then
                        ToArchive(dataView.Row)
                    End If

                Next

            Next

            If logger.HasErrors Then
                logger.Show()
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Sorting rebuilds the grid rows, so their ticks are restored from EnableSynch.
    ''' </summary>
    Private Sub WinGrid1_DocsView_SortChanged(sender As Object, e As WinFrame.WinGrid.GridEventArgs) Handles WinGrid1_DocsView.SortChanged
        For Each rowsW As WinFrame.WinGrid.GridRow In WinGrid1_DocsView.Rows
            rowsW.Checked = CType(rowsW.GetCellValue(WinGrid1_DocsView.Columns("EnableSynch")), Boolean)
        Next
    End Sub
End Class
