' Wires the import and export commands of a project add-in to toolbar or ribbon callbacks and runs
' each command. Exports pick a destination manager and a DocumentTrackingManager, then hand them
' to a SaveAsExcelXML scenario. Imports open a loader form over the same pair, or load a chosen
' file in a progress worker. Export handlers share one pattern: leave if no project is active,
' clear the singleton SimpleLogger, run the scenario, then show the log or a finished message
' unless the user cancelled. Two shared members hold state across calls: LoadFromDocForm keeps a
' single tracking-list form, and SummaryTaskId is set only for the length of ExportSchema.
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml
Imports Microsoft.Office.Core
Imports ConstructionProject.SkyDriveIntegration

''' <summary>
''' Module that registers its commands when Init runs; every handler is Shared, so the handlers keep
''' no per-instance state.
''' </summary>
Friend Class TpImportExport
    Inherits TPModule

#Region "Fields"

    Private _exportToFileButton As CommandBarButton
    Private _exportToLocalFoldersButton As CommandBarButton
    Private _exportToSkyDriveButton As CommandBarButton
    Private _exportToSharepointButton As CommandBarButton
    Private _exportToSharepointOnlineButton As CommandBarButton
    Private _exportByEmailButton As CommandBarButton
    Private _exportByExchangeButton As CommandBarButton
    Private _importFromFileButton As CommandBarButton
    Private _importFromLocalFoldersButton As CommandBarButton
    Private _importByEmailButton As CommandBarButton
    Private _importByExchangeButton As CommandBarButton
    Private _importFromSkyDriveButton As CommandBarButton
    Private _importFromSharepointButton As CommandBarButton
    Private _importFromSharepointOnlineButton As CommandBarButton
    Private _exportByRequestButton As CommandBarButton
    Private _exportXerButton As CommandBarButton
    Private _exportDocsToFile As CommandBarButton
    Private _exportBySchemaButton As CommandBarButton
    Private _exportReportButton As CommandBarButton
    Private _exportByWBSButton As CommandBarButton
    Private _importFromTrackingListButton As CommandBarButton

    ''' <summary>
    ''' Holds the one tracking-list import form opened by ImportFromTrackingListButtonClick; while
    ''' it is set, a later click focuses this form instead of building a new one.
    ''' </summary>
    Public Shared LoadFromDocForm As LoadFromDocServices
