' Exports MS Project schedule data into Excel workbooks according to a named exchange schema, then
' delivers them to disk, to an Excel window, to a document service folder, by SMTP mail or through
' an exchange service. Every scenario follows the same path. It loads a schema into exportSchema,
' fixes the project name through readPjBindingSettings, sets FilePath, then calls
' GetProjectAndExport, which runs ExportToExcel on the active or a bound project. ExportToExcel
' chooses a builder by the schema's scenario type. Each builder fills ListOfExported with
' generated TaskForm documents, their target paths and tracking keys. The delivery step saves and
' sends those entries, so it must run after the export and before the next export clears the list.
Imports Microsoft.Office.Interop.MSProject, Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Net
Imports System.Net.Mail
Imports MailLibrary
Imports System.Runtime.InteropServices
Imports ConstructionProject.SkyDriveIntegration
Imports Microsoft.Office.Interop.MSProject.PjField
Imports Microsoft.Office.Interop.MSProject.PjFieldType
Imports ConstructionProject.My.Resources
Imports ConstructionProject.ExcelDocument
Imports System.ServiceModel
Imports System.Reflection
Imports System.Text
Imports System.IO

Friend Class SaveAsExcelXML
    ''' <summary>
    ''' Reset to False at the start of most scenarios. It is set True when the user dismisses a
    ''' schema or file dialog, or when a cancellation reaches ExportAndSaveToDocService; callers
    ''' read it after a scenario returns.
    ''' </summary>
    Friend CanceledByUser As Boolean = False
    ''' <summary>
    ''' Schema that drives the whole export. Every scenario loads it before exporting, and the
    ''' builders read its filter, template, period and scenario settings from it. The bulk loop
    ''' replaces it with a new instance for each schema.
    ''' </summary>
    Private WithEvents exportSchema As New ExchangeSchema
    ''' <summary>
    ''' Shared across all instances of the class. Each builder overwrites it with the tasks for the
    ''' current document just before it constructs a TaskForm.
    ''' </summary>
    Private Shared _exportedTasks As Tasks
    ''' <summary>
    ''' Filter and view captured by ExportToExcel before it switches to the Gantt view, so that
    ''' setInitialViewState can put them back afterwards.
    ''' </summary>
    Private _originalTaskFilter As String
    Private _originalview As String
    ''' <summary>
    ''' Selection captured at export time. It is handed to every TaskForm, and detail requests take
    ''' their first task from it.
    ''' </summary>
    Private _selectedTasks As Tasks
    ''' <summary>
    ''' Base path that getFilePath turns into each document path. Scenarios set it before
    ''' GetProjectAndExport runs.
    ''' </summary>
    Friend Property FilePath As String = "" 'имя файла в который производится экспорт
    Private _logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
    ''' <summary>
    ''' Only readPjBindingSettings sets these two fields. _boundToProject makes GetProjectAndExport
    ''' open the named project file instead of the active project, and _projectName seeds every
    ''' FilePath.
    ''' </summary>
    Private _projectName As String = ""
    Private _boundToProject As Boolean = False
    ''' <summary>
    ''' Filled by the builders during ExportToExcel, which clears it at its start. The delivery
    ''' steps iterate it afterwards.
    ''' </summary>
    Private _exported As IList(Of ExportedDocInfo) = New System.Collections.Generic.List(Of ExportedDocInfo)
    ''' <summary>
    ''' Module label passed with every log entry written by this class.
    ''' </summary>
    Private _modName As Object = strings.GL_mod_forms

    Private Property ListOfExported As IList(Of ExportedDocInfo)
        Get
            Return _exported
        End Get
        Set(value As IList(Of ExportedDocInfo))
            _exported = value
        End Set
    End Property

    '/// <summary>
    '/// Выполняет авто-экспорт расписаний в Excel
    '/// </summary>
    '/// <remarks>На каждый файл в Xml вводится секция BulkExport</remarks>
    Friend Sub BulkExportScenario()
        ' The package header is written before any schema runs, so all per-schema entries appear
        ' under it.
        _logger.Log(New HeaderEntry(messages.SaveAsExcelXML_package), _modName)
        Dim mSchemes As New Xml.XmlDocument
        If (ConfigManager.IsFileExist(SM.SchemaPath, "ExcelSchemas")) Then
            ConfigManager.LoadXmlDoc(SM.SchemaPath, "ExcelSchemas", mSchemes)
        End If

        ' Selects every schema whose Task entity has BulkExport/ByRequest. If the schemas file
        ' does not exist, the document stays empty, the query finds nothing and no mail is sent.
        Dim prjForms As Xml.XmlNodeList = mSchemes.SelectNodes("Schemas/Schema[Entity/@type='Task'][Entity/BulkExport/ByRequest]")
        For Each onSchema As Xml.XmlNode In prjForms
            Dim schemaName As String = onSchema.Attributes("ID").InnerText

            ' Passing the name skips the schema dialog in SendByEmailScenario, so each schema is
            ' exported and mailed without user input.
            SendByEmailScenario(schemaName)
        Next
    End Sub
    ''' <summary>
    ''' Выполняет авто-экспорт расписаний в Excel
    ''' </summary>
    ''' <remarks>На каждый файл в Xml вводится секция BulkExport</remarks>
    Friend Sub BulkExportScenario(client As IDocServiceManager, trackingManager As DocumentTrackingManager, exportFolderPath As String,
                                  Optional expType As ExcelExportType = ExcelExportType.Bulk, Optional pjName As String = "")

        ' Same header as the parameterless overload. This overload also delivers through a
        ' document service and supports inbox returns.
        _logger.Log(New HeaderEntry(messages.SaveAsExcelXML_package), _modName)

        Dim mSchemes As New Xml.XmlDocument
        If (ConfigManager.IsFileExist(SM.SchemaPath, "ExcelSchemas")) Then
            ConfigManager.LoadXmlDoc(SM.SchemaPath, "ExcelSchemas", mSchemes)
        End If

        ' Dictionary<SchemaName, List<Path>> - список связокSchemaName - GuidProjName
        Dim schemasByProjects As Dictionary(Of String, List(Of String)) = New Dictionary(Of String, List(Of String))

        ' Inbox mode collects, for each schema name, the full paths of the inbox rows. Other modes
        ' take every ByRequest task schema with no paths.
        If expType = ExcelExportType.Inbox Then 'Select only Inbox schema from dataTable

            Dim mInbox As DataTable = trackingManager.InboxItems
            If mInbox IsNot Nothing Then
                Dim mSchemaName As String
                Dim mFullPaths As List(Of String)

                For Each ronItem As DataRow In mInbox.Rows
                    ' The schema name is read from the column named by the third tracking-key
                    ' part. Rows whose schema is not in the schemas file are skipped.
                    mSchemaName = CStr(ronItem.Item(DocumentTrackingKey.keyPartsNames(2)))
                    If mSchemes.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(mSchemaName) & "]") IsNot Nothing Then

                        'Здесь метод должен отобрать только схемы Inbox, т.к. другие могут вылететь на этом этапе.
                        If schemasByProjects.ContainsKey(mSchemaName) Then
                            mFullPaths = schemasByProjects(mSchemaName)
                        Else
                            mFullPaths = New List(Of String)
                            schemasByProjects.Add(mSchemaName, mFullPaths)
                        End If
                        ' Rows that share a schema add to one list, so that schema is loaded once
                        ' and exported once per path.
                        mFullPaths.Add(PPInterop.GetFullPath(CStr(ronItem("FullPath"))))
                    End If
                Next
            End If
        Else 'Обычный метод загрузки с выбором схемы

            ' A non-empty project name binds the export to that project file, so
            ' readPjBindingSettings switches _projectName to it.
            If Not String.IsNullOrEmpty(pjName) Then
                exportSchema.BindToProject = pjName
                readPjBindingSettings()
            End If

            Dim prjForms As Xml.XmlNodeList = mSchemes.SelectNodes("Schemas/Schema[Entity/@type='Task'][Entity/BulkExport/ByRequest]")

            For Each onSchema As Xml.XmlNode In prjForms
                Dim schemaName As String = onSchema.Attributes("ID").InnerText
                ' Dictionary.Add throws on a duplicate key, so schema IDs must be unique in the
                ' file for bulk mode to work.
                schemasByProjects.Add(schemaName, Nothing)
            Next
        End If

        For Each XkeyValue As KeyValuePair(Of String, List(Of String)) In schemasByProjects
            Dim schemaName As String = XkeyValue.Key

            ' A fresh schema for each entry stops settings of the previous schema from carrying
            ' over. Project binding is applied again from pjName.
            exportSchema = New ExchangeSchema With {.BindToProject = pjName}
            exportSchema.Load(schemaName)
            If expType = ExcelExportType.Inbox Then
                Dim mInbScenario As New ExchangeSchema.BackToFileFromInbox() ' синтетическая схема "Возврат из Inbox в каталоги PP".
                For Each mPath As String In XkeyValue.Value
                    ' One synthetic scenario object is reused. Its Props are replaced for each
                    ' inbox path, and ExportToExcel later takes FilePath from them.
                    mInbScenario.Props = New ExchangeFormProps(mPath)
                    exportSchema.ExchangeScenario = mInbScenario
                    ' With an Inbox type and no schema name, SaveToDocServiceScenario skips both
                    ' schema dialogs and exports the schema loaded above unchanged.
                    SaveToDocServiceScenario(client, trackingManager, exportFolderPath, expType, Nothing)
                Next
            Else
                ' Bulk type also skips the dialogs, so the schema loaded above is exported and
                ' uploaded.
                SaveToDocServiceScenario(client, trackingManager, exportFolderPath, expType, Nothing)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Exports the given schema to the temporary folder and opens each generated workbook in a new
    ''' Excel instance. Nothing happens when no project is active.
    ''' </summary>
    Friend Sub OpenInExcelScenario(ByVal schemaName As Object)
        Try
            If (PPInterop.application.ActiveProject Is Nothing) Then Exit Sub
            Dim mLogger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            ' The shared log is cleared first, so the error check at the end reflects only this
            ' run.
            mLogger.ClearLog()
            Dim obj As New SaveAsExcelXML
            exportSchema.Load(schemaName)
            mLogger.Log(New HeaderEntry(messages.SaveAsExcelXML_openExc_upload), _modName)
            readPjBindingSettings()
            Try
                If exportSchema.FileFormat = "ExcelXml" Then
                    FilePath = IO.Path.ChangeExtension(_projectName, "xml")
                Else
                    FilePath = IO.Path.ChangeExtension(_projectName, "xlsx")
                End If
            Catch ex As Exception
                ' If reading FileFormat throws, the workbook extension xlsx is used.
                FilePath = IO.Path.ChangeExtension(_projectName, "xlsx")
            End Try
            ' Example: project Tower.mpp with an xlsx schema gives <temp folder>\Tower.xlsx here.
            ' getFilePath later prefixes the schema name, giving a path such as <temp
            ' folder>\Plan_Tower.xlsx for schema Plan.
            FilePath = SM.TempFolder & "\" + FilePath
            If Not GetProjectAndExport() Then Exit Sub

            Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
            Try
                ' Excel is created late-bound. If it cannot be started, an error is logged and the
                ' save-and-open loop below is skipped, so no file is written.
                xlApp = CreateObject("Excel.Application")
            Catch exc_xlApp As Exception
                mLogger.Log(New ErrorEntry(messages.SaveAsExcelXML_openExc_err1, messages.SaveAsExcelXML_openExc_err2), _modName)
            End Try

            If Not xlApp Is Nothing Then
                'Try to open created file in MS Excel
                For Each docFromList As ExportedDocInfo In ListOfExported
                    docFromList.Name = cleanFilePath(docFromList.Name)
                    Try
                        ' Each document is saved before it is opened, because Excel opens it from
                        ' disk. A failure for one file is logged and the loop continues with the
                        ' next.
                        docFromList.ExcelDoc.Save(docFromList.Name)
                        xlApp.Workbooks.Open(docFromList.Name)
                    Catch xlApp_exc As Exception
                        mLogger.Log(New ErrorEntry(String.Format(messages.SaveAsExcelXML_openExc_open, IO.Path.GetFileName(docFromList.Name)), xlApp_exc.Message), _modName)
                    End Try
                Next 'docFromList

                ' Excel is made visible only if at least one workbook opened. Otherwise the hidden
                ' instance is closed.
                If xlApp.Workbooks.Count > 0 Then
                    xlApp.Visible = True
                Else
                    xlApp.Quit()
                End If
                xlApp = Nothing
            End If

            If obj.CanceledByUser = False Then
                ' The log window is shown only when errors were recorded.
                If mLogger.HasErrors Then
                    mLogger.Show()
                End If
            End If

        Catch exc As Exception
            Misc.ShowExtError("", exc.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a schema and a target file, then runs exportAndSaveToDisk under a progress window.
    ''' A dismissed dialog sets CanceledByUser and returns before any export.
    ''' </summary>
    Friend Sub SaveToDiskScenario()
        CanceledByUser = False
        Dim schameDialog As New SelectSchema
        If schameDialog.ShowDialog <> DialogResult.OK Or schameDialog.GetSchemaName() = "" Then
            CanceledByUser = True
            Exit Sub
        End If
        exportSchema.Load(schameDialog.GetSchemaName())
        readPjBindingSettings()
        ' Filter order matters here: index 1 is .xlsx and index 2 is .xml, and the FilterIndex
        ' chosen below from the schema's FileFormat relies on it.
        Dim xlSaveFileDialog As New SaveFileDialog With {
            .Filter = $"{strings.FileOpenXml} (*.xlsx)|*.xlsx|MS Excel/XML (*.xml)|*.xml"
        }
        Try
            If exportSchema.FileFormat = "ExcelXml" Then
                xlSaveFileDialog.FilterIndex = 2
                xlSaveFileDialog.FileName = IO.Path.ChangeExtension(_projectName, "xml")
            Else
                xlSaveFileDialog.FilterIndex = 1
                xlSaveFileDialog.FileName = IO.Path.ChangeExtension(_projectName, "xlsx")
            End If
        Catch ex As Exception
            xlSaveFileDialog.FilterIndex = 1
            xlSaveFileDialog.FileName = IO.Path.ChangeExtension(_projectName, "xlsx")
        End Try
        If xlSaveFileDialog.ShowDialog <> DialogResult.OK Then
            CanceledByUser = True
            Exit Sub
        End If

        ' The chosen name becomes FilePath, and getFilePath prefixes the schema name, so the saved
        ' file differs from the name picked. Example: D:\Out\Tower.xlsx with schema Plan gives
        ' D:\Out\Plan_Tower.xlsx.
        FilePath = xlSaveFileDialog.FileName
        Dim mProgress As New ProgressController(AddressOf exportAndSaveToDisk, strings.Excel_ExportToFile)
        mProgress.DoWork()
    End Sub

    ''' <summary>
    ''' Delivery step shared by disk saves and inbox returns. It exports, saves each document after
    ''' creating its folder when missing, and registers the document when a tracking manager is set.
    ''' </summary>
    Private Sub exportAndSaveToDisk(progReporter As ProgressController.ProgressReporter, args() As Object)
        _logger.Log(New HeaderEntry(strings.Excel_ExportToFile), _modName)
        If Not GetProjectAndExport() Then Exit Sub

        Dim allDocsCount, curDocIndex, percentToReport As Integer
        allDocsCount = ListOfExported.Count
        curDocIndex = 0 : percentToReport = 0

        For Each docFromList As ExportedDocInfo In ListOfExported
            curDocIndex += 1
            ' Progress is reported before each document, using the percentage reached after the
            ' previous one. Example: with 3 documents the reports are 0, 33 and 67, followed by
            ' 100 at the end.
            progReporter.ReportProgress(percentToReport, String.Format(strings.Excel_ExportingDoc, curDocIndex, allDocsCount))
            docFromList.Name = cleanFilePath(docFromList.Name)

            If Not Directory.Exists(Path.GetDirectoryName(docFromList.Name)) Then
                Try
                    ' A failure to create the folder is swallowed. The Save below then reports the
                    ' problem if it raises an IOException.
                    Directory.CreateDirectory(Path.GetDirectoryName(docFromList.Name))
                Catch ex As Exception
                    'просто отловили не дав прерваться
                End Try
            End If
            Try
                docFromList.ExcelDoc.Save(docFromList.Name)
                ' _docMgr is set only by SaveToDocServiceScenario. In the plain disk scenarios it
                ' stays Nothing, and nothing is registered, unless an earlier document-service run
                ' on this instance set it.
                If _docMgr IsNot Nothing Then
                    ' Inbox exports are registered with the Receiver load type and all others with
                    ' Base. The hash is taken from the file just saved.
                    _docMgr.Register(New WebItemInfo(New IO.FileInfo(docFromList.Name)), Misc.FileHash(docFromList.Name), docFromList.TrackingKey, docFromList.InfoFields,
                                     exportSchema.LoadPriority, exportSchema.MoveToArchive, WebDocStatus.Sent,
                                     CInt(IIf(_exportType = ExcelExportType.Inbox, ExcelLoadType.Receiver, ExcelLoadType.Base)))
                End If
            Catch ex As IOException
                _logger.Log(New ErrorEntry(String.Format(strings.Excel_SavingDocs, Path.GetFileName(docFromList.Name)), ex.ToString), _modName)
            End Try
            percentToReport = curDocIndex / allDocsCount * 100
        Next
        progReporter.ReportProgress(100, strings.Common_Finished)
    End Sub

    ''' <summary>
    ''' Passes only when the schema's ReportType is Task or Assignment. Any other value shows a
    ''' warning, and the caller then skips the export.
    ''' </summary>
    Private Function LanguageOfReportIsTheSameAsMSProject(_exportSchema As ExchangeSchema) As Boolean
        If _exportSchema.ReportType = ReportTypeStruc.Task _
            OrElse _exportSchema.ReportType = ReportTypeStruc.Assignment Then
            Return True
        Else
            MsgBox(messages.Excel_Report_DifLanguage, MsgBoxStyle.Exclamation, "!")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Set at the start of SaveToDocServiceScenario and read by the builders and delivery steps.
    ''' _exportType can be switched to WBS when fixed detailing applies.
    ''' </summary>
    Private _client As IDocServiceManager = Nothing
    Private _docMgr As DocumentTrackingManager = Nothing
    Private _exportType As ExcelExportType = ExcelExportType.OneSchema
    ''' <summary>
    ''' Main entry point for document-service exports and reports. The worker that
    ''' ProgressController runs uses the same instance state: _client, _docMgr, _exportType and
    ''' exportSchema.
    ''' </summary>
    Friend Sub SaveToDocServiceScenario(client As IDocServiceManager, trackingManager As DocumentTrackingManager,
                                        exportFolderPath As String, Optional expType As ExcelExportType = ExcelExportType.OneSchema,
                                        Optional schemaName As String = Nothing)

        _client = client
        _docMgr = trackingManager
        _exportType = expType
        ' SM.exportType mirrors the type globally. The upload loop tests it to choose the WBS
        ' folder layout.
        SM.exportType = expType

        CanceledByUser = False

        ' With no schema name, OneSchema asks through SelectSchema and Report asks through
        ' SelectReportSchema. Other types keep the schema already loaded.
        If String.IsNullOrEmpty(schemaName) Then
            If _exportType = ExcelExportType.OneSchema Then 'открываем форму выбора схемы

                Dim schameDialog As New SelectSchema
                If _exportType = ExcelExportType.Report Then schameDialog.ReportsFilter = True
                If schameDialog.ShowDialog <> DialogResult.OK Or schameDialog.GetSchemaName() = "" Then
                    CanceledByUser = True
                    Exit Sub
                End If
                schemaName = schameDialog.GetSchemaName()
            ElseIf _exportType = ExcelExportType.Report Then 'выбираем схему отчета из последних выбранных?
                Dim schameDialog As New SelectReportSchema
                If schameDialog.ShowDialog <> DialogResult.OK Or schameDialog.GetSchemaName() = "" Then
                    CanceledByUser = True
                    Exit Sub
                End If
                schemaName = schameDialog.GetSchemaName()
            End If
        End If

        ' Loading is skipped when no name was given. This is how the bulk and inbox callers pass a
        ' schema they loaded beforehand.
        If Not String.IsNullOrEmpty(schemaName) Then
            exportSchema.Load(schemaName)
        End If

        'проверяем язык отчета
        If LanguageOfReportIsTheSameAsMSProject(exportSchema) Then

            ' The export continues only when this restriction check returns False.
            If LicenseRestrictions.CheckRestrictionsOF(True, exportSchema.IsReport) = False Then
                '==============================================================================
                'ОТЧЕТЫ
                '==============================================================================
                If exportSchema.IsReport And SM.UseEpPlusReport Then
                    Dim reportTime As DateTime
                    ' Task reports, or projects that contain subprojects, use EpReport. Other
                    ' report types use EpReportMPXJ.
                    If exportSchema.ReportType = ReportTypeStruc.Task OrElse PPInterop.application.ActiveProject.Subprojects.Count > 0 Then
                        Dim report As EpReport = New EpReport
                        reportTime = DateTime.Now
                        Try
                            report.Export(exportSchema)
                        Catch ex As InvalidOpenPeriodException
                            ' A period left closed is logged, as GetProjectAndExport does.
                            SimpleLogger.SingleInst.Log(New ErrorEntry(messages.EXCEL_Formation_document, ex.Message), strings.GL_mod_forms)
                        End Try
                    Else
                        Dim report = New EpReportMPXJ
                        reportTime = DateTime.Now
                        report.Export(exportSchema)
                    End If
                    ' The elapsed time goes to the status bar as hh:mm:ss. For example, 75 seconds
                    ' shows as 00:01:15.
                    PPInterop.application.StatusBar = String.Format(strings.ReportUnloadTime, (DateTime.Now - reportTime).ToString("hh\:mm\:ss"))
                    SM.isSucceed = False

                Else

                    '==========================================================================
                    'обычная выгрузка
                    '==========================================================================

                    RootFolder = ""

                    ' With Fixed detailing on a group report that also has a WBS form-name
                    ' formula, the export is rerouted to the WBS scenario keyed by the group
                    ' field. The type becomes WBS, so the upload rebuilds folders from local
                    ' paths.
                    If exportSchema.DetalisationPart.Show Then
                        ' Сейчас используется для задания 100579
                        If (exportSchema.DetalisationPart.Type = "Fixed") AndAlso (TypeOf (exportSchema.ExchangeScenario) Is ExchangeSchema.GroupReport) Then
                            Dim rGroup As ExchangeSchema.GroupReport = exportSchema.ExchangeScenario

                            Dim fieldName As String = rGroup.FieldName
                            If Not String.IsNullOrEmpty(fieldName) AndAlso Not exportSchema.ByWBS Is Nothing AndAlso Not String.IsNullOrEmpty(exportSchema.ByWBS.FormNameFormula) Then
                                _exportType = ExcelExportType.WBS
                                SM.exportType = ExcelExportType.WBS
                                exportSchema.ExchangeScenario = New ExchangeSchema.SumTaskExport() With {.SpvFieldName = fieldName}
                            End If
                        End If

                    End If
                    openReportPath = ""

                    ' Inbox exports are saved locally through exportAndSaveToDisk. Every other
                    ' type goes through ExportAndSaveToDocService, which receives the client,
                    ' tracking manager and folder as arguments.
                    If _exportType = ExcelExportType.Inbox Then
                        Dim mProgress1 As New ProgressController(AddressOf exportAndSaveToDisk, getExportTitle(client), client, trackingManager, exportFolderPath)
                        mProgress1.DoWork()
                    Else
                        Dim mProgress As New ProgressController(AddressOf ExportAndSaveToDocService, getExportTitle(client), client, trackingManager, exportFolderPath)
                        mProgress.DoWork()
                    End If

                    ' After delivery, report documents are opened in Excel from their local paths,
                    ' unless a report timing test is running.
                    If (_exportType = ExcelExportType.Report Or exportSchema.IsReport) And Not ReportTimeTest.IsRun Then
                        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing

                        Try
                            xlApp = CreateObject("Excel.Application")
                        Catch excXlApp As Exception
                            _logger.Log(New ErrorEntry(messages.SaveAsExcelXML_openExc_err1, messages.SaveAsExcelXML_openExc_err2), _modName)
                        End Try

                        If xlApp IsNot Nothing Then
                            For Each docFromList As ExportedDocInfo In ListOfExported
                                docFromList.Name = cleanFilePath(docFromList.Name)

                                Try
                                    xlApp.Workbooks.Open(docFromList.Name)
                                    If exportSchema.IsReport Then
                                        SM.isSucceed = False
                                    End If
                                Catch excXlAppOpen As Exception
                                    MessageBox.Show(String.Format(messages.SaveAsExcelXML_NotOpen, IO.Path.GetFileName(docFromList.Name)),
                                                    strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                    ' A workbook that fails to open is reported, and later
                                    ' documents are still opened.
                                    Continue For
                                End Try
                            Next

                            If xlApp.Workbooks.Count > 0 Then
                                xlApp.Visible = True
                            Else
                                xlApp.Quit()
                            End If
                            xlApp = Nothing
                        End If

                    End If
                    openReportPath = ""

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the progress and log header title from the client type. An unrecognised client gives
    ''' an empty title.
    ''' </summary>
    Private Function getExportTitle(client As IDocServiceManager) As String
        Dim title As String = ""
        If TypeOf client Is SharepointOnlineManager Then
            title = strings.Excel_ExportToSharepointOnline
        ElseIf TypeOf client Is SharepointServerManager Then
            title = strings.Excel_ExportToSharepoint
        ElseIf TypeOf client Is SkyDriveManager Then
            title = strings.Excel_ExportToSkyDrive
        ElseIf TypeOf client Is LocalFoldersManager Then
            title = strings.Excel_ExportToLocalFolders
        End If
        Return title
    End Function

    ''' <summary>
    ''' When RootFolder is not empty, a folder with that name, minus .mpp, is added under the
    ''' exchange folder. openReportPath ends up holding the folder of the last upload.
    ''' </summary>
    Private RootFolder As String = ""
    Private openReportPath As String = ""

    ''' <summary>
    ''' Variant driven by a ShowProgress reporter. It exports, saves every document locally, then
    ''' uploads the documents grouped by their first tracking-key part. Cancellation is checked at
    ''' each progress report and ends the run with CanceledByUser set.
    ''' </summary>
    Private Sub ExportAndSaveToDocService(progReporter As ShowProgress, exportFolderPath As String)
        Try
            Dim mCurProgress As Integer = 3
            If progReporter IsNot Nothing Then
                Dim mCanc As Threading.CancellationToken = progReporter.Ctkn.Token
                ' ThrowIfCancellationRequested raises OperationCanceledException, which the outer
                ' catch handles. DoEvents lets pending window messages, such as a cancel click, be
                ' processed.
                mCanc.ThrowIfCancellationRequested()
                progReporter.ReportProgress(mCurProgress, DALREBEXLoc_messages.MainProgress_prep)
                System.Windows.Forms.Application.DoEvents()
            End If

            _logger.Log(New HeaderEntry(getExportTitle(_client)), _modName)
            readPjBindingSettings()

            ' The extension defaults to xlsx, and ExcelXml schemas use xml. With a template, the
            ' template's last four word characters become the extension. Example: form.xlsm gives
            ' xlsm, while a three-letter ending such as .xls gives no match, so xlsx stays.
            Dim fileExt As String = "xlsx"
            Try
                If exportSchema.FileFormat = "ExcelXml" Then
                    fileExt = "xml"
                Else
                    fileExt = "xlsx"

                    If exportSchema.UseTemplate Then
                        If Not File.Exists(exportSchema.TemplatePath) Then
                            ' Answering Yes continues without the template. Answering No abandons
                            ' the run before connecting to the service.
                            If MessageBox.Show(messages.SchemaTemplateNotFound, strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                exportSchema.UseTemplate = False
                            Else
                                Exit Sub
                            End If
                        Else 'Определяем расширение файла шаблона
                            Dim templatePath As String = exportSchema.TemplatePath
                            Dim regExtension As New System.Text.RegularExpressions.Regex("\w{4}$")
                            Dim m As System.Text.RegularExpressions.Match = regExtension.Match(templatePath)
                            If (m.Success) Then
                                fileExt = m.Value
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try

            ' The client connects before any document is built. A connection error propagates out
            ' of the method, because only cancellation is caught here.
            _client.Connect()

            mCurProgress = 5
            If progReporter IsNot Nothing Then
                Dim mCanc As Threading.CancellationToken = progReporter.Ctkn.Token
                mCanc.ThrowIfCancellationRequested()
                progReporter.ReportProgress(mCurProgress, DALREBEXLoc_messages.MainProgress_prep)
                System.Windows.Forms.Application.DoEvents()
            End If
            ' Example: project Tower.mpp with an xlsx schema gives <temp>\Tower.xlsx. The builders
            ' turn it into <temp>\<schema>_Tower.xlsx or a subfolder of that.
            FilePath = IO.Path.GetTempPath() & Path.ChangeExtension(_projectName, fileExt)

            If Not GetProjectAndExport(progReporter) Then Exit Sub

            ' Documents are grouped by their lower-cased first tracking-key part, which is the
            ' supervisor, resource, file or WBS name depending on the builder. Each group becomes
            ' one upload batch and, outside WBS mode, one subfolder named by that key. Example:
            ' keys Team A and team a fall into the single group team a.
            Dim exportedByUsers As New Dictionary(Of String, List(Of ExportedDocInfo))
            For Each docFromList As ExportedDocInfo In ListOfExported
                Dim tmpValue As List(Of ExportedDocInfo) = Nothing
                If (exportedByUsers.TryGetValue(docFromList.TrackingKey.keyParts(0).ToLower, tmpValue)) Then
                    tmpValue.Add(docFromList)
                Else
                    tmpValue = New List(Of ExportedDocInfo)
                    tmpValue.Add(docFromList)
                    exportedByUsers.Add(docFromList.TrackingKey.keyParts(0).ToLower, tmpValue)
                End If
            Next

            Dim allDocsCount, curDocIndex As Integer
            allDocsCount = ListOfExported.Count
            curDocIndex = 1

            mCurProgress = 30
            If progReporter IsNot Nothing Then
                Dim mCanc As Threading.CancellationToken = progReporter.Ctkn.Token
                mCanc.ThrowIfCancellationRequested()
                progReporter.ReportProgress(mCurProgress, strings.Excel_ExportingDoc_Creating)
                System.Windows.Forms.Application.DoEvents()
            End If

            'здесь новая сетка для отправки по инбоксу
            For Each curSchema As KeyValuePair(Of String, List(Of ExportedDocInfo)) In exportedByUsers

                ' files accumulates the saved paths, separated by new lines, for the log messages
                ' of this group.
                Dim exportedFilePathes(curSchema.Value.Count - 1) As String
                Dim i As Integer = 0
                Dim wasExported As Boolean = False
                Dim files As String = ""
                For i = 0 To curSchema.Value.Count - 1
                    Dim doc As ExportedDocInfo = curSchema.Value(i)
                    doc.Name = cleanFilePath(doc.Name)

                    ' Each saved document adds CInt(40 / (groups × group size)). Example: two
                    ' groups of four documents add 5 each, taking progress from 30 to 70. The
                    ' upload loop below then adds CInt(2.5) = 2 per document, ending at 86.
                    mCurProgress += CInt(40 / (exportedByUsers.Count * curSchema.Value.Count))
                    If progReporter IsNot Nothing Then
                        Dim mCanc As Threading.CancellationToken = progReporter.Ctkn.Token
                        mCanc.ThrowIfCancellationRequested()
                        progReporter.ReportProgress(mCurProgress, String.Format(strings.Excel_ExportingDoc, curDocIndex, allDocsCount))
                        System.Windows.Forms.Application.DoEvents()
                    End If

                    Try
                        ' A save failure is shown to the user, but the document stays in the group
                        ' and its upload is still attempted below.
                        doc.ExcelDoc.Save(doc.Name)

                        exportedFilePathes(i) = curSchema.Value(i).Name
                        files &= curSchema.Value(i).Name
                        If i < curSchema.Value.Count - 1 Then files &= vbNewLine
                    Catch ex As IOException

                        MessageBox.Show(String.Format(messages.SaveAsExcelXML_NotSave, IO.Path.GetFileName(doc.Name)),
                                        strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    End Try
                Next

                i -= 1
                Dim tryWho As String = String.Format(strings.Excel_SendingDocs, vbNewLine + files)

                Try
                    ' A missing exchange folder raises an error. The catch below logs it for this
                    ' group, and the next group is still tried.
                    Dim rootKou As WebItemInfo = _client.SearchExchangeFolder(exportFolderPath)

                    If rootKou Is Nothing Then Throw New Exception(String.Format(strings.Excel_SkyDriveFolderError, exportFolderPath))
                    Dim rootWebFolder As WebItemInfo = rootKou

                    If RootFolder <> "" Then
                        RootFolder = RootFolder.Replace(".mpp", "")
                        rootWebFolder = _client.CreateFolder(rootKou, RootFolder)
                    End If

                    Dim saveFolder As WebItemInfo = rootWebFolder
                    ' An empty key, as full-form documents have, and WBS mode both place files
                    ' directly in the root folder or the RootFolder folder.
                    If (curSchema.Key <> String.Empty And Not (SM.exportType = ExcelExportType.WBS)) Then
                        saveFolder = _client.CreateFolder(rootWebFolder, curSchema.Key)
                    End If

                    'проверяем рассылку файлов отчетов по ресурсам
                    Dim email As String = ResourceHelper.GetEmailByResourceUID(curSchema.Value(0).InfoFields.ResourceUID)
                    Dim stopSendToFolder As Boolean
                    ' CheckSyncFolder receives the group key and the e-mail address of the first
                    ' document's resource.
                    SM.SyncFolders.CheckSyncFolder(curSchema.Key, email, stopSendToFolder)

                    Dim resultFolder As WebItemInfo = saveFolder

                    'проверяем, нужно ли создавать подкаталоги согласно настройкам
                    For i = 0 To curSchema.Value.Count - 1
                        mCurProgress += CInt(20 / (exportedByUsers.Count * curSchema.Value.Count))
                        If progReporter IsNot Nothing Then
                            Dim mCanc As Threading.CancellationToken = progReporter.Ctkn.Token
                            mCanc.ThrowIfCancellationRequested()
                            progReporter.ReportProgress(mCurProgress, "===============")
                            System.Windows.Forms.Application.DoEvents()
                        End If
                        curDocIndex += 1
                        Dim infDoc As ExportedDocInfo = curSchema.Value(i)

                        ' A schema subfolder becomes the target for this document and the later
                        ' ones in the group. A document without one keeps the previous target.
                        If (String.IsNullOrEmpty(infDoc.InfoFields.exportSchema.SubfolderName) = False) Then
                            resultFolder = _client.CreateFolder(saveFolder, infDoc.InfoFields.exportSchema.SubfolderName)
                        End If

                        Dim catalogFinded As Boolean = False
                        ' Uploads whose target is the configured inbox folder are skipped.
                        ' Misc.PathesEquals compares the two paths.
                        If (SM.InboxFolderPath <> "") Then
                            If Misc.PathesEquals(SM.InboxFolderPath, resultFolder.Path) Then
                                catalogFinded = True
                            End If
                        End If
                        If (catalogFinded = False) Then

                            If (SM.exportType = ExcelExportType.WBS) Then 'WBS
                                resultFolder = rootKou

                                ' Folders are rebuilt from the local path below the temp folder,
                                ' starting again at the exchange root. Example: temp C:\Temp\ and
                                ' document C:\Temp\Block A\x.xlsx give Block A; a document in the
                                ' temp folder itself stays at the root. RootFolder and
                                ' SubfolderName are not applied on this path.
                                Dim mFolders = IO.Path.GetDirectoryName(infDoc.Name).Substring(Path.GetTempPath.Length - 1).Split(System.IO.Path.DirectorySeparatorChar)
                                For Each fld As String In mFolders
                                    If Not String.IsNullOrEmpty(fld) Then
                                        resultFolder = _client.CreateFolder(resultFolder, fld)
                                    End If
                                Next
                            End If

                            Dim fileName As String = IO.Path.GetFileName(infDoc.Name)
                            Dim fullPath As String = resultFolder.Path & "/" & fileName

                            ' An existing file with the same name is deleted first, so the upload
                            ' replaces it.
                            Dim currentFile As WebItemInfo = _client.SearchFile(fullPath)

                            If currentFile IsNot Nothing Then
                                _client.DeleteFile(currentFile)
                            End If
                            Dim uplFile As WebItemInfo = _client.UploadWebFile(curSchema.Value(i).Name, resultFolder)
                            ' Only non-report documents are registered for tracking, with the Base
                            ' load type and the status Sent.
                            If infDoc.InfoFields.exportSchema.IsReport = False Then
                                _docMgr.Register(uplFile, Misc.FileHash(curSchema.Value(i).Name), infDoc.TrackingKey, infDoc.InfoFields,
                                             infDoc.InfoFields.exportSchema.LoadPriority, infDoc.InfoFields.exportSchema.MoveToArchive, WebDocStatus.Sent, ExcelLoadType.Base)
                            End If
                            wasExported = True
                            openReportPath = resultFolder.Path
                        End If

                    Next

                Catch ex1 As OperationCanceledException
                    ' Cancellation inside a group is rethrown past the general catch. It is
                    ' therefore not logged as an upload error and stops all remaining groups.
                    Throw New OperationCanceledException
                Catch exc_upload As Exception
                    _logger.Log(New ErrorEntry(tryWho, exc_upload.ToString), _modName)
                End Try
                ' Success is logged only for groups in which at least one file was uploaded.
                If wasExported Then
                    _logger.Log(New InfoEntry(tryWho, strings.COMMON_CompletedSuccess), _modName)
                End If
            Next

        Catch eOp As OperationCanceledException
            CanceledByUser = True
        End Try
    End Sub

    ''' <summary>
    ''' Variant called with an argument array from ProgressController. args holds the client, the
    ''' tracking manager and the exchange folder path, and progress goes to
    ''' DALREBEX_Main.ShowProgress as text. The export, save, grouping and upload steps match the
    ''' other variant.
    ''' </summary>
    Private Sub ExportAndSaveToDocService(progReporter As ProgressController.ProgressReporter, args() As Object)
        Try
            _client = args(0)
            _docMgr = args(1)
            Dim mProj As Microsoft.Office.Interop.MSProject.Project = PPInterop.application.ActiveProject
            Dim exportFolderPath As String = args(2)

            Dim mCurProgress As Integer = 3
            ' Progress text is the percentage followed by a message, for example " 3%   " and then
            ' the preparation text.
            DALREBEX_Main.ShowProgress(String.Format(" {0}%   {1}", mCurProgress, DALREBEXLoc_messages.MainProgress_prep))

            _logger.Log(New HeaderEntry(getExportTitle(_client)), _modName)
            readPjBindingSettings()

            Dim fileExt As String = "xlsx"
            Try
                If exportSchema.FileFormat = "ExcelXml" Then
                    fileExt = "xml"
                Else
                    fileExt = "xlsx"

                    If exportSchema.UseTemplate Then
                        If Not File.Exists(exportSchema.TemplatePath) Then
                            If MessageBox.Show(messages.SchemaTemplateNotFound, strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                exportSchema.UseTemplate = False
                            Else
                                Exit Sub
                            End If
                        Else 'Определяем расширение файла шаблона
                            Dim templatePath As String = exportSchema.TemplatePath
                            Dim regExtension As New System.Text.RegularExpressions.Regex("\w{4}$")
                            Dim m As System.Text.RegularExpressions.Match = regExtension.Match(templatePath)
                            If (m.Success) Then
                                fileExt = m.Value
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try

            _client.Connect()

            mCurProgress = 5
            DALREBEX_Main.ShowProgress(String.Format(" {0}%   {1}", mCurProgress, DALREBEXLoc_messages.MainProgress_prep))
            FilePath = IO.Path.GetTempPath() & Path.ChangeExtension(_projectName, fileExt)

            If Not GetProjectAndExport() Then Exit Sub

            Dim exportedByUsers As New Dictionary(Of String, List(Of ExportedDocInfo))
            For Each docFromList As ExportedDocInfo In ListOfExported
                Dim tmpValue As List(Of ExportedDocInfo) = Nothing
                If (exportedByUsers.TryGetValue(docFromList.TrackingKey.keyParts(0).ToLower, tmpValue)) Then
                    tmpValue.Add(docFromList)
                Else
                    tmpValue = New List(Of ExportedDocInfo)
                    tmpValue.Add(docFromList)
                    exportedByUsers.Add(docFromList.TrackingKey.keyParts(0).ToLower, tmpValue)
                End If
            Next

            Dim allDocsCount, curDocIndex As Integer
            allDocsCount = ListOfExported.Count
            curDocIndex = 1

            mCurProgress = 30
            DALREBEX_Main.ShowProgress(String.Format(" {0}%   {1}", mCurProgress, strings.Excel_ExportingDoc_Creating))

            'здесь новая сетка для отправки по инбоксу
            For Each curSchema As KeyValuePair(Of String, List(Of ExportedDocInfo)) In exportedByUsers

                Dim exportedFilePathes(curSchema.Value.Count - 1) As String
                Dim i As Integer = 0
                Dim wasExported As Boolean = False
                Dim files As String = ""
                For i = 0 To curSchema.Value.Count - 1

                    Dim doc As ExportedDocInfo = curSchema.Value(i)
                    doc.Name = cleanFilePath(doc.Name)

                    ' The weights differ from the other variant: saving shares 65 and uploading
                    ' shares 5. Example: two groups of four give CInt(8.125) = 8 per save, so
                    ' progress reaches 94 once all documents are saved.
                    mCurProgress += CInt(65 / (exportedByUsers.Count * curSchema.Value.Count))
                    DALREBEX_Main.ShowProgress(String.Format(" {0}%   {1}", mCurProgress,
                                                        String.Format(strings.Excel_ExportingDoc, curDocIndex, allDocsCount)))
                    Try
                        doc.ExcelDoc.Save(doc.Name)

                        exportedFilePathes(i) = curSchema.Value(i).Name
                        files &= curSchema.Value(i).Name
                        If i < curSchema.Value.Count - 1 Then files &= vbNewLine
                    Catch ex As IOException

                        MessageBox.Show(String.Format(messages.SaveAsExcelXML_NotSave, IO.Path.GetFileName(doc.Name)),
                                        strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    End Try
                Next

                i -= 1
                Dim tryWho As String = String.Format(strings.Excel_SendingDocs, vbNewLine + files)

                Try
                    Dim rootKou As WebItemInfo = _client.SearchExchangeFolder(exportFolderPath)

                    If rootKou Is Nothing Then Throw New Exception(String.Format(strings.Excel_SkyDriveFolderError, exportFolderPath))
                    Dim rootWebFolder As WebItemInfo = rootKou

                    If RootFolder <> "" Then
                        RootFolder = RootFolder.Replace(".mpp", "")
                        rootWebFolder = _client.CreateFolder(rootKou, RootFolder)
                    End If

                    Dim saveFolder As WebItemInfo = rootWebFolder
                    If (curSchema.Key <> String.Empty And Not (SM.exportType = ExcelExportType.WBS)) Then
                        saveFolder = _client.CreateFolder(rootWebFolder, curSchema.Key)
                    End If

                    'проверяем рассылку файлов отчетов по ресурсам
                    Dim email As String = ResourceHelper.GetEmailByResourceUID(curSchema.Value(0).InfoFields.ResourceUID)
                    Dim stopSendToFolder As Boolean
                    SM.SyncFolders.CheckSyncFolder(curSchema.Key, email, stopSendToFolder)

                    Dim resultFolder As WebItemInfo = saveFolder

                    'проверяем, нужно ли создавать подкаталоги согласно настройкам
                    For i = 0 To curSchema.Value.Count - 1
                        mCurProgress += CInt(5 / (exportedByUsers.Count * curSchema.Value.Count))
                        curDocIndex += 1
                        Dim infDoc As ExportedDocInfo = curSchema.Value(i)

                        If (String.IsNullOrEmpty(infDoc.InfoFields.exportSchema.SubfolderName) = False) Then
                            resultFolder = _client.CreateFolder(saveFolder, infDoc.InfoFields.exportSchema.SubfolderName)
                        End If

                        Dim catalogFinded As Boolean = False
                        If (SM.InboxFolderPath <> "") Then
                            If Misc.PathesEquals(SM.InboxFolderPath, resultFolder.Path) Then
                                catalogFinded = True
                            End If
                        End If
                        If (catalogFinded = False) Then

                            If (SM.exportType = ExcelExportType.WBS) Then 'WBS
                                resultFolder = rootKou

                                Dim mFolders = IO.Path.GetDirectoryName(infDoc.Name).Substring(Path.GetTempPath.Length - 1).Split(System.IO.Path.DirectorySeparatorChar)
                                For Each fld As String In mFolders
                                    If Not String.IsNullOrEmpty(fld) Then
                                        resultFolder = _client.CreateFolder(resultFolder, fld)
                                    End If
                                Next
                            End If

                            Dim fileName As String = IO.Path.GetFileName(infDoc.Name)
                            Dim fullPath As String = resultFolder.Path & "/" & fileName

                            Dim currentFile As WebItemInfo = _client.SearchFile(fullPath)

                            If currentFile IsNot Nothing Then
                                _client.DeleteFile(currentFile)
                            End If
                            Dim uplFile As WebItemInfo = _client.UploadWebFile(curSchema.Value(i).Name, resultFolder)
                            If infDoc.InfoFields.exportSchema.IsReport = False Then
                                _docMgr.Register(uplFile, Misc.FileHash(curSchema.Value(i).Name), infDoc.TrackingKey, infDoc.InfoFields,
                                             infDoc.InfoFields.exportSchema.LoadPriority, infDoc.InfoFields.exportSchema.MoveToArchive, WebDocStatus.Sent, ExcelLoadType.Base)
                            End If
                            wasExported = True
                            openReportPath = resultFolder.Path
                        End If

                    Next

                Catch ex1 As OperationCanceledException
                    Throw New OperationCanceledException
                Catch exc_upload As Exception
                    _logger.Log(New ErrorEntry(tryWho, exc_upload.ToString), _modName)
                End Try
                If wasExported Then
                    _logger.Log(New InfoEntry(tryWho, strings.COMMON_CompletedSuccess), _modName)
                End If
            Next
            ' The final 100% text is shown only when every group has been processed.
            DALREBEX_Main.ShowProgress(String.Format(" {0}%   {1}", 100, strings.Excel_ExportingDoc_Done))

        Catch eOp As OperationCanceledException
            CanceledByUser = True
        End Try
    End Sub

    ''' <summary>
    ''' Loads a schema, asking for one when no name is given, then runs exportAndSendByEmail under a
    ''' progress window.
    ''' </summary>
    Friend Sub SendByEmailScenario(Optional ByVal schemaName As String = "")
        'пока только для форм из расписания, т.к. нужно читать настройки рассылки
        CanceledByUser = False
        If schemaName = "" Then
            Dim schameDialog As New SelectSchema
            If schameDialog.ShowDialog <> DialogResult.OK Or schameDialog.GetSchemaName() = "" Then
                CanceledByUser = True
                Exit Sub
            End If
            schemaName = schameDialog.GetSchemaName()
        End If

        exportSchema.Load(schemaName)
        Dim mProgress As New ProgressController(AddressOf exportAndSendByEmail, strings.Excel_ExportByEmail)
        mProgress.DoWork()
        'эл. адреса для рассылки могут быть сохранены в КП или настроены вручную (список схем-адрес)
    End Sub
    ''' <summary>
    ''' Exports, groups the documents by lower-cased EmailToSend, saves each group to temporary
    ''' files and mails each address one message carrying all its files.
    ''' </summary>
    Private Sub exportAndSendByEmail(progReporter As ProgressController.ProgressReporter, args() As Object)
        _logger.Log(New HeaderEntry(strings.Excel_ExportByEmail), _modName)
        readPjBindingSettings()

        ' smtpUser holds SM.smtpHost and is used as the server name, while smtpName holds
        ' SM.smtpUser as the login.
        Dim smtpUser As String = SM.smtpHost
        Dim smtpPort As Integer = SM.smtpPort
        Dim smtpSsl As Boolean = SM.smtpSsl
        Dim smtpNoPassword As Boolean = SM.smtpAutorization
        Dim smtpEmail As String = SM.smtpEmail
        Dim smtpName As String = SM.smtpUser
        Dim smtpPassword As String = SM.smtpPassword
        Dim subject As String = "CP Message"
        Dim msgText As String = String.Empty
        Dim fileExt As String = "xlsx"

        Try
            If exportSchema.FileFormat = "ExcelXml" Then
                fileExt = "xml"
            Else
                fileExt = "xlsx"
            End If
        Catch exc As Exception
        End Try
        FilePath = IO.Path.GetTempPath() & Path.ChangeExtension(_projectName, fileExt)

        If Not GetProjectAndExport() Then Exit Sub
        Dim smtpClient = New SMTP(smtpUser, smtpPort)
        smtpClient.Timeout = 10000
        ' Credentials are attached only when SM.smtpAutorization is True.
        If smtpNoPassword Then smtpClient.Credentials = New NetworkCredential(smtpName, smtpPassword)
        smtpClient.EnableSsl = smtpSsl
        'собираем в словарь, разгруппированные по email
        Dim exportedByUsers As New Dictionary(Of String, List(Of ExportedDocInfo))
        For Each docFromList As ExportedDocInfo In ListOfExported
            Dim tmpValue As List(Of ExportedDocInfo) = Nothing
            ' A document without an address is grouped under the empty key. The If fallback keeps
            ' ToLower from being called on Nothing.
            If (exportedByUsers.TryGetValue(If(docFromList.EmailToSend, String.Empty).ToLower, tmpValue)) Then
                tmpValue.Add(docFromList)
            Else
                tmpValue = New List(Of ExportedDocInfo)
                tmpValue.Add(docFromList)
                exportedByUsers.Add(If(docFromList.EmailToSend, String.Empty).ToLower, tmpValue)
            End If
        Next

        Dim allDocsCount, curDocIndex, percentToReport As Integer
        allDocsCount = ListOfExported.Count
        curDocIndex = 0 : percentToReport = 0

        'здесь новая сетка для отправки по инбоксу
        For Each curAddress As KeyValuePair(Of String, List(Of ExportedDocInfo)) In exportedByUsers
            curDocIndex += 1
            ' curDocIndex counts documents, not groups: it rises by one here and by the group size
            ' minus one below. Example: groups of 3 and 2 report 1 of 5, then 4 of 5 at 60
            ' percent.
            progReporter.ReportProgress(percentToReport, String.Format(strings.Excel_ExportingDoc, curDocIndex, allDocsCount))
            Dim exportedFilePathes(curAddress.Value.Count - 1) As String
            Dim i As Integer = 0
            Dim wasExported As Boolean = False
            Dim files As String = ""
            For i = 0 To curAddress.Value.Count - 1
                Dim doc As ExportedDocInfo = curAddress.Value(i)
                doc.Name = cleanFilePath(doc.Name)
                Try
                    doc.ExcelDoc.Save(doc.Name)
                    exportedFilePathes(i) = curAddress.Value(i).Name
                    files &= curAddress.Value(i).Name
                    If i < curAddress.Value.Count - 1 Then files &= vbNewLine
                Catch ex As IOException
                    _logger.Log(New ErrorEntry(String.Format(strings.Excel_SendingDocs, vbNewLine + files), ex.ToString), _modName)
                End Try
            Next
            i -= 1
            Try
                ' Files are deleted after a send attempt, whether or not it succeeds. For the
                ' empty-address group only an error is logged, and its saved files remain on disk.
                If curAddress.Key <> String.Empty Then
                    ' All saved files of the address are attached to one message with the subject
                    ' CP Message, together with the address and SM.smtpEmail.
                    smtpClient.SendNewMsg(subject, curAddress.Key, smtpEmail, exportedFilePathes)
                    wasExported = True
                    For i = 0 To curAddress.Value.Count - 1
                        IO.File.Delete(curAddress.Value(i).Name)
                    Next
                Else
                    _logger.Log(New ErrorEntry(String.Format(strings.Excel_SendingDocs, vbNewLine + files), strings.Excel_EmailNotDefined), _modName)
                End If
            Catch ex As Exception
                _logger.Log(New ErrorEntry(String.Format(strings.Excel_SendingDocs, vbNewLine + files), ex.ToString), _modName)
                For i = 0 To curAddress.Value.Count - 1
                    IO.File.Delete(curAddress.Value(i).Name)
                Next
            End Try
            curDocIndex += exportedFilePathes.Length - 1
            percentToReport = curDocIndex / allDocsCount * 100
            If wasExported Then
                _logger.Log(New InfoEntry(String.Format(strings.Excel_SendingDocs, vbNewLine + files), strings.COMMON_CompletedSuccess), _modName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Asks for a schema, then runs exportAndSendByExchange under a progress window.
    ''' </summary>
    Friend Sub SendByExchangeScenario()
        'пока только для форм из расписания, т.к. нужно читать настройки рассылки
        CanceledByUser = False
        Dim schameDialog As New SelectSchema
        If schameDialog.ShowDialog <> DialogResult.OK Or schameDialog.GetSchemaName() = "" Then
            CanceledByUser = True
            Exit Sub
        End If
        exportSchema.Load(schameDialog.GetSchemaName())
        Dim mProgress As New ProgressController(AddressOf exportAndSendByExchange, strings.Excel_ExportByExchange)
        mProgress.DoWork()

    End Sub
    ''' <summary>
    ''' Sends each exported document on its own through TurboExchangeManager to its EmailToSend.
    ''' Documents without an address are logged as errors, and one failing document does not stop
    ''' the others.
    ''' </summary>
    Private Sub exportAndSendByExchange(progReporter As ProgressController.ProgressReporter, args() As Object)
        Dim sqlServerNmae As String = SM.tesSqlServer
        Dim sqlDbName As String = SM.tesDbName
        Dim UserName As String = SM.tesSqlUser
        Dim UserPassword As String = SM.tesSqlPassword
        Dim subject As String = String.Empty

        _logger.Log(New HeaderEntry(strings.Excel_ExportByExchange), _modName)
        readPjBindingSettings()

        ' FilePath holds only a file name here, because documents are handed to the exchange
        ' service as objects rather than saved to disk first.
        FilePath = IO.Path.ChangeExtension(_projectName, "xlsx")
        If Not GetProjectAndExport() Then Exit Sub
        Dim allDocsCount, curDocIndex, percentToReport As Integer
        allDocsCount = ListOfExported.Count
        curDocIndex = 0 : percentToReport = 0

        For Each docFromList As ExportedDocInfo In ListOfExported
            curDocIndex += 1
            progReporter.ReportProgress(percentToReport, String.Format(strings.Excel_ExportingDoc, curDocIndex, allDocsCount))
            Try
                docFromList.Name = cleanFilePath(docFromList.Name)
                If (docFromList.EmailToSend <> String.Empty) Then
                    TurboExchangeManager.SendXmlDoc(docFromList.ExcelDoc, docFromList.Name, docFromList.EmailToSend, "-")
                    _logger.Log(New InfoEntry(String.Format(strings.Excel_SendingDocs, IO.Path.GetFileName(docFromList.Name)), strings.COMMON_CompletedSuccess), _modName)
                Else
                    _logger.Log(New ErrorEntry(String.Format(strings.Excel_SendingDocs, IO.Path.GetFileName(docFromList.Name)), strings.Excel_EmailNotDefined), _modName)
                End If
            Catch ex As Exception
                _logger.Log(New ErrorEntry(String.Format(strings.Excel_SendingDocs, IO.Path.GetFileName(docFromList.Name)), ex.ToString), _modName)
            End Try
            percentToReport = curDocIndex / allDocsCount * 100
        Next
    End Sub

    ''' <summary>
    ''' Derives the project name used for file names and binding. It is the schema's BindToProject
    ''' when set, otherwise the active project's name with .mpp appended; for example, an active
    ''' project named Tower gives Tower.mpp.
    ''' </summary>
    Private Sub readPjBindingSettings()
        If exportSchema.BindToProject <> "" Then
            _boundToProject = True
            _projectName = exportSchema.BindToProject
        Else
            _boundToProject = False
            _projectName = PPInterop.application.ActiveProject.Project + ".mpp"
        End If
    End Sub
    ''' <summary>
    ''' Runs ExportToExcel on the active project, or, when bound, through
    ''' ApplicationHelper.InteractWithProject on the file in the portfolio folder. Schema-setting
    ''' and open-period errors are logged and the function returns False, so callers stop quietly.
    ''' Any other error is wrapped and rethrown.
    ''' </summary>
    Private Function GetProjectAndExport(Optional ShPrg As ShowProgress = Nothing) As Boolean
        Try
            Dim outFolder As String = SM.ProjPortfolioFolder
            If _boundToProject Then
                Dim projectFilePath As String = outFolder & "\" & _projectName
                _logger.Log(New InfoEntry(messages.SaveAsExcelXML_export, String.Format(messages.SaveAsExcelXML_findProject, _projectName)), _modName)
                ' Example: portfolio folder D:\Portfolio and project Tower.mpp give
                ' D:\Portfolio\Tower.mpp.
                Return ApplicationHelper.InteractWithProject(New ApplicationHelper.ActionDelegate(AddressOf ExportToExcel), projectFilePath, False)
            Else
                Return ExportToExcel(Nothing, ShPrg)
            End If

        Catch ex As Exception
            If TypeOf ex Is InvalidSchemaSettingsException Then
                Dim ev As New ErrorEntry(messages.EXCEL_Formation_document, ex.Message)
                SimpleLogger.SingleInst.Log(ev, strings.GL_mod_forms)
            ElseIf TypeOf ex Is InvalidOpenPeriodException Then
                Dim ev As New ErrorEntry(messages.EXCEL_Formation_document, ex.Message)
                SimpleLogger.SingleInst.Log(ev, strings.GL_mod_forms)
            Else
                Throw New Exception(String.Format("{0} GetProjectAndExport", strings.LAB_ERROR), ex)
            End If

        End Try
    End Function

    ''' <summary>
    ''' Clears ListOfExported, switches to the Gantt view with screen updating off and calls one
    ''' builder chosen by the scenario type. Unknown types use standardExport. The Finally block
    ''' restores the view, filter and screen updating on every exit, including errors and the early
    ''' exit.
    ''' </summary>
    Private Function ExportToExcel(Optional ByVal project As Microsoft.Office.Interop.MSProject.Project = Nothing,
                               Optional ByVal ShPrg As ShowProgress = Nothing) As Boolean

        Try

            ListOfExported.Clear()

            If PPInterop.application.ActiveProject Is Nothing Then Exit Function
            ' Filter, view and selection are captured before the view changes, so they reflect
            ' what the user had on screen.
            _originalTaskFilter = PPInterop.application.ActiveProject.CurrentFilter

            'отключаем обновление экрана
            PPInterop.application.ScreenUpdating = False

            _originalview = PPInterop.application.ActiveProject.CurrentView
            _selectedTasks = PPInterop.application.ActiveSelection.Tasks
            'устанавливаем вид
            PPInterop.application.ViewApply(ApplicationDependentStrings.PP_VIEW_GANTT, Missing.Value, Missing.Value)
            Dim byGroupFormIsActive As Boolean = False
            Dim resourcesFormIsActive As Boolean = False
            Dim DetRequestIsActive As Boolean = False
            Dim SumTaskLoad As Boolean = False
            Dim BackToInbox As Boolean = False
            Dim FullFormIsActive As Boolean = False
            Dim scenario As ExchangeSchema.Scenario = exportSchema.ExchangeScenario
            If TypeOf scenario Is ExchangeSchema.ResourceReport Then
                resourcesFormIsActive = True
            ElseIf TypeOf scenario Is ExchangeSchema.GroupReport Then
                byGroupFormIsActive = True
            ElseIf TypeOf scenario Is ExchangeSchema.DetRequest Then
                DetRequestIsActive = True
            ElseIf TypeOf scenario Is ExchangeSchema.FullForm Then
                FullFormIsActive = True
            ElseIf TypeOf scenario Is ExchangeSchema.SumTaskExport Then
                SumTaskLoad = True
            ElseIf TypeOf scenario Is ExchangeSchema.BackToFileFromInbox Then
                BackToInbox = True
            End If

            If resourcesFormIsActive = True Then
                resReportExport(DirectCast(scenario, ExchangeSchema.ResourceReport))
            ElseIf byGroupFormIsActive = True Then
                supervisorsReportExport(DirectCast(scenario, ExchangeSchema.GroupReport), ShPrg)
            ElseIf DetRequestIsActive = True Then
                detRequestExport(DirectCast(scenario, ExchangeSchema.DetRequest))
            ElseIf FullFormIsActive Then
                FullFormExport(ShPrg)
            ElseIf SumTaskLoad Then
                SumTaskDocumentExport()
            ElseIf BackToInbox = True Then
                ' Inbox returns take FilePath from the inbox properties before the standard export
                ' runs.
                FilePath = DirectCast(scenario, ExchangeSchema.BackToFileFromInbox).Props.filePath
                standardExport()
            Else
                standardExport()
            End If
            Return True
        Catch ex As Exception
            ' Open-period errors are rethrown with the same type, so GetProjectAndExport can
            ' recognise and log them. Other errors are wrapped with a location label.
            If TypeOf ex Is InvalidOpenPeriodException Then
                Throw New InvalidOpenPeriodException(ex.Message)
            Else
                Throw New Exception(String.Format("{0} ExportToExcel", strings.LAB_ERROR), ex)
            End If

        Finally
            setInitialViewState()
        End Try
    End Function

    ''' <summary>
    ''' Errors from reapplying the original filter are ignored, so screen updating is turned back on
    ''' once the view has been restored.
    ''' </summary>
    Private Sub setInitialViewState()

        PPInterop.application.ViewApply(_originalview.ToString, Missing.Value, Missing.Value)
        Try
            PPInterop.application.FilterApply(_originalTaskFilter, Missing.Value, Missing.Value, Missing.Value)
        Catch ex As Exception
        End Try
        PPInterop.application.ScreenUpdating = True
    End Sub


    ''' <summary>
    ''' Проверяет достаточно ли времени осталось для полной выгрузки отчетов
    ''' </summary>
    Private Function ReportTimeRestRun() As Boolean
        'Задачи
        Dim TasksCount As Integer
        Dim currentFilter As String
        Dim filteredTasks As Microsoft.Office.Interop.MSProject.Tasks

        ' Estimates report time from the schema's filtered task count and asks the user to confirm
        ' when the estimate exceeds five minutes. If no task passes the filter, it returns True
        ' without asking.
        currentFilter = exportSchema.TaskFilterName
        filteredTasks = Misc.GetExportedTasks(currentFilter)

        If filteredTasks Is Nothing Then
            Return True

        Else

            Dim Tasks2 As New List(Of Microsoft.Office.Interop.MSProject.Task)()

            For Each tsk As MSProject.Task In filteredTasks
                Tasks2.Add(tsk)
            Next

            TasksCount += Tasks2.Count

            'Ресурсы
            If exportSchema.ReportType = ReportTypeStruc.Assignment Then
                Dim ourTaskCount As Integer
                ' For assignment reports, each task adds one unit for every assignment beyond its
                ' first, and the total is then doubled. Example: 10 tasks, one of them with 3
                ' assignments, give (10 + 2) × 2 = 24.
                For Each tsk As MSProject.Task In Tasks2
                    ourTaskCount = tsk.Assignments.Count
                    If ourTaskCount > 1 Then
                        TasksCount += (ourTaskCount - 1)
                    End If
                Next
                TasksCount *= 2
            End If

            'Timespread
            If exportSchema.TimescaledDataPart.ShowTsd Then
                'Periods
                Dim periods As New Dictionary(Of Guid, TimesheetPeriod)
                Select Case exportSchema.TimescaledDataPart.PerType
                    Case "Current", "Custom"
                        If exportSchema.TimescaledDataPart.PerType = "Current" Then
                            periods = BulkOfPeriods.OpenPeriodsDic
                        Else
                            periods.Add(Guid.NewGuid(), New TimesheetPeriod(String.Empty, exportSchema.TimescaledDataPart.CustomPerStart, exportSchema.TimescaledDataPart.CustomPerFinish))
                        End If
                    Case "Entire"
                        periods.Add(Guid.NewGuid(), Nothing)
                End Select

                ' With timescaled data, the count is multiplied by the number of Gantt items in
                ' each period and the results are summed. If that changes the count, it is doubled
                ' again. Example: 24 units and one period of 4 items give 96, doubled to 192.
                Dim ourCount As Integer = TasksCount
                TasksCount = 0
                For Each Period As KeyValuePair(Of Guid, TimesheetPeriod) In periods
                    Dim gP As New GanttPeriod(CType(PPInterop.application.ActiveProject.ProjectStart, Date),
                                          CType(PPInterop.application.ActiveProject.ProjectFinish, Date),
                                          exportSchema.TimescaledDataPart, Period.Value)
                    If gP.Items.Count > 0 Then TasksCount += (ourCount * gP.Items.Count)
                Next

                If ourCount <> TasksCount Then
                    TasksCount = TasksCount * 2
                End If

            End If

            ' The measured time per 100 units scales the estimate, which is then converted to
            ' minutes. Example: 30 000 units at 1 000 ms per 100 units give 300 000 ms, which is 5
            ' minutes and does not exceed the limit.
            Dim ReportTime As Double = TasksCount / 100 * ReportTimeTest.RegTime.TotalMilliseconds
            ReportTime = ReportTime / 60000

            If ReportTime > 5 Then
                ' The estimate is shown rounded to whole minutes. Answering No returns False, and
                ' Yes returns True.
                If MessageBox.Show(String.Format(strings.ReportUnloadTimeTest, ReportTime.ToString("#0")),
                           strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If

        End If

    End Function

    ''' <summary>
    ''' Builds one document from the filtered tasks for the first open period. Inbox returns instead
    ''' use the period, resource and file path stored in the inbox properties.
    ''' </summary>
    Private Sub standardExport()
        Dim currentFilter As String = ""
        If exportSchema.UseTaskFilter Then currentFilter = exportSchema.TaskFilterName
        ' An empty filter name is passed when the schema does not use its task filter.
        _exportedTasks = Misc.GetExportedTasks(currentFilter)
        Dim document As ExcelDoc = Nothing
        If exportSchema.UseTemplate Then
            document = loadTemplate(exportSchema.TemplatePath)
        End If

        Dim selectedPeriod As TimesheetPeriod = BulkOfPeriods.FirstOpenPeriod

        Dim taskForm As New TaskForm(_exportedTasks, _selectedTasks, exportSchema, Nothing)
        ' The default path is FilePath with the schema name prefixed to the file name.
        Dim docFilePath As String = getFilePath(exportSchema, _filePath, Nothing)

        If (_exportType = ExcelExportType.Inbox) Then
            'Если вызвано из Inbox то тут своя настройка.
            Dim mInboxParam As ExchangeFormProps = DirectCast(exportSchema.ExchangeScenario, ExchangeSchema.BackToFileFromInbox).Props
            Dim mDicPeriods As Dictionary(Of DateTime, TimesheetPeriod) = BulkOfPeriods.PeriodsDicByDate
            taskForm.TimesheetResUid = mInboxParam.gantResUID
            ' If the inbox start date matches no known period, the first open period stays
            ' selected.
            If (mDicPeriods.ContainsKey(mInboxParam.PeriodStartDate)) Then
                selectedPeriod = mDicPeriods(mInboxParam.PeriodStartDate)
            End If
            docFilePath = mInboxParam.filePath
        End If

        ' The document is added only when Generate succeeds. Its tracking key starts with the file
        ' name, which becomes the upload group.
        If taskForm.Generate(document, selectedPeriod, docFilePath, Nothing) Then
            ListOfExported.Add(New ExportedDocInfo(taskForm, docFilePath,
                                                   New DocumentTrackingKey(IO.Path.GetFileName(docFilePath), "", exportSchema.Name, PPInterop.application.ActiveProject.FullName),
                                                   New DocumentTrackingInfoFields(taskForm.FormResUid, exportSchema)))
        End If
    End Sub

    ''' <summary>
    ''' Produces one document per period from the filtered task set. When no task passes the filter,
    ''' it logs the case in bulk mode or shows a message otherwise, and produces nothing.
    ''' </summary>
    Private Sub FullFormExport(Optional ByVal ShPrg As ShowProgress = Nothing)
        Dim currentFilter As String = ""
        If exportSchema.UseTaskFilter Then currentFilter = exportSchema.TaskFilterName
        _exportedTasks = Misc.GetExportedTasks(currentFilter)

        If _exportedTasks Is Nothing Then

            If _exportType = ExcelExportType.Bulk Then
                _logger.Log(New ErrorEntry(String.Format("{0}, ({1})", exportSchema.Name, _projectName), messages.Excel_OF_NoTaskToExport), _modName)
            Else
                MsgBox(messages.Excel_OF_NoTaskToExport, MsgBoxStyle.Information, String.Format("{0}, ({1})", exportSchema.Name, _projectName))
            End If

            Exit Sub
        End If

        Dim document As ExcelDoc = Nothing
        If exportSchema.UseTemplate Then
            document = loadTemplate(exportSchema.TemplatePath)
        End If

        ' Period rules shared by the builders: Current takes every open period, and Custom takes
        ' one period from the schema's custom dates. Entire, or no timescaled data, gives a single
        ' Nothing entry. Any other PerType leaves the set empty, so no document is made.
        Dim Periods As New Dictionary(Of Guid, TimesheetPeriod)

        If exportSchema.TimescaledDataPart.ShowTsd Then

            Select Case exportSchema.TimescaledDataPart.PerType
                Case "Current", "Custom"

                    If exportSchema.TimescaledDataPart.PerType = "Current" Then
                        Periods = BulkOfPeriods.OpenPeriodsDic
                    Else
                        Periods.Add(Guid.NewGuid(), New TimesheetPeriod(String.Empty, exportSchema.TimescaledDataPart.CustomPerStart, exportSchema.TimescaledDataPart.CustomPerFinish))
                    End If
                Case "Entire"
                    Periods.Add(Guid.NewGuid(), Nothing)
            End Select
        Else
            Periods.Add(Guid.NewGuid(), Nothing)
        End If

        For Each item As KeyValuePair(Of Guid, TimesheetPeriod) In Periods

            Dim PeriodTitle As String

            If item.Value Is Nothing Then
                PeriodTitle = ""
            Else
                PeriodTitle = item.Value.Title
            End If

            Dim taskForm As New TaskForm(_exportedTasks, _selectedTasks, exportSchema, Nothing)

            ' Generate receives no path; the stored path comes from getFilePath with the period
            ' title. The key's empty first part puts these uploads in the root or RootFolder
            ' folder unless the schema names a subfolder.
            If taskForm.Generate(document, item.Value, "", ShPrg) Then
                ListOfExported.Add(New ExportedDocInfo(taskForm, getFilePath(exportSchema, _filePath, PeriodTitle),
                                                       New DocumentTrackingKey("", PeriodTitle, exportSchema.Name, PPInterop.application.ActiveProject.FullName),
                                                       New DocumentTrackingInfoFields(taskForm.FormResUid, exportSchema)))
            End If

        Next
    End Sub

    ''' <summary>
    ''' Splits the export by the distinct values of the group report's task field. Each value and
    ''' period gets a document built from the tasks that match a temporary FieldReport filter.
    ''' </summary>
    Private Sub supervisorsReportExport(options As ExchangeSchema.GroupReport, Optional Shprg As ShowProgress = Nothing)
        Dim supervisors As New Collections.ArrayList
        Dim fieldId As Integer
        Try
            ' An unknown field name is logged and ends the report before anything is exported.
            fieldId = PPInterop.application.FieldNameToFieldConstant(options.FieldName, PjFieldType.pjTask)
        Catch exc As Exception
            _logger.Log(New ErrorEntry(messages.SaveAsExcelXML_sup_report, messages.SaveAsExcelXML_sup_fieldname), _modName)
            Exit Sub
        End Try

        Dim Periods As New Dictionary(Of Guid, TimesheetPeriod)

        If exportSchema.TimescaledDataPart.ShowTsd Then

            Select Case exportSchema.TimescaledDataPart.PerType
                Case "Current", "Custom"
                    If exportSchema.TimescaledDataPart.PerType = "Current" Then
                        Periods = BulkOfPeriods.OpenPeriodsDic
                    Else
                        Periods.Add(Guid.NewGuid(), New TimesheetPeriod(String.Empty, exportSchema.TimescaledDataPart.CustomPerStart, exportSchema.TimescaledDataPart.CustomPerFinish))
                    End If
                Case "Entire"
                    Periods.Add(Guid.NewGuid(), Nothing)
            End Select
        Else
            Periods.Add(Guid.NewGuid(), Nothing)
        End If

        Dim currentFilter As String = ""
        If exportSchema.UseTaskFilter Then currentFilter = exportSchema.TaskFilterName
        _exportedTasks = Misc.GetExportedTasks(currentFilter)
        If _exportedTasks Is Nothing Then
            If _exportType = ExcelExportType.Bulk Then
                _logger.Log(New ErrorEntry(String.Format("{0}, ({1})", exportSchema.Name, _projectName), messages.Excel_OF_NoTaskToExport), _modName)
            Else
                MsgBox(messages.Excel_OF_NoTaskToExport, MsgBoxStyle.Information, String.Format("{0}, ({1})", exportSchema.Name, _projectName))
            End If
            Exit Sub
        End If

        For Each prjTask As MSProject.Task In _exportedTasks
            If Not prjTask Is Nothing Then
                Dim fieldValue As String = prjTask.GetField(fieldId)
                If fieldValue <> String.Empty AndAlso Not supervisors.Contains(fieldValue) Then
                    ' Values are collected in task order, skipping empty values and duplicates.
                    ' The license limit can stop collection early, keeping the values gathered so
                    ' far.
                    If LicenseRestrictions.LimitResourceOF(supervisors.Count, True) Then Exit For
                    supervisors.Add(fieldValue)
                End If
            End If
        Next

        If supervisors.Count = 0 Then _logger.Log(New ErrorEntry(messages.SaveAsExcelXML_sup_report, messages.SaveAsExcelXML_sup_none), _modName)

        For Each item As TimesheetPeriod In Periods.Values
            Dim PeriodTitle As String
            If item Is Nothing Then
                PeriodTitle = ""
            Else
                PeriodTitle = item.Title
            End If
            Dim periodFilePath As String = getFilePath(exportSchema, _filePath, PeriodTitle)

            For Each supervisor As String In supervisors
                ' Values that cannot be used as folder names are reported and skipped.
                If Misc.FilenameContainsIllegalChars(supervisor, Misc.ErrorMsgMode.Quiet) Then
                    MsgBox(String.Format(messages.SaveAsExcelXML_supervisorName, supervisor))
                    Continue For
                End If

                ' FieldReport is rebuilt for each value. Without a schema filter it is a single
                ' Equals test on the field. With one, the schema filter is copied to FieldReport
                ' and an AND test on the field is appended.
                DeleteFilterIfExists("FieldReport")
                Try
                    If exportSchema.TaskFilterName = "" Then
                        PPInterop.application.FilterEdit("FieldReport", True,
                                                 True, True, Missing.Value,
                                                 Missing.Value, options.FieldName, Missing.Value,
                                                 ApplicationDependentStrings.FILTER_EQUALS, supervisor, Missing.Value, Missing.Value, True)
                    Else
                        PPInterop.application.FilterEdit(exportSchema.TaskFilterName, True, True, Missing.Value, Missing.Value, "FieldReport", Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)
                        PPInterop.application.FilterEdit("FieldReport", True, Missing.Value, Missing.Value, True, Missing.Value, "", options.FieldName,
                                                     ApplicationDependentStrings.FILTER_EQUALS, supervisor, ApplicationDependentStrings.TRM_LOGICAL_AND, Missing.Value, True)
                    End If
                Catch ex As Exception
                    ' A filter error is logged with full details and stored in Bugs.LastException.
                    ' It is then shown with the value, and only that value is skipped.
                    GlobalLogger.Log($"Error: {ex.Message}{vbNewLine}{ex.ToString()}", Nothing, GlobalLogger.Messages.LogLevel.Fatal, Nothing)
                    Bugs.LastException = $"{ex.Message}{vbNewLine}{messages.Build}: {BuildInfo.Build}{vbNewLine}{vbNewLine}{ex.ToString()}"
                    MsgBox(String.Format(messages.SaveAsExcelXML_supervisorErr, vbNewLine, supervisor))
                    Continue For
                End Try

                ' The filtered tasks are read before the temporary filter is deleted again.
                _exportedTasks = Misc.GetExportedTasks("FieldReport")

                DeleteFilterIfExists("FieldReport")

                Dim document As ExcelDoc = Nothing
                If exportSchema.UseTemplate Then
                    document = loadTemplate(exportSchema.TemplatePath)
                End If
                Dim taskForm As New TaskForm(_exportedTasks, _selectedTasks, exportSchema, Nothing)
                Dim docPath As String = getFilePath(exportSchema, _filePath, Nothing)
                ' A failed Generate ends the whole report, including any remaining values and
                ' periods.
                If Not taskForm.Generate(document, item, docPath, Shprg) Then Exit Sub
                ' Example: period path D:\Out\Plan_Tower_Jan.xlsx and value Team A give
                ' D:\Out\Team A\Plan_Tower_Jan.xlsx. The folder is created if it is missing.
                Dim dirPath As String = IO.Path.GetDirectoryName(periodFilePath) & IO.Path.DirectorySeparatorChar & supervisor
                If Not IO.Directory.Exists(dirPath) Then IO.Directory.CreateDirectory(dirPath)
                Dim fn As String = dirPath & IO.Path.DirectorySeparatorChar & IO.Path.GetFileName(periodFilePath)
                ListOfExported.Add(New ExportedDocInfo(taskForm, fn, New DocumentTrackingKey(supervisor, PeriodTitle, exportSchema.Name, PPInterop.application.ActiveProject.FullName),
                                                       New DocumentTrackingInfoFields(taskForm.FormResUid, exportSchema)))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Removes a task filter by name. Any error, such as a filter that does not exist, is ignored.
    ''' </summary>
    Private Sub DeleteFilterIfExists(filterName As String)
        Try
            If PPInterop.application.ActiveProject.TaskFilters(filterName) IsNot Nothing Then
                PPInterop.application.ActiveProject.TaskFilters(filterName).Delete()
            End If
        Catch ex As Exception
            'ошибка может выскочить только при несуществующем фильтре
        End Try
    End Sub

    ''' <summary>
    ''' Produces one document per period for each work resource that has assignments, using a
    ''' temporary ResReport filter on Resource Names.
    ''' </summary>
    Private Sub resReportExport(options As ExchangeSchema.ResourceReport)
        Dim selectedResources As New Collections.ArrayList
        ' Selected resources are kept as pairs of UniqueID text and name. The check below matches
        ' both parts, so a resource counts as selected only while its current name equals the
        ' stored name.
        For Each resEntry As KeyValuePair(Of Integer, String) In options.ResSelect
            Dim item As KeyValuePair(Of Integer, String) = CType(resEntry, KeyValuePair(Of Integer, String))
            Dim name As String = item.Value
            Dim resID As String = item.Key

            selectedResources.Add(New DictionaryEntry(resID, name))

        Next

        Dim Periods As New Dictionary(Of Guid, TimesheetPeriod)

        If exportSchema.TimescaledDataPart.ShowTsd Then

            Select Case exportSchema.TimescaledDataPart.PerType

                Case "Current", "Custom"

                    If exportSchema.TimescaledDataPart.PerType = "Current" Then
                        Periods = BulkOfPeriods.OpenPeriodsDic
                    Else
                        Periods.Add(Guid.NewGuid(), New TimesheetPeriod(String.Empty, exportSchema.TimescaledDataPart.CustomPerStart, exportSchema.TimescaledDataPart.CustomPerFinish))
                    End If

                Case "Entire"
                    Periods.Add(Guid.NewGuid(), Nothing)
            End Select

        Else
            Periods.Add(Guid.NewGuid(), Nothing)
        End If

        Dim pjResources As New List(Of Resource)
        For Each pjResource As Resource In PPInterop.application.ActiveProject.Resources
            If Not pjResource Is Nothing Then
                ' With UseResSelect off every resource qualifies; with it on, only the selected
                ' ones do. Resources that are not of the work type, or that have no assignments,
                ' are always skipped.
                If Not (options.UseResSelect And Not selectedResources.Contains(New DictionaryEntry(pjResource.UniqueID.ToString, pjResource.Name))) _
                    AndAlso (pjResource.Assignments.Count > 0 And pjResource.Type = PjResourceTypes.pjResourceTypeWork) Then
                    If LicenseRestrictions.LimitResourceOF(pjResources.Count, True) Then Exit For

                    pjResources.Add(pjResource)
                End If
            End If
        Next

        ' With no qualifying resource, an error is logged and shown and SM.isSucceed is cleared.
        ' The period loop then produces nothing.
        If pjResources.Count = 0 Then
            GlobalLogger.Log($"Error: {messages.SaveAsExcelXML_resExec}", Nothing, GlobalLogger.Messages.LogLevel.Err, Nothing)
            MsgBox(messages.SaveAsExcelXML_resExec)
            SM.isSucceed = False
        End If

        For Each item As TimesheetPeriod In Periods.Values

            Dim PeriodTitle As String

            If item Is Nothing Then
                PeriodTitle = ""
            Else
                ' Forbidden file-name characters in the period title become underscores.
                PeriodTitle = Misc.ReplaceForbiddenSymbolsInFilename(item.Title, "_")
            End If


            Dim periodFilePath As String = getFilePath(exportSchema, _filePath, PeriodTitle)

            For Each pjResource As Resource In pjResources
                If (Misc.FilenameContainsIllegalChars(pjResource.Name.ToString(), Misc.ErrorMsgMode.Quiet)) Then
                    MsgBox(String.Format(messages.SaveAsExcelXML_resName, pjResource.Name.ToString()))
                    Continue For
                End If
                Dim activeClient As IDocServiceManager = _client

                DeleteFilterIfExists("ResReport")
                Try
                    ' A blank schema filter, or one of the listed all-tasks names, gives a single
                    ' ContainsExactly test on Resource Names. Any other filter is copied, and the
                    ' test is ANDed onto the copy.
                    If exportSchema.TaskFilterName = "" OrElse
                        exportSchema.TaskFilterName = "Все задачи" OrElse exportSchema.TaskFilterName = "Усі завдання" OrElse exportSchema.TaskFilterName = "All Tasks" Then

                        PPInterop.application.FilterEdit("ResReport", True,
                                                    True, True, Missing.Value,
                                                    Missing.Value, PPInterop.application.FieldConstantToFieldName(PjField.pjTaskResourceNames), Missing.Value,
                                                    ApplicationDependentStrings.FILTER_CONTAINSEXACTLY, pjResource.Name.ToString(), Missing.Value, Missing.Value, True)
                    Else
                        PPInterop.application.FilterEdit(exportSchema.TaskFilterName, True, True, Missing.Value, Missing.Value, "ResReport", Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)
                        PPInterop.application.FilterEdit("ResReport", True, Missing.Value, Missing.Value, True, Missing.Value, "", PPInterop.application.FieldConstantToFieldName(PjField.pjTaskResourceNames),
                                                     ApplicationDependentStrings.FILTER_CONTAINSEXACTLY, pjResource.Name.ToString(), ApplicationDependentStrings.TRM_LOGICAL_AND, Missing.Value, True)
                    End If
                Catch ex As Exception
                    GlobalLogger.Log($"Error: {ex.Message}{vbNewLine}{ex.ToString()}", Nothing, GlobalLogger.Messages.LogLevel.Fatal, Nothing)
                    Bugs.LastException = $"{ex.Message}{vbNewLine}{messages.Build}: {BuildInfo.Build}{vbNewLine}{vbNewLine}{ex.ToString()}"
                    MsgBox(String.Format(messages.SaveAsExcelXML_resErr, vbNewLine, pjResource.Name.ToString()))
                    Continue For
                End Try

                _exportedTasks = Misc.GetExportedTasks("ResReport")

                PPInterop.application.ActiveProject.TaskFilters("ResReport").Delete()

                Dim document As ExcelDoc = Nothing
                If exportSchema.UseTemplate Then
                    document = loadTemplate(exportSchema.TemplatePath)
                End If
                Dim taskForm As New TaskForm(_exportedTasks, _selectedTasks, exportSchema, pjResource)
                ' The resource's UniqueID is given to the form as its timesheet resource.
                taskForm.TimesheetResUid = pjResource.UniqueID
                Dim docPath As String = SM.LFExFormFolderPath & IO.Path.DirectorySeparatorChar & pjResource.Name & IO.Path.DirectorySeparatorChar & IO.Path.GetFileName(periodFilePath)
                If taskForm.Generate(document, item, docPath, Nothing) Then
                    Dim dirPath As String = IO.Path.GetDirectoryName(periodFilePath) & IO.Path.DirectorySeparatorChar & pjResource.Name.ToString()
                    If Not IO.Directory.Exists(dirPath) Then IO.Directory.CreateDirectory(dirPath)
                    Dim fn As String = dirPath & IO.Path.DirectorySeparatorChar & IO.Path.GetFileName(periodFilePath)
                    ListOfExported.Add(New ExportedDocInfo(taskForm, fn, New DocumentTrackingKey(pjResource.Name, PeriodTitle, exportSchema.Name, PPInterop.application.ActiveProject.FullName),
                                                           New DocumentTrackingInfoFields(taskForm.FormResUid, exportSchema)))
                End If
            Next

        Next

    End Sub

    ''' <summary>
    ''' Builds a single document from all project tasks, tagged with the value of a task field on
    ''' the first selected task. Without a value, it logs an error and exports nothing.
    ''' </summary>
    Private Sub detRequestExport(options As ExchangeSchema.DetRequest)
        Dim detRequestField As String = ""
        Try
            ' The field constant is kept as decimal text and converted back to PjField when the
            ' field is read.
            detRequestField = CStr(CInt(PPInterop.application.FieldNameToFieldConstant(options.FieldName, PjFieldType.pjTask)))
        Catch exc As Exception
            _logger.Log(New ErrorEntry(messages.SaveAsExcelXML_sup_report_det, messages.SaveAsExcelXML_sup_fieldname), _modName)
            Exit Sub
        End Try

        Dim curTask As Microsoft.Office.Interop.MSProject.Task = Nothing
        Dim detField As String = ""
        If Not _selectedTasks Is Nothing Then curTask = _selectedTasks.Item(1)
        If Not curTask Is Nothing Then detField = curTask.GetField(CType(detRequestField, PjField))
        If detField <> "" Then
            Dim doc As ExcelDoc = Nothing
            If exportSchema.UseTemplate Then
                doc = loadTemplate(exportSchema.TemplatePath)
            End If
            _exportedTasks = PPInterop.application.ActiveProject.Tasks
            Dim taskForm As New TaskForm(_exportedTasks, _selectedTasks, exportSchema, Nothing)
            If taskForm.Generate(doc, Nothing, "", Nothing) Then
                Dim docFilePath As String = getFilePath(exportSchema, _filePath, Nothing)
                ' Example: Form_Plan.xlsx and value 7 give Form_Plan_7.xlsx. The folder part of
                ' the path is kept.
                Dim newfilePath As String = IO.Path.Combine(IO.Path.GetDirectoryName(docFilePath), IO.Path.GetFileNameWithoutExtension(docFilePath) + "_" + detField + IO.Path.GetExtension(docFilePath))
                ' This constructor puts the field value into both EmailToSend and the first part
                ' of the tracking key, so it also names the upload group.
                ListOfExported.Add(New ExportedDocInfo(taskForm, newfilePath, detField) With {.InfoFields = New DocumentTrackingInfoFields(taskForm.FormResUid, exportSchema)})
            End If
        Else
            _logger.Log(New ErrorEntry(messages.SaveAsExcelXML_sup_report_det, messages.SaveAsExcelXML_sup_none_Task), _modName)
        End If
    End Sub

    ''' <summary>
    ''' A missing template raises FileNotFoundException. That error, like any load error, is wrapped
    ''' in an exception carrying the template error message.
    ''' </summary>
    Private Function loadTemplate(ByVal templatePath As String) As ExcelDoc
        Try
            If Not IO.File.Exists(templatePath) Then Throw New IO.FileNotFoundException
            Dim doc As New ExcelDoc
            Return doc.Load(templatePath)
        Catch ex As Exception
            Throw New Exception(messages.SaveAsExcelXML_loadErr, ex)
        End Try
    End Function

    ''' <summary>
    ''' Strips every character returned by GetInvalidPathChars. Directory separators are not in that
    ''' set, so the folder structure survives.
    ''' </summary>
    Private Function cleanFilePath(ByVal pathToClean As String) As String
        Dim invalidSymbolsT() As Char = IO.Path.GetInvalidPathChars
        For i As Integer = 0 To invalidSymbolsT.Length - 1
            pathToClean = pathToClean.Replace(invalidSymbolsT(i), "")
        Next
        Return pathToClean
    End Function

    ''' <summary>
    ''' Follows the same dialogs as SaveToDiskScenario, but the export runs with the WBS scenario.
    ''' </summary>
    Friend Sub SaveDocsScenario()
        CanceledByUser = False
        Dim schameDialog As New SelectSchema
        If schameDialog.ShowDialog <> DialogResult.OK Or schameDialog.GetSchemaName() = "" Then
            CanceledByUser = True
            Exit Sub
        End If
        exportSchema.Load(schameDialog.GetSchemaName())
        ' Forces the WBS scenario onto the chosen schema, grouped by its group report's field, with
        ' the export type the forms read, as SaveToDocServiceScenario does; the schema's other
        ' settings still apply.
        exportSchema.ExchangeScenario = New ExchangeSchema.SumTaskExport With {.SpvFieldName = TryCast(exportSchema.ExchangeScenario, ExchangeSchema.GroupReport)?.FieldName}
        SM.exportType = ExcelExportType.WBS
        readPjBindingSettings()
        Dim xlSaveFileDialog As New SaveFileDialog() With {
            .Filter = $"{strings.FileOpenXml} (*.xlsx)|*.xlsx|MS Excel/XML (*.xml)|*.xml"
        }
        Try
            If exportSchema.FileFormat = "ExcelXml" Then
                xlSaveFileDialog.FilterIndex = 2
                xlSaveFileDialog.FileName = IO.Path.ChangeExtension(_projectName, "xml")
            Else
                xlSaveFileDialog.FilterIndex = 1
                xlSaveFileDialog.FileName = IO.Path.ChangeExtension(_projectName, "xlsx")
            End If
        Catch ex As Exception
            xlSaveFileDialog.FilterIndex = 1
            xlSaveFileDialog.FileName = IO.Path.ChangeExtension(_projectName, "xlsx")
        End Try
        If xlSaveFileDialog.ShowDialog <> DialogResult.OK Then
            CanceledByUser = True
            Exit Sub
        End If

        FilePath = xlSaveFileDialog.FileName
        Dim mProgress As New ProgressController(AddressOf exportAndSaveToDisk, strings.Excel_ExportToFile)
        mProgress.DoWork()
    End Sub

    ''' <summary>
    ''' Сохраняет расписания из категории WBS в документы
    ''' </summary>
    Private Sub SumTaskDocumentExport()
        Dim fileTasks As List(Of SumTaskDocumentInfo) = New List(Of SumTaskDocumentInfo)()

        ' Resetting the cache makes TaskForDetal read the project's tasks again for this run.
        TaskForDetal = Nothing
        FillSumTaskDocuments(fileTasks)
        Dim dtKey As DocumentTrackingKey
        ' needShow tracks the overwrite answer. Retry means not asked yet, Yes overwrites every
        ' later match without asking, and No skips every later match. Example: the first existing
        ' document asks; answering No skips it and all later existing ones silently.
        Dim needShow As MsgBoxResult = MsgBoxResult.Retry
        Dim result As Boolean

        For Each fi As SumTaskDocumentInfo In fileTasks
            result = True
            ' Duplicate checks need a tracking manager, so saves to disk never ask.
            If (_docMgr IsNot Nothing AndAlso needShow <> MsgBoxResult.Yes) Then
                dtKey = New DocumentTrackingKey(fi.Name, "", "WBS", PPInterop.application.ActiveProject.FullName)
                ' A document counts as a duplicate when its key, made of the name, WBS and the
                ' project path, is already in the tracking table.
                If _docMgr.DocumentsTable.Rows.Find(dtKey.keyParts) IsNot Nothing Then
                    If needShow = MsgBoxResult.No Then
                        result = False
                    Else
                        needShow = MsgBox(messages.SaveAsExcelXML_overwrite, MsgBoxStyle.YesNo)
                        result = needShow = MsgBoxResult.Yes
                    End If
                End If
            End If
            If (result) Then
                Dim doc As ExcelDoc = Nothing
                If fi.Schema.UseTemplate Then
                    doc = loadTemplate(fi.Schema.TemplatePath)
                End If
                ' The current selection is read again for each document.
                Dim taskForm As New TaskForm(fi.Tasks, PPInterop.application.ActiveSelection.Tasks, fi.Schema, Nothing)

                If taskForm.Generate(doc, Nothing, "", Nothing) Then
                    ListOfExported.Add(New ExportedDocInfo(taskForm, fi.Path,
                                                           New DocumentTrackingKey(fi.Name, "", "WBS", PPInterop.application.ActiveProject.FullName),
                                                           New DocumentTrackingInfoFields(taskForm.FormResUid, fi.Schema)))
                End If
            End If

        Next
    End Sub

    ''' <summary>
    ''' Holds one generated document until delivery: the form, the target path that the delivery
    ''' steps clean and save to, and its tracking data.
    ''' </summary>
    Private Class ExportedDocInfo ' Инфа по выгруженному документу
        Friend ExcelDoc As TaskForm
        Friend EmailToSend As String ' Email задача, объявленный в документе
        Friend Name As String ' Полный путь выгрузки
        Friend TrackingKey As DocumentTrackingKey
        Friend InfoFields As DocumentTrackingInfoFields
        ''' <summary>
        ''' Used by detail requests. The one value is both the email address and the first
        ''' tracking-key part; the caller sets InfoFields.
        ''' </summary>
        Friend Sub New(_excelDoc As TaskForm, _name As String, _email As String)
            Me.ExcelDoc = _excelDoc
            Me.EmailToSend = _email
            Name = _name
            TrackingKey = New DocumentTrackingKey(_email, "", "", "")
        End Sub
        ''' <summary>
        ''' Used by every builder except detail requests. The key's first part decides the upload
        ''' group and folder.
        ''' </summary>
        Friend Sub New(_excelDoc As TaskForm, _name As String, docTrackingKey As DocumentTrackingKey, docInfoFields As DocumentTrackingInfoFields)
            Me.ExcelDoc = _excelDoc
            Name = _name
            Me.TrackingKey = docTrackingKey
            Me.InfoFields = docInfoFields
        End Sub
    End Class

    ''' <summary>
    ''' Describes one WBS document: the tasks to include, its target path, its schema and the name
    ''' used in its tracking key.
    ''' </summary>
    Private Class SumTaskDocumentInfo
        Public Tasks As IEnumerable(Of Task)
        Public Path As String = ""
        Public Schema As ExchangeSchema
        Public Name As String = ""

        Public Sub New(docTasks As IEnumerable(Of Task), docPath As String, docSchema As ExchangeSchema, docName As String)
            Me.Tasks = docTasks
            Me.Path = docPath
            Me.Schema = docSchema
            Name = docName
        End Sub
    End Class

    ''' <summary>
    ''' Reads a schema name from the task field SM.Excel_DocsSchema_FieldId and loads that schema.
    ''' An empty name, an unknown schema or a load error gives Nothing.
    ''' </summary>
    Private Function getDocSchema(prjTask As Microsoft.Office.Interop.MSProject.Task) As ExchangeSchema
        Dim schemaName As String = prjTask.GetField(SM.Excel_DocsSchema_FieldId)
        If schemaName <> String.Empty Then
            Dim schema As New ExchangeSchema
            If ExchangeSchema.Exists(schemaName) Then
                Try
                    schema.Load(schemaName)
                    Return schema
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
        End If

        Return Nothing
    End Function


    ''' <summary>
    ''' Lazily fills and caches all exported tasks, read with no filter, and gives an empty list
    ''' when there are none. Assigning Nothing clears the cache, so the next read rebuilds it.
    ''' </summary>
    Private Property TaskForDetal As Object
        Get
            If _taskForDetal Is Nothing Then
                Dim allTasks As Tasks = Misc.GetExportedTasks(String.Empty)
                _taskForDetal = New List(Of Task)

                If allTasks Is Nothing Then
                    Return _taskForDetal
                End If

                For Each prjTask As Microsoft.Office.Interop.MSProject.Task In allTasks
                    _taskForDetal.Add(prjTask)
                Next
            End If
            Return _taskForDetal
        End Get
        Set(value As Object)
            _taskForDetal = value
        End Set
    End Property
    Dim _taskForDetal As List(Of Task)

    'Returns all the tasks that are descendants of sumtask and are present in tasks
    Private Sub GetAllSubtasks(sumtask As Task, eTasks As List(Of Task), ByRef result As List(Of Task))
        ' The summary task itself is added first, without checks. Children must be active, pass
        ' the WBS completion options and be in eTasks; summary children recurse and the others are
        ' added directly.
        If (Not result Is Nothing) Then
            result.Add(sumtask)
            For Each tsk As Task In sumtask.OutlineChildren
                ' DontPublishCompleated skips tasks that are 100 % complete, and PublishNewOnly
                ' skips any task that has started.
                If (Not tsk Is Nothing AndAlso tsk.Active AndAlso Not (exportSchema.ByWBS.DontPublishCompleated AndAlso tsk.PercentComplete = 100) AndAlso
                       Not (exportSchema.ByWBS.PublishNewOnly AndAlso tsk.PercentComplete > 0)) Then
                    If eTasks.Any(Function(t) t.UniqueID = tsk?.UniqueID) Then
                        If tsk.Summary Then
                            GetAllSubtasks(tsk, eTasks, result)
                        Else
                            result.Add(tsk)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds the list of WBS documents. Marker tasks carrying a group value select their parent
    ''' summary, and each such summary's qualifying subtree becomes one document in a folder named
    ''' by the value.
    ''' </summary>
    Private Sub FillSumTaskDocuments(ByRef SumTaskDocuments As List(Of SumTaskDocumentInfo))
        Dim exportedTasks As List(Of Task) = TaskForDetal
        Dim groupedTasks As Dictionary(Of String, List(Of Task)) = New Dictionary(Of String, List(Of Task))
        Dim detailFieldId As Integer

        Try
            ' SpvFieldName must name a task field. Otherwise an error is logged and no documents
            ' are listed.
            detailFieldId = PPInterop.application.FieldNameToFieldConstant(CType(exportSchema.ExchangeScenario, ExchangeSchema.SumTaskExport).SpvFieldName, PjFieldType.pjTask)
        Catch ex As Exception
            _logger.Log(New ErrorEntry(messages.SaveAsExcelXML_sup_report, messages.SaveAsExcelXML_sup_fieldname), _modName)
            Exit Sub
        End Try

        'Collecting group-names with their tasks into dictionary. Values are in the order taken from MSP-file
        For Each prjTask As Task In exportedTasks
            ' Only non-summary tasks flagged Estimated, with a group value and an outline parent,
            ' act as markers.
            If (prjTask Is Nothing OrElse prjTask.Summary OrElse Not prjTask.Estimated) Then Continue For
            Dim fieldValue As String = prjTask.GetField(detailFieldId)
            If (fieldValue <> String.Empty) Then
                Dim curId = prjTask.OutlineParent?.UniqueID
                If curId IsNot Nothing Then
                    If groupedTasks.ContainsKey(fieldValue) Then
                        ' For each value, only the first marker under each parent is kept, so one
                        ' parent gives at most one document per value.
                        If Not groupedTasks(fieldValue).Any(Function(tsk) tsk.OutlineParent?.UniqueID = curId) Then
                            groupedTasks(fieldValue).Add(prjTask)
                        End If
                    Else
                        groupedTasks.Add(fieldValue, New List(Of Task) From {prjTask})
                    End If
                End If
            End If
        Next

        'Making SumTaskDocuments
        For Each kvp As KeyValuePair(Of String, List(Of Task)) In groupedTasks
            If Misc.FilenameContainsIllegalChars(kvp.Key, Misc.ErrorMsgMode.Quiet) Then
                MsgBox(String.Format(messages.SaveAsExcelXML_supervisorName, kvp.Key))
                Continue For
            End If
            For Each group As Task In kvp.Value
                If (exportSchema.ByWBS.DontPublishCompleated AndAlso group.PercentComplete = 100) Then
                    Continue For
                End If
                ' The parent must itself be among the exported tasks; otherwise the marker is
                ' ignored.
                Dim sumTsk = exportedTasks.FirstOrDefault(Function(t) t.UniqueID = group.OutlineParent.UniqueID)
                If sumTsk IsNot Nothing Then
                    Dim rTasks As List(Of Task) = New List(Of Task)
                    GetAllSubtasks(sumTsk, exportedTasks, rTasks)
                    ' The marker is removed from the subtree. The loop stops at index 1 because
                    ' index 0 holds the summary itself.
                    For i As Integer = rTasks.Count - 1 To 1 Step -1
                        If (rTasks(i).UniqueID = group.UniqueID) Then
                            rTasks.RemoveAt(i)
                            Exit For
                        End If
                    Next
                    If Not group.Summary Then
                        ' Clearing Estimated on the marker changes the project. The Estimated test
                        ' above then excludes this marker from later runs.
                        group.Estimated = False
                    End If

                    Dim fileName As String = String.Empty
                    If Not String.IsNullOrEmpty(exportSchema.ByWBS.FormNameFormula) Then
                        ' The formula is evaluated against the summary task. Invalid path
                        ' characters become underscores, but directory separators remain.
                        Dim name = New PPInterop.FieldsString(exportSchema.ByWBS.FormNameFormula).Value(sumTsk)

                        'Remove invalid characters
                        Dim chars() As Char = System.IO.Path.GetInvalidPathChars()
                        For Each c As Char In chars
                            name = name.Replace(c, "_")
                        Next

                        fileName = name
                    End If

                    Dim schemaFilePath As String = getFilePath(exportSchema, _filePath, Nothing)

                    Dim mFN As String = System.IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name).ToUpper
                    ' The project name part is upper-cased and cut to 20 characters when it is
                    ' longer than 21. Example: a 25-character name keeps 20, while a 21-character
                    ' name stays whole.
                    If mFN.Length > 21 Then
                        mFN = mFN.Substring(0, 20)
                    End If
                    Dim folderPath As String = System.IO.Path.GetDirectoryName(schemaFilePath) & System.IO.Path.DirectorySeparatorChar & kvp.Key

                    If Not Directory.Exists(folderPath) Then
                        Directory.CreateDirectory(folderPath)
                    End If
                    ' Example: folder D:\Out\Team A, project TOWER, formula value B1 and schema
                    ' Plan give D:\Out\Team A\TOWER_B1_Plan.xlsx. The extension is always xlsx.
                    Dim newfilePath As String = $"{folderPath}{System.IO.Path.DirectorySeparatorChar}{mFN}_{fileName}_{exportSchema.Name}.xlsx"

                    ' Each separator-delimited part of the formula value also becomes a nested
                    ' folder under the group folder. Errors while creating these folders are
                    ' ignored.
                    For Each strDirectory As String In fileName.Split(IO.Path.DirectorySeparatorChar)
                        If Not String.IsNullOrEmpty(strDirectory) Then
                            folderPath &= IO.Path.DirectorySeparatorChar & strDirectory
                            If Not Directory.Exists(folderPath) Then
                                Try
                                    Directory.CreateDirectory(folderPath)

                                Catch ex As Exception
                                End Try
                            End If
                        End If


                    Next

                    Dim tskName As String = sumTsk.Name
                    ' Task names longer than 35 characters are cut to 34 before they go into the
                    ' tracking key.
                    If tskName.Length > 35 Then tskName = tskName.Substring(0, 34)
                    SumTaskDocuments.Add(New SumTaskDocumentInfo(rTasks, newfilePath, exportSchema, tskName))
                End If

            Next
        Next
    End Sub


    ''' <summary>
    ''' Возвращает путь к файлу экспорта
    ''' </summary>
    ''' <param name="openPeriodTitle">В случае если schema основана на открытом периоде, здесь передается его наименование</param>
    Private Shared Function getFilePath(schema As ExchangeSchema, initialPath As String, Optional openPeriodTitle As String = Nothing) As String
        ' Prefixes the schema name to the base file name and, for Current or Custom periods,
        ' appends _ and the period title. Example: C:\Out\Tower.xlsx, schema Plan and title Jan
        ' give C:\Out\Plan_Tower_Jan.xlsx, or C:\Out\Plan_Tower.xlsx without timescaled data. A
        ' Nothing title with Current still appends a lone underscore.
        Dim rOpenPeriodTitle As String = ""
        If schema.TimescaledDataPart.ShowTsd Then
            If schema.TimescaledDataPart.PerType = "Current" OrElse schema.TimescaledDataPart.PerType = "Custom" Then
                rOpenPeriodTitle = "_" + openPeriodTitle
            End If
        End If

        Dim newFilePath As String = String.Format("{0}{1}{2}_{3}{4}{5}", Path.GetDirectoryName(initialPath), Path.DirectorySeparatorChar,
                                                  schema.Name, Path.GetFileNameWithoutExtension(initialPath), rOpenPeriodTitle, Path.GetExtension(initialPath))
        Return newFilePath
    End Function

End Class