#End Region

    Private Shared Sub CreateToolBarAndButtons(toolbar As ToolbarManager)
        ' Callbacks are registered by string ID, and each ID is bound to its handler here; with a
        ' command bar, only this first button gets BeginGroup.
        With CallbackRegistrator.RegisterCallback("Excel_ExportToFile", AddressOf ExportToFileButtonClick, False, False)
            ' BeginGroup applies only when the ribbon is not in use, so on a command bar the
            ' import/export buttons start their own group.
            If Not CallbackRegistrator.Ribbon Then .ctrl.BeginGroup = True
        End With
        CallbackRegistrator.RegisterCallback("Excel_ExportToLocalFolders", AddressOf ExportToLocalFoldersButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportToSkyDrive", AddressOf ExportToSkyDriveButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportToSharepoint", AddressOf ExportToSharepointButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportToSharepointOnline", AddressOf ExportToSharepointOnlineButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportByEmail", AddressOf ExportByEmailButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportByExchange", AddressOf ExportByExchangeButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportFromFile", AddressOf ImportFromFileButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportFromLocalFolders", AddressOf ImportFromLocalFoldersButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportByEmail", AddressOf ImportByEmailButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportByExchange", AddressOf ImportByExchangeButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportFromSkyDrive", AddressOf ImportFromSkyDriveButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportFromSharepoint", AddressOf ImportFromSharepointButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportFromSharepointOnline", AddressOf ImportFromSharepointOnlineButtonClick, False, False)
        ' This handler takes no callback descriptor, so a lambda drops the argument that the other
        ' handlers receive.
        CallbackRegistrator.RegisterCallback("Excel_ExportByRequest", Sub(cbDescr) ExportByRequestButtonClick(), False, False)
        ' The XER export is handled in XerExport, not in this class.
        CallbackRegistrator.RegisterCallback("TP_BTN_EXPORTXER", AddressOf XerExport.ButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportDocsToFile", AddressOf ExportDocsToFileButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportBySchema", AddressOf ExportBySchemaButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("RPT_Main", AddressOf ExportReportButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ExportByWBS", AddressOf ExportByWBSButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("Excel_ImportFromTrackingList", AddressOf ImportFromTrackingListButtonClick, False, False)
    End Sub

    ''' <summary>
    ''' Saves the active project through SaveAsExcelXML's disk scenario; the shared logger collects
    ''' errors raised during the save.
    ''' </summary>
    Private Shared Sub ExportToFileButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            ' With no active project the command does nothing, so scenarios never run without a
            ' project.
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            ' Clearing first means the log shown afterwards holds only this run's errors.
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            exporter.SaveToDiskScenario
            ' A cancelled run shows neither the log nor the finished message; otherwise errors
            ' take priority over the success message.
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as ExportToFileButtonClick, but runs the documents scenario of the exporter.
    ''' </summary>
    Private Shared Sub ExportDocsToFileButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            exporter.SaveDocsScenario
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exports to the SkyDrive destination, passing the stored credentials and the ready-for-import
    ''' restriction to its manager.
    ''' </summary>
    Private Shared Sub ExportToSkyDriveButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            ' Each destination pairs its manager with a DocumentTrackingManager built on that
            ' destination's own tracking path and config name, so the services keep separate
            ' tracking records.
            exporter.SaveToDocServiceScenario(New SkyDriveManager(sdUser, sdPassword, sdReadyForImportRestr), New DocumentTrackingManager(SkyDriveTrackingPath, "SkyDriveTracking"), sdFolderPath, ExcelExportType.OneSchema, Nothing)
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exports to SharePoint Online, built like the other document-service exports but with a site
    ''' URL, library and ready column.
    ''' </summary>
    Private Shared Sub ExportToSharepointOnlineButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            ' Unlike the server variant, the online manager gets no ready value.
            exporter.SaveToDocServiceScenario(New SharepointOnlineManager(spoSiteUrl, spoUser, spoPassword, spoReadyForImportRestr, spoReadyColumn) _
                                                  , New DocumentTrackingManager(SharepointOnlineTrackingPath, "SharepointOnlineTracking"), spoLib, ExcelExportType.OneSchema, Nothing)
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exports to a SharePoint server; its manager also takes a ready value besides the ready
    ''' column.
    ''' </summary>
    Private Shared Sub ExportToSharepointButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            exporter.SaveToDocServiceScenario(New SharepointServerManager(spSiteUrl, spUser, spPassword, spReadyForImportRestr, spReadyColumn, spReadyValue) _
                                                  , New DocumentTrackingManager(SharepointTrackingPath, "SharepointTracking"), spLib, ExcelExportType.OneSchema, Nothing)
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exports to local folders; the target is the local-folders export path, and the manager gets
    ''' only the ready-for-import restriction.
    ''' </summary>
    Private Shared Sub ExportToLocalFoldersButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            exporter.SaveToDocServiceScenario(New LocalFoldersManager(lfReadyForImportRestr), New DocumentTrackingManager(LocalFoldersTrackingPath, "LocalFoldersTracking"), LFExFormFolderPath, ExcelExportType.OneSchema, Nothing)
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the export by e-mail through the exporter's e-mail scenario, then reports like the
    ''' other exports.
    ''' </summary>
    Private Shared Sub ExportByEmailButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            exporter.SendByEmailScenario("")
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the export through the exporter's Exchange scenario, then reports like the other
    ''' exports.
    ''' </summary>
    Private Shared Sub ExportByExchangeButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter = New SaveAsExcelXML
            exporter.SendByExchangeScenario
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for an Excel file, then loads it through ImportFromFile inside a ProgressController so
    ''' progress is reported while it loads.
    ''' </summary>
    Private Shared Sub ImportFromFileButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim openFileDialog = New OpenFileDialog()
            ' The filter accepts both .xlsx and .xml files under a single entry.
            openFileDialog.Filter = String.Format("{0} Excel (*.xlsx,*.xml)|*.xlsx;*.xml", My.Resources.strings.Document)
            Dim filePath As String
            ' Cancelling the dialog leaves before the log is cleared, so the previous run's log is
            ' kept.
            If openFileDialog.ShowDialog() = DialogResult.OK Then
                filePath = openFileDialog.FileName
            Else
                Exit Sub
            End If
            Singleton(Of SimpleLogger).Instance.ClearLog
            ' The chosen path is passed as the single element of the argument array, which
            ' ImportFromFile reads back as args(0).
            Dim pc = New ProgressController(AddressOf ImportFromFile, My.Resources.strings.Excel_ImportingDocFromFile, {filePath})
            pc.DoWork(False)
            ' No finished message follows; success shows only as the worker's final progress text.
            If Singleton(Of SimpleLogger).Instance.HasErrors Then Singleton(Of SimpleLogger).Instance.Show
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Worker body run by ProgressController; it reports one document, loads it with
    ''' LoadFromExcelXML, and reports 100 when done.
    ''' </summary>
    Private Shared Sub ImportFromFile(worker As ProgressController.ProgressReporter, args() As Object)
        Try
            ' The counters are fixed at 1 of 1 because one file is loaded per run.
            worker.ReportProgress(0, String.Format(My.Resources.strings.Excel_ImportingDoc, 1, 1))
            Dim filePath = CType(args(0), String)
            Dim loader = New LoadFromExcelXML
            loader.TryLoad(filePath, False, "")
            worker.ReportProgress(100, My.Resources.strings.Common_Finished)
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the import form modally over the SkyDrive manager and its tracking record.
    ''' </summary>
    Private Shared Sub ImportFromSkyDriveButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        ' Here the active-project check sits before the Try, so it is not covered by the error
        ' handler.
        If application.ActiveProject Is Nothing Then Exit Sub
        Try
            Dim loader As New LoadFromDocServices(New SkyDriveManager(sdUser, sdPassword, sdReadyForImportRestr), New DocumentTrackingManager(SkyDriveTrackingPath, "SkyDriveTracking"))
            ' ShowDialog blocks until the form closes; all import work happens inside the form.
            loader.ShowDialog()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Shared Sub ImportFromSharepointButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        If application.ActiveProject Is Nothing Then Exit Sub
        Try
            Dim loader As New LoadFromDocServices(New SharepointServerManager(spSiteUrl, spUser, spPassword, spReadyForImportRestr, spReadyColumn, spReadyValue) _
                                                  , New DocumentTrackingManager(SharepointTrackingPath, "SharepointTracking"))
            loader.ShowDialog()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Shared Sub ImportFromLocalFoldersButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        If application.ActiveProject Is Nothing Then Exit Sub
        Try
            Dim loader As New LoadFromDocServices(New LocalFoldersManager(lfReadyForImportRestr), New DocumentTrackingManager(LocalFoldersTrackingPath, "LocalFoldersTracking"))
            loader.ShowDialog()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Shared Sub ImportFromSharepointOnlineButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        If application.ActiveProject Is Nothing Then Exit Sub
        Try
            Dim loader As New LoadFromDocServices(New SharepointOnlineManager(spoSiteUrl, spoUser, spoPassword, spoReadyForImportRestr, spoReadyColumn) _
                                                  , New DocumentTrackingManager(SharepointOnlineTrackingPath, "SharepointOnlineTracking"))
            loader.ShowDialog()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the e-mail import form modally; this handler takes no service manager or tracking
    ''' manager.
    ''' </summary>
    Private Shared Sub ImportByEmailButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        If application.ActiveProject Is Nothing Then Exit Sub
        Try
            Dim loader As New LoadFromLocalReceiver()
            loader.ShowDialog()
        Catch ex As Exception
            ' An AccessViolationException from the form is dropped silently; every other exception
            ' is shown.
            If Not (TypeOf ex Is AccessViolationException) Then
                ShowExtError("", ex.ToString)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opens the Exchange import form modally, with the same guard and error handling as the other
    ''' import handlers.
    ''' </summary>
    Private Shared Sub ImportByExchangeButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        If application.ActiveProject Is Nothing Then Exit Sub
        Try
            Dim loader As New LoadFromExchangeServer
            loader.ShowDialog()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Bulk export through ImportExportHelper, which supplies the client, tracking path, config
    ''' name and export folder used here.
    ''' </summary>
    Private Shared Sub ExportByRequestButtonClick()
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter As New SaveAsExcelXML
            Dim ieh = New ImportExportHelper
            ' The Bulk export type goes with the bulk scenario; the last argument is passed as an
            ' empty string.
            exporter.BulkExportScenario(ieh.client, New DocumentTrackingManager(ieh.trackingPath, ieh.configName), ieh.exportFolderPath, ExcelExportType.Bulk, "")
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exports one schema to the destination configured in ImportExportHelper, with a separate path
    ''' for an isolated-storage failure.
    ''' </summary>
    Private Shared Sub ExportBySchemaButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter As New SaveAsExcelXML
            Dim ieh = New ImportExportHelper()
            ' Nothing is passed for the schema name here, unlike ExportSchema.
            exporter.SaveToDocServiceScenario(ieh.client, New DocumentTrackingManager(ieh.trackingPath, ieh.configName), ieh.exportFolderPath, ExcelExportType.OneSchema, Nothing)
            If Not exporter.CanceledByUser Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    ' The finished message appears only when the shared isSucceed flag is True;
                    ' when it is False, it is set back to True without a message, so the next
                    ' clean run shows it.
                    If isSucceed Then
                        MsgBox(My.Resources.messages.Saving_finished)
                    Else
                        isSucceed = True
                    End If
                End If
            End If
        Catch Isol As System.IO.IsolatedStorage.IsolatedStorageException
            Windows.Forms.MessageBox.Show(My.Resources.messages.TpImportExport_LimitSize, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Report export through the configured destination; only errors are shown, with no finished
    ''' message on success.
    ''' </summary>
    Private Shared Sub ExportReportButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter As New SaveAsExcelXML
            Dim ieh = New ImportExportHelper()
            exporter.SaveToDocServiceScenario(ieh.client, New DocumentTrackingManager(ieh.trackingPath, ieh.configName), ieh.exportFolderPath, ExcelExportType.Report, Nothing)
            ' The log opens only when the run was not cancelled and errors were logged.
            If Not (exporter.CanceledByUser) AndAlso logger.HasErrors Then
                logger.Show
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' WBS export to local folders, using a schema picked by the user before the scenario starts.
    ''' </summary>
    Private Shared Sub ExportByWBSButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter As New SaveAsExcelXML
            ' The scenario asks for a schema only for OneSchema and Report exports, so the WBS
            ' export's schema is chosen here.
            Dim schemaDialog As New SelectSchema
            ' A cancelled dialog or an empty schema name leaves with no message; the log was
            ' already cleared by then.
            If schemaDialog.ShowDialog <> DialogResult.OK OrElse schemaDialog.GetSchemaName() = "" Then Exit Sub
            ' The chosen schema name is passed as the last argument alongside the WBS export type.
            exporter.SaveToDocServiceScenario(New LocalFoldersManager(lfReadyForImportRestr), New DocumentTrackingManager(LocalFoldersTrackingPath, "LocalFoldersTracking"), LFExFormFolderPath, ExcelExportType.WBS, schemaDialog.GetSchemaName())
            If Not (exporter.CanceledByUser) Then
                If logger.HasErrors Then
                    logger.Show
                Else
                    MsgBox(My.Resources.messages.Saving_finished)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Prunes the tracking file of entries whose local files are gone, then opens or focuses the
    ''' single tracking-list import form.
    ''' </summary>
    Private Shared Sub ImportFromTrackingListButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        If application.ActiveProject Is Nothing Then Exit Sub
        Try
            Dim ieh = New ImportExportHelper()
            ' With no tracking file the pruning is skipped and the form opens directly.
            If File.Exists(ieh.trackingPath) Then
                ' если док ссылочный, то проверяем наличие файла, если файла не существует удаляем поля
                Dim trackingXml As New XmlDocument()
                ' IDs of removed project rows; the DocsTable pass uses them to drop documents that
                ' belong to those projects.
                Dim tableRowList As List(Of Integer) = New List(Of Integer)()
                trackingXml.Load(ieh.trackingPath)
                ' проекты и doctable на диске: если такой файл доса отстутствует - запись из таблицы на удаление
                Dim rows = trackingXml.SelectNodes("/TrackingSet/ProjectTable")
                ' The node list is copied with ToList first, so removing rows while looping does
                ' not disturb the enumeration.
                For Each row As XmlNode In rows.Cast(Of XmlNode)().ToList()
                    ' The second child of a ProjectTable row holds its file path; the first holds
                    ' the integer ID recorded below.
                    Dim filePath = row.ChildNodes(1).InnerText
                    If filePath.StartsWith("<>", StringComparison.InvariantCultureIgnoreCase) Then
                        Continue For
                    End If
                    If filePath.StartsWith("http://", StringComparison.InvariantCultureIgnoreCase) Then
                        Continue For
                    End If
                    If filePath.StartsWith("https://", StringComparison.InvariantCultureIgnoreCase) Then
                        Continue For
                    End If
                    ' Relative paths are resolved before the existence check; a row whose file
                    ' exists is kept.
                    filePath = GetFullPath(filePath)
                    If File.Exists(filePath) Then Continue For
                    ' добавляем строку в список файлов на удаление
                    tableRowList.Add(CType(row.ChildNodes(0).InnerText, Integer))
                    row.ParentNode.RemoveChild(row) ' удаляем строку
                Next
                ' The ProjectTable pass must run first, since this pass reads the IDs it
                ' collected.
                rows = trackingXml.SelectNodes("/TrackingSet/DocsTable")
                ' Child 6 holds the document path and child 14 the owning project ID. Example:
                ' project row 3 removed, so a document row with 3 in child 14 goes even if its own
                ' file exists.
                For Each row As XmlNode In rows.Cast(Of XmlNode)().ToList()
                    Dim filePath As String = GetFullPath(row.ChildNodes(6).InnerText)
                    Dim sumProjId As Integer = CType(row.ChildNodes(14).InnerText, Integer)
                    ' A non-numeric ID in child 0 or 14 makes the integer conversion throw; the
                    ' outer Catch then shows it and the file is not saved.
                    If Not File.Exists(filePath) Or tableRowList.Contains(sumProjId) Then
                        row.ParentNode.RemoveChild(row) ' удаляем строку
                    End If
                Next
                ' The cleaned file is written back before the form is built over the same tracking
                ' path.
                trackingXml.Save(ieh.trackingPath)
            End If

            ' LoadFromDocForm is shown modeless, so the shared field is what prevents a second
            ' copy from opening.
            If LoadFromDocForm Is Nothing Then
                LoadFromDocForm = New LoadFromDocServices(ieh.client, New DocumentTrackingManager(ieh.trackingPath, ieh.configName))
                LoadFromDocForm.Show()
            Else
                LoadFromDocForm.Focus()
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the ID attribute of each report schema usable with the current server setting and UI
    ''' language.
    ''' </summary>
    Public Shared Function GetSchemeNameList() As List(Of String)
        Dim lstSchemes As New List(Of String)
        Dim schemes As New XmlDocument()
        Dim fileName = ExcelSchemasPath
        ' If no stored schema file exists, an empty Schemas root is loaded, so the result is an
        ' empty list rather than an error.
        If ConfigManager.IsFileExist(fileName, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(fileName, "ExcelSchemas", schemes)
        Else
            schemes.LoadXml("<Schemas></Schemas>")
        End If
        Dim schemaNodes As XmlNodeList
        ' With an empty server URI, schemas that have any Field with Enterprize='Yes' are filtered
        ' out; otherwise all schemas are considered.
        If psiinterop.PSI.PROJECT_SERVER_URI = "" Then
            schemaNodes = schemes.SelectNodes("//Schema[count(Entity/Fields/Field[@Enterprize='Yes'])=0]")
        Else
            schemaNodes = schemes.SelectNodes("//Schema")
        End If
        For Each schemaNode As XmlNode In schemaNodes
            ' Only schemas whose Entity has an IsReport child are returned; the IsReport value
            ' itself is not read.
            Dim report As XmlNode = schemaNode.SelectSingleNode("Entity").SelectSingleNode("IsReport")
            If report IsNot Nothing Then
                Dim locale As XmlNode = schemaNode.SelectSingleNode("Locale")
                If locale IsNot Nothing Then
                    ' The current language is the host's locale as an upper-case two-letter code;
                    ' a schema without a Locale node is always included.
                    Dim currLocale = New Globalization.CultureInfo(application.LocaleID).TwoLetterISOLanguageName.ToUpper()
                    Dim enumLocale As EnumLanguage
                    ' If the code is an EnumLanguage member, an exact match is included. RU and UK
                    ' schemas are also included for each other: a UK host still lists a RU schema.
                    If System.Enum.TryParse(currLocale, True, enumLocale) Then
                        If locale.InnerText = currLocale Then
                            'наши
                        ElseIf locale.InnerText = "RU" OrElse locale.InnerText = "UK" Then
                            If currLocale = "RU" OrElse currLocale = "UK" Then
                                'наши
                            Else
                                Continue For 'не наши
                            End If
                        Else
                            Continue For 'не наши
                        End If
                    Else
                        ' For a host language outside EnumLanguage, only EN schemas are listed.
                        If locale.InnerText <> "EN" Then
                            Continue For 'не наши
                        End If
                    End If
                End If
                ' The schema's ID attribute, not its node text, is the name returned.
                lstSchemes.Add(schemaNode.Attributes("ID").Value)
            End If
        Next
        Return lstSchemes
    End Function

    ''' <summary>
    ''' Exports one named schema for one task, storing the task ID in the shared SummaryTaskId for
    ''' the length of the export.
    ''' </summary>
    Public Shared Sub ExportSchema(schemaName As String, taskId As Integer)
        Try
            If application.ActiveProject Is Nothing Then Exit Sub
            ' SummaryTaskId is set before the scenario runs, because the value must already be in
            ' place when the export starts.
            SummaryTaskId = taskId
            Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
            logger.ClearLog
            Dim exporter As New SaveAsExcelXML
            Dim ieh = New ImportExportHelper
            exporter.SaveToDocServiceScenario(ieh.client, New DocumentTrackingManager(ieh.trackingPath, ieh.configName), ieh.exportFolderPath, ExcelExportType.OneSchema, schemaName)
            If Not (exporter.CanceledByUser) AndAlso logger.HasErrors Then
                logger.Show
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        Finally
            ' Resetting in Finally puts the value back to -1 even after an error, so later exports
            ' do not inherit this task.
            SummaryTaskId = -1
        End Try
    End Sub

    ''' <summary>
    ''' Registers this module's callbacks and always reports success.
    ''' </summary>
    Public Overrides Function Init() As Boolean
        CreateToolBarAndButtons(toolbar)
        Return True

    End Function

    ''' <summary>
    ''' Display name of this module.
    ''' </summary>
    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Импорт/экспорт"
        End Get
    End Property
End Class
