' Builds an in-memory Excel workbook with a single sheet "TS" from the active project's tasks and
' resources, laid out according to an ExchangeSchema. The constructor collects the exported tasks,
' the selected tasks and the resources. Generate then places the form's parts on the sheet from
' left to right: header, task columns, fields, resource columns, new-assignment columns, Gantt
' periods with totals, and a finance block. A shared cursor, _coors, moves from part to part as
' each one is written. The named ranges ExFormHeaders and FullDataTable mark the header and the
' data table, so a template can supply where these blocks go. Schemas marked as reports go to
' GenerateReport instead, and Save writes the result, either onto a copy of the template or as a
' new file.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Reflection
Imports System.Xml
Imports Microsoft.VisualBasic
Imports System.Threading

Public Class TaskForm : Inherits ExchangeForm

    ''' <summary>
    ''' Built by ShowTimeScaledData. Its PartValueList holds one entry per data row, and Generate
    ''' reuses that list to initialise FieldsPart in multi-resource mode and to apply detalisation.
    ''' </summary>
    Private taskUsage As TaskUsagePart = Nothing
    ''' <summary>
    ''' Created only when the schema shows balance or turnover, and Nothing otherwise. It is still
    ''' put into the arrays given to GanttPart and GantTotalsPart.
    ''' </summary>
    Private resUsage As ResUsagePart = Nothing
    Private gantPart As GanttPart = Nothing
    ''' <summary>
    ''' Assigned in ShowTimeScaledData. The same object is handed to taskUsage, resUsage, GanttPart,
    ''' GantTotalsPart and FinCalcGanttPart, so all timescaled blocks share one column timeline.
    ''' </summary>
    Private gp As GanttPeriod = Nothing
    Private schemaTsd As ExchangeSchema.TimeScaledData = Nothing
    ''' <summary>
    ''' Set from Generate's argument. GenerateReport reads it without setting it, so there it keeps
    ''' whatever an earlier Generate call stored, or Nothing.
    ''' </summary>
    Private openPeriod As TimesheetPeriod = Nothing
    Private formHeaderPart As HeaderPart = Nothing
    Private gantTotPart As GantTotalsPart = Nothing
    ''' <summary>
    ''' When Nothing, ShowProgress returns at once, so no progress is reported and cancellation is
    ''' never checked.
    ''' </summary>
    Private _ShPrg As ShowProgress

    'Пришлось сделать эту переменную Public, чтобы на неё можно было ориентироваться в FieldsPart при проверке отсутствия суммирующих строк в ресурсах
    Public FormResUid As Integer = 0
    ''' <summary>
    ''' Set from the constructor. When present, it is the only exported resource, and its own
    ''' assignments are left out of the multi-resource rows.
    ''' </summary>
    Private _selResource As Resource = Nothing
    ''' <summary>
    ''' When greater than zero, this value replaces the schema's ResUid as FormResUid in
    ''' single-resource mode.
    ''' </summary>
    Public TimesheetResUid As Integer = 0 'при формировании табеля FormResUid указывает на ресурс того пользователя, который отправил табель 

    ''' <summary>
    ''' In non-WBS exports, the first entry is the candidate detalisation task.
    ''' </summary>
    Private _selectedTasks As New List(Of Task)
    ''' <summary>
    ''' Either just the constructor's resource or every non-Nothing resource of the active project.
    ''' It feeds ResForm, the resource columns and ResUsagePart.
    ''' </summary>
    Private _exportedResources As New List(Of Microsoft.Office.Interop.MSProject.Resource)
    Private _schema As ExchangeSchema
    ''' <summary>
    ''' Shared write cursor: x is the column and y is the row. It starts at (2,2) and is set only at
    ''' construction, so the first generation call lays out from there. Every Insert call below
    ''' moves it.
    ''' </summary>
    Private _coors As New ExcelDocument.Coordinates(2, 2)

    ''' <summary>
    ''' Remains Nothing until Generate or GenerateReport runs, and until then Save writes nothing.
    ''' </summary>
    Private _xDoc As ExcelDocument.ExcelDoc

    'Основная функция формирования формы Excel
    Public Function Generate(Optional ByVal templateDoc As ExcelDocument.ExcelDoc = Nothing,
                             Optional ByVal openPeriod As TimesheetPeriod = Nothing,
                             Optional ByVal filePath As String = "",
                             Optional ByVal Shprg As ShowProgress = Nothing) As Boolean
        ' Returns False when the timeline exceeds 200 periods or when fixed detalisation finds no
        ' usable task. Report schemas are delegated to GenerateReport and always return True.
        Me.openPeriod = openPeriod
        _ShPrg = Shprg

        If _schema.IsReport = True Then
            GenerateReport(templateDoc, filePath)
            Return True
        End If

        'Экземпляр документа Excel
        _xDoc = New ExcelDocument.ExcelDoc
        Dim book As New ExcelDocument.ExcelBook
        _xDoc.WorkBook = book

        'Итоговый отчет
        Dim reportSheet As New ExcelDocument.XSheet("TS")
        _xDoc.WorkBook.Sheets.Add(reportSheet.Name, reportSheet)

        Me.ShowProgress()

        ' Detects a resource-names field by ignoring spaces, so "Resource Names" and
        ' "ResourceNames" both match. The loop keeps scanning after a match, which is harmless.
        Dim isResInSchema As Boolean = False
        If Not _schema.Fields Is Nothing Then
            For Each f As FieldDesc In _schema.Fields
                If f.Name.Replace(" ", "") = "ResourceNames" Then
                    isResInSchema = True
                End If
            Next
        End If

        ' A separate resource sheet is generated when the schema has resource columns or lists a
        ' resource-names field, even if no resource columns are configured.
        If Not _schema.ResourceColumns Is Nothing Or isResInSchema Then
            Dim resForm As New ResForm(_exportedResources, ExportedTasks, _schema.ResourceColumns)
            resForm.Generate(_xDoc)
        End If

        InitConditionalFormattings(reportSheet)

        ' The schema name is stored as the workbook's Category property.
        _xDoc.WorkBook.DocumentProperties.Add("Category", New ExcelDocument.XDocProperty("Category", Schema.Name))

        Dim isPartsShown As Boolean = False
        'если в файл импорта идёт в облако, то снимаем защиту, чтобы не было проблем с подключением Pawerpuvot
        If _schema.CloudsCompatibility Then
            reportSheet.IsProtected = False
            isPartsShown = True
        Else
            reportSheet.IsProtected = True
        End If

        ' Any one of the four ReadyForImportRestr flags also makes the parts visible, whatever the
        ' compatibility setting.
        If SM.lfReadyForImportRestr Or SM.sdReadyForImportRestr Or SM.spoReadyForImportRestr Or SM.spReadyForImportRestr Then
            isPartsShown = True
        End If

        SetBookStyles(_xDoc.WorkBook, _schema)

        Dim isFinancePartShown As Boolean = False
        ' The discount rate stays 10.0 unless the schema has a finance part and shows balance.
        ' Only then are the finance part's Show flag and rate taken.
        Dim discountRate As Double = 10.0
        Dim LFET As New LoadFromExcelXML
        ' Formulas from the template are loaded first so that FieldsPart can reproduce them in its
        ' columns.
        If Not templateDoc Is Nothing Then LFET.LoadFormulasFromTemplate(templateDoc)
        If Not _schema.FinancePart Is Nothing And _schema.TimescaledDataPart.ShowBalance Then
            isFinancePartShown = _schema.FinancePart.Show
            discountRate = _schema.FinancePart.DiscountRate
        End If

        Me.ShowProgress()

        schemaTsd = _schema.TimescaledDataPart

        Dim isMultiResource As Boolean = False
        ' Multi-resource layout (one row per assignment) is chosen when resource columns exist
        ' with DuringPeriodEntire False. It is cancelled if timescaled data is hidden.
        If Not _schema.ResourceColumns Is Nothing Then isMultiResource = Not _schema.ResourceColumns.DuringPeriodEntire
        If schemaTsd.ShowTsd = False Then isMultiResource = False

        ' Must be created before ShowTimeScaledData, because that method calls SetBalanceRepTitle
        ' on it for group exports.
        formHeaderPart = New HeaderPart(_schema.Description, isFinancePartShown, discountRate, isPartsShown, openPeriod)

        Dim taskPart As New TaskPart(ExportedTasks, _schema.SyncCodeField)
        taskPart.IsMultiResource = isMultiResource

        If schemaTsd.ShowTsd = True Then
            ' Fills taskUsage, resUsage, gantPart and gantTotPart, which the layout steps below
            ' depend on.
            ShowTimeScaledData(schemaTsd, isMultiResource)
            '16.04.2010
            '1. Проверка на количество показываемых столбцов
            'если большое количество, то процедура вывода может занимать
            'длительное время и выводиться длительное время.
            '15.04.2010
            If gantTotPart.TaskUsagePart.GanttPeriod.Count > 200 Then
                ' More than 200 period columns aborts generation with a warning and returns False.
                MsgBox(My.Resources.messages.EXCEL_toLongExFormTSDpart, MsgBoxStyle.Exclamation, My.Resources.strings.ConstructionProject)
                Return False
            End If
        End If

        Dim fieldsPart As FieldsPart = Nothing
        If Not _schema.Fields Is Nothing Then
            fieldsPart = New FieldsPart(ExportedTasks, _schema, LFET.FormulasFromTemplate)
            fieldsPart.IsMultiResource = isMultiResource
            ' In multi-resource mode the fields are initialised with the per-assignment row list,
            ' so their rows match the Gantt rows. Otherwise there is one row per task.
            If isMultiResource = True And Not taskUsage Is Nothing Then
                fieldsPart.Init(taskUsage.PartValueList)
            Else
                fieldsPart.Init()
            End If
        End If
        Me.ShowProgress()

        Dim resColumnsPart As ResColumnsPart = Nothing
        Dim selectedResourcesPart As SelectedResourcesPart = Nothing
        'Обрабатываем настройки колонок ресурсов
        Dim exportedRes As List(Of Microsoft.Office.Interop.MSProject.Resource) = _exportedResources
        ' Resource columns exist only in single-resource mode. In multi-resource mode, resources
        ' appear as rows instead.
        If Not _schema.ResourceColumns Is Nothing AndAlso isMultiResource = False Then

            If Not _schema.ResourceColumns.Filter = "" Then
                Dim filteredByFilter As List(Of Microsoft.Office.Interop.MSProject.Resource) =
                    GetResForColumn(_schema)
                ' If the filter matches no resources, the user is told and the full resource list
                ' is kept rather than an empty one.
                If Not filteredByFilter.Count = 0 Then
                    exportedRes = filteredByFilter
                Else
                    Dim messageError = My.Resources.messages.FilterResourcesReturnedZeroResources
                    MessageBox.Show(messageError,
                                    My.Resources.strings.TurboPlanner,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
                End If
            End If

            resColumnsPart = New ResColumnsPart(ExportedTasks, exportedRes, _schema.ResourceColumns)
            resColumnsPart.Init(openPeriod)
            ' One cell per exported task in each of NumOfNewAssignColumns columns for adding new
            ' assignments.
            selectedResourcesPart = New SelectedResourcesPart(ExportedTasks.Count,
                                                              _schema.ResourceColumns.NumOfNewAssignColumns)
        End If
        Me.ShowProgress()

        Dim detalisationPart = _schema.DetalisationPart
        If Not detalisationPart Is Nothing Then
            Const detalisationType As String = "Fixed"
            Const detalisationTypeFreePart As String = "Free"
            Dim isTypeDetalisationFixed As Boolean = (detalisationPart.Type = detalisationType)
            Dim isTypeDetalisationFree As Boolean = (detalisationPart.Type = detalisationTypeFreePart)
            Dim sizeDetalisation As Integer = detalisationPart.Size
            ' Fixed detalisation needs a target task, chosen below. Its UniqueID and the size are
            ' then passed to every part that exists.
            If isTypeDetalisationFixed And detalisationPart.Show Then
                Dim isNoShowTaskDetalisation As Boolean = False
                Dim outLineLevelMin As Task = Nothing
                ' In WBS exports the target is the exported task with the lowest OutlineLevel.
                ' Because the comparison is strict, the earliest one wins on a tie: levels 3, 2, 2
                ' pick the first task at level 2.
                If SM.exportType = ExcelExportType.WBS Then
                    If ExportedTasks.Count > 0 Then
                        outLineLevelMin = ExportedTasks(0)
                        isNoShowTaskDetalisation = True
                        For Each pTask As Task In ExportedTasks

                            If Not pTask Is Nothing Then
                                If pTask.OutlineLevel < outLineLevelMin.OutlineLevel Then outLineLevelMin = pTask
                            End If

                        Next
                    End If
                Else
                    'Задача детализации
                    If _selectedTasks.Count > 0 Then
                        ' In other exports the target is the first selected task, and it counts
                        ' only if the same UniqueID is among the exported tasks.
                        outLineLevelMin = _selectedTasks(0)

                        'Проверка на присутствие задачи детализации в выгружаемых задачах
                        For Each uploadedTask As Task In ExportedTasks
                            If Not uploadedTask Is Nothing AndAlso uploadedTask.UniqueID = outLineLevelMin.UniqueID Then
                                isNoShowTaskDetalisation = True
                            End If
                        Next
                    End If
                End If

                Me.ShowProgress()
                ' A summary task is rejected outside WBS mode. If no task qualifies, generation
                ' stops with False. AndAlso keeps the Nothing candidate from being read.
                If isNoShowTaskDetalisation AndAlso
                    (SM.exportType = ExcelExportType.WBS OrElse Not outLineLevelMin.Summary) Then
                    If Not taskPart Is Nothing Then
                        ' The same task UID and size go to each part, so their extra rows are
                        ' requested consistently.
                        taskPart.SetDetalisation(outLineLevelMin.UniqueID, sizeDetalisation)
                    End If
                    If Not fieldsPart Is Nothing Then
                        fieldsPart.SetDetalisation(outLineLevelMin.UniqueID, sizeDetalisation)
                    End If
                    If Not gantTotPart Is Nothing Then
                        gantTotPart.SetDetalisation(outLineLevelMin.UniqueID, sizeDetalisation)
                    End If
                    If Not resColumnsPart Is Nothing Then
                        resColumnsPart.SetDetalisation(outLineLevelMin.UniqueID, sizeDetalisation)
                    End If
                    If Not taskUsage Is Nothing Then
                        taskUsage.SetDetalisation(outLineLevelMin.UniqueID, sizeDetalisation)
                    End If
                Else
                    Return False
                End If
            ElseIf isTypeDetalisationFree And detalisationPart.Show Then
                ' Free detalisation needs no target task and only unprotects the sheet.
                reportSheet.IsProtected = False
            End If
        End If
        Me.ShowProgress()

        Dim isNeedCreateTableHeaders As Boolean = False
        Dim isNeedCreateTsdTable As Boolean = False
        ' With no hierarchy levels, the header is written one column further right. The cursor is
        ' moved back one column after the header block.
        If _schema.TimescaledDataPart.LevelHierarchy = 0 Then _coors.x += 1

        'Развёртываем шаблон с заголовками таблиц
        Dim coorsHeaders As New ExcelDocument.Coordinates
        If Not templateDoc Is Nothing Then
            'проверка на переименованный пользователем лист 
            If templateDoc.WorkBook.Sheets("TS") Is Nothing Then
                Throw New Exception(String.Format(My.Resources.messages.TaskForm_sheet, "TS"))
            End If
            Dim namedRangeFormHeader As ExcelDocument.NamedRange = DirectCast(templateDoc.WorkBook.NamedRanges("ExFormHeaders"), ExcelDocument.NamedRange)
            If Not namedRangeFormHeader Is Nothing Then
                ' The header block is placed where the template's ExFormHeaders range starts. If
                ' the template lacks that range, the header is not written at all.
                coorsHeaders = namedRangeFormHeader.TopPart.TopLeft
            Else
                isNeedCreateTableHeaders = True
            End If
        Else
            coorsHeaders = _coors
        End If

        Me.ShowProgress()

        If Not isNeedCreateTableHeaders Then
            ' In multi-resource mode the header is shifted one column right for its write only,
            ' and the cursor is restored afterwards.
            If isMultiResource Then
                _coors.x += 1
            End If
            formHeaderPart.InsertInto(reportSheet, _coors)
            If isMultiResource Then
                _coors.x -= 1
            End If
            Dim namedRangeFormHeader As New ExcelDocument.NamedRange("ExFormHeaders")
            ' ExFormHeaders spans from the header start to the column after it, down to the row
            ' where the header ended, so a later run can find it in a template.
            namedRangeFormHeader.AddPart(New ExcelDocument.CellsRange(reportSheet.Name, coorsHeaders, New ExcelDocument.Coordinates(coorsHeaders.x + 1, _coors.y)))
            reportSheet.NamedRanges.Add(namedRangeFormHeader)
            ' Leaves a row between the header and the table.
            _coors.y += 1
        End If

        Me.ShowProgress()

        ' Cancels the one-column shift added for level-0 hierarchies before the table starts.
        _coors.x -= 1

        Dim coorsTsd As New ExcelDocument.Coordinates
        If Not templateDoc Is Nothing Then
            Dim namedRangeFullDataTable As ExcelDocument.NamedRange = DirectCast(templateDoc.WorkBook.NamedRanges("FullDataTable"), ExcelDocument.NamedRange)
            ' As with the header, a template without FullDataTable causes the whole data table to
            ' be skipped.
            If Not namedRangeFullDataTable Is Nothing Then
                coorsTsd = namedRangeFullDataTable.TopPart.TopLeft
            Else
                isNeedCreateTsdTable = True
            End If
        Else
            coorsTsd = _coors
        End If

        Me.ShowProgress()
        If Not isNeedCreateTsdTable Then
            ' The autofilter starts one column right of the table origin and on the header row.
            reportSheet.autoFilterRef.xMin = coorsTsd.x + 1
            reportSheet.autoFilterRef.yMin = coorsTsd.y

            _coors = coorsTsd

            ' Despite its name, tsdBeginCoorY keeps the table's starting column, and headerCoorY
            ' keeps the header row. Both are reused when the data rows are written.
            Dim tsdBeginCoorY = _coors.x
            Dim headerCoorY = _coors.y
            ' Passes True as the third argument when hierarchy levels are configured.
            taskPart.InsertHeaderInto(reportSheet, _coors, _schema.TimescaledDataPart.LevelHierarchy <> 0, 0)
            If Not fieldsPart Is Nothing Then
                ' Each following header starts one column right of where the cursor was left by
                ' the previous part.
                _coors.x += 1
                fieldsPart.InsertHeaderInto(reportSheet, _coors)
            End If

            Me.ShowProgress()

            If Not resColumnsPart Is Nothing AndAlso resColumnsPart.ResColsCnt > 0 Then
                _coors.x += 1
                resColumnsPart.InsertHeaderInto(reportSheet, _coors)
            End If

            Me.ShowProgress()

            If Not selectedResourcesPart Is Nothing Then
                _coors.x += 1
                selectedResourcesPart.InsertHeaderInto(reportSheet, _coors)
            End If

            'таблица данных начнётся после таблицы с идентификаторами колонок
            'столбец таблицы идентификаторов
            Dim columnCoorX = _coors.x + 1
            'строка, в которой пишется заголовок и идентификаторы таблицы данных
            Dim dataBeginCoorY = _coors.y + 1
            ' columnCoorX is the first column after the headers written so far. dataBeginCoorY is
            ' the first data row, unless the Gantt data decides otherwise below.
            Me.ShowProgress()
            'значения для формирования табличной части со значениями
            Dim taskUsagePartValueList As New List(Of TaskUsagePartValues)
            'Для ленточного графика
            If Not gantPart Is Nothing Then
                'определяем координаты для вывода данных по итогам ганта
                If Not gantTotPart Is Nothing Then
                    ' The Gantt block starts after a gap as wide as the totals block. The totals
                    ' are written into that gap later.
                    columnCoorX += gantTotPart.ColumnsCount
                End If
                ' The Gantt header uses the same header row as the task and field headers.
                _coors = New ExcelDocument.Coordinates(columnCoorX, headerCoorY)
                gantPart.InsertHeaderInto(reportSheet, _coors)

                Me.ShowProgress()

                ' Despite its name, dataBeginCoorX is the row just below the Gantt header.
                Dim dataBeginCoorX = _coors.y + 1
                _coors = New ExcelDocument.Coordinates(columnCoorX, dataBeginCoorX)
                ' The table's first column plus one is passed as a reference column, and the
                ' multi-resource flag is forwarded.
                gantPart.InsertInto(reportSheet, _coors, tsdBeginCoorY + 1, isMultiResource)

                Me.ShowProgress()

                If Not gantPart.TaskUsagePart Is Nothing Then
                    taskUsagePartValueList = gantPart.TaskUsagePart.PartValueList
                    'Необходимо для контроля номеров строк на форме ввода
                    dataBeginCoorY = gantPart.TaskUsagePart.TaskDataCoors.y
                Else
                    dataBeginCoorY = _coors.y + 1
                End If

            End If
            Me.ShowProgress()

            'Вывод данных для строки итогов (график load)
            If Not gantTotPart Is Nothing Then
                ' Steps back to the gap left before the Gantt block and writes the totals there.
                columnCoorX = columnCoorX - gantTotPart.ColumnsCount
                _coors = New ExcelDocument.Coordinates(columnCoorX, headerCoorY)
                gantTotPart.InsertHeaderInto(reportSheet, _coors)

                _coors = New ExcelDocument.Coordinates(columnCoorX, dataBeginCoorY)
                gantTotPart.InsertInto(reportSheet, _coors)
            End If
            Me.ShowProgress()

            ' Marks the right edge used for the frozen pane and for FullDataTable. This is the
            ' cursor after the totals, or after the last header part when there are no totals.
            Dim beginTotalsX As Integer = _coors.x

            _coors = New ExcelDocument.Coordinates(tsdBeginCoorY, dataBeginCoorY)
            ' Task columns are written last in the left area, starting from the table's first
            ' column. They use the row list so their rows follow the per-assignment rows.
            taskPart.InsertInto(reportSheet, _coors, taskUsagePartValueList)

            ' Adds one column to the frozen-pane position in multi-resource mode.
            Dim cellCoorY = IIf(isMultiResource, 1, 0)

            Me.ShowProgress()
            If Not gantTotPart Is Nothing Then
                ' With totals, the pane freezes at the totals start. Otherwise it freezes after
                ' the task columns. Either way, it sits on the row above the data.
                SetFrozenPaneCoord(reportSheet, New ExcelDocument.Coordinates(beginTotalsX, dataBeginCoorY))
            Else
                SetFrozenPaneCoord(reportSheet, New ExcelDocument.Coordinates(_coors.x + cellCoorY, dataBeginCoorY))
            End If
            Me.ShowProgress()
            'Скрываем Итоги

            reportSheet.Columns(2).Hidden = True
            ' Column 2 is always hidden, and in multi-resource mode column 3 is hidden too.
            If isMultiResource Then
                reportSheet.Columns(3).Hidden = True
            End If


            '16.04.2010
            '2. контроль вывода полей в соответствии с шаблоном
            'Вывод полей
            If Not fieldsPart Is Nothing Then
                ' Field values go in the column after the task columns, on the first data row.
                _coors = New ExcelDocument.Coordinates(_coors.x + 1, dataBeginCoorY)
                fieldsPart.InsertInto(reportSheet, _coors)
            End If
            ' The autofilter's right edge gets one extra column in multi-resource mode. Its bottom
            ' is the last row written, one above the cursor.
            Dim reportSheetdxMax As Integer = _coors.x + IIf(isMultiResource, 1, 0)
            If _coors.x > reportSheet.autoFilterRef.xMax Then
                reportSheet.autoFilterRef.xMax = reportSheetdxMax
            End If
            reportSheet.autoFilterRef.yMax = _coors.y - 1

            'Выводим колонки ресурсов
            Me.ShowProgress()
            If Not resColumnsPart Is Nothing AndAlso resColumnsPart.ResColsCnt > 0 Then
                ' Resource values are written after the fields, and the ShowTsd flag is passed
                ' along.
                _coors = New ExcelDocument.Coordinates(_coors.x + 1, dataBeginCoorY)
                resColumnsPart.InsertInto(reportSheet, _coors, Schema.TimescaledDataPart.ShowTsd)
            End If
            'Выводим колонки выбранных ресурсов
            If Not selectedResourcesPart Is Nothing Then
                _coors = New ExcelDocument.Coordinates(_coors.x + 1, dataBeginCoorY)
                selectedResourcesPart.InsertInto(reportSheet, _coors)
            End If
            Me.ShowProgress()
            ' The finance Gantt needs resUsage, which exists only with balance or turnover, and a
            ' shown finance part.
            If Not resUsage Is Nothing AndAlso Not Schema.FinancePart Is Nothing AndAlso Schema.FinancePart.Show Then
                Dim finCalcGanttPart As New FinCalcGanttPart({resUsage}, gp)
                ' The finance block aligns with the Gantt block's first column: columnCoorX plus
                ' the totals width. Its header goes one row below the cursor and its data one row
                ' further down.
                Dim finGanttCoorX = columnCoorX + If(gantTotPart Is Nothing, 0, gantTotPart.ColumnsCount)
                _coors = New ExcelDocument.Coordinates(finGanttCoorX, _coors.y + 1)
                finCalcGanttPart.InsertHeaderInto(reportSheet, _coors)

                _coors = New ExcelDocument.Coordinates(finGanttCoorX, _coors.y + 1)
                finCalcGanttPart.InsertInto(reportSheet, _coors, tsdBeginCoorY + 1, isMultiResource)
            End If

            Me.ShowProgress()

            'Задаём именованный диапазон таблицы
            Dim namedRange As New ExcelDocument.NamedRange("FullDataTable")
            ' FullDataTable runs from the table origin to beginTotalsX on the cursor's current
            ' row. This is the range a template lookup uses on later runs.
            namedRange.AddPart(New ExcelDocument.CellsRange(reportSheet.Name, coorsTsd, New ExcelDocument.Coordinates(beginTotalsX, _coors.y)))
            reportSheet.NamedRanges.Add(namedRange)
        End If

        Me.ShowProgress()
        AdjustColumnWidth(reportSheet)

        ' The sheet is returned unprotected whatever the earlier protection choice.
        reportSheet.IsProtected = False
        Return True
    End Function

    ''' <summary>
    ''' Called between layout steps. It throws OperationCanceledException when the token is
    ''' cancelled, which aborts generation mid-build. With Per at -1 it only refreshes the display
    ''' and runs DoEvents, without reporting a percentage.
    ''' </summary>
    Private Sub ShowProgress(Optional ByVal Per As Integer = -1, Optional ByVal State As Object = Nothing)
        If _ShPrg Is Nothing Then Return
        _ShPrg.Ctkn.Token.ThrowIfCancellationRequested()
        If Not Per = -1 Then
            If Not State Is Nothing Then
                _ShPrg.ReportProgress(Per, State)
            Else
                _ShPrg.ReportProgress(Per, Nothing)
            End If
        End If
        _ShPrg.Refresh()
        ' DoEvents keeps the window responsive during long generation, and it also lets other UI
        ' events run in the middle of the build.
        System.Windows.Forms.Application.DoEvents()
    End Sub
#Region "TimeScaled Data"
    Private Sub ShowTimeScaledData(ByVal schemaTsd As ExchangeSchema.TimeScaledData,
                                   ByVal isMultiResource As Boolean)
        ' Counts output rows for GantTotalsPart. It starts at one per task and grows as assignment
        ' rows are added.
        Dim outLineNumber As Integer = ExportedTasks.Count
        'создаём настройки для вывода отчёта
        gp = New GanttPeriod(PPInterop.application.ActiveProject.ProjectStart,
                             PPInterop.application.ActiveProject.ProjectFinish, schemaTsd, openPeriod)

        taskUsage = New TaskUsagePart(ExportedTasks)
        taskUsage.GanttPeriod = gp
        taskUsage.Plan = schemaTsd.ShowPlan
        taskUsage.Fact = schemaTsd.ShowFact
        taskUsage.Deviation = schemaTsd.ShowDeviation
        taskUsage.Comment = schemaTsd.ShowComment
        taskUsage.PlanDataType = schemaTsd.PlanDataType
        taskUsage.IsMultiResource = isMultiResource

        ' Single-resource mode uses one row-value entry for all tasks. FormResUid takes
        ' TimesheetResUid when it is positive, and otherwise the schema's ResUid.
        If isMultiResource = False Then 'односресурсная отгрузка для ГПР

            Dim pvl As New TaskUsagePartValues
            If TimesheetResUid > 0 Then
                FormResUid = TimesheetResUid
            Else
                FormResUid = schemaTsd.ResUid
            End If
            ' Worked cases: TimesheetResUid 7 with schema ResUid 3 gives ResUid 7. TimesheetResUid
            ' 0 with schema ResUid 3 gives 3. Schema ResUid 0 with group "X" gives ResUid 0 plus
            ' group X, and adding an income group makes the row read-only.
            pvl.ResUid = TimesheetResUid
            If schemaTsd.ResUid > 0 Then
                pvl.ResUid = FormResUid
            Else
                If Not schemaTsd.ResGroupName = "" Then
                    pvl.ResGroupName = schemaTsd.ResGroupName
                    If Not schemaTsd.IncomeGroupName = "" Then
                        pvl.IncomeGroupName = schemaTsd.IncomeGroupName
                        pvl.IsReadonly = True
                    End If
                End If
            End If

            ' Inbox exports always use the timesheet resource and the MyGroup value, overriding
            ' the choices above.
            If SM.exportType = ExcelExportType.Inbox Then
                pvl.ResUid = TimesheetResUid
                pvl.ResGroupName = SM.MyGroup
            End If


            taskUsage.PartValueList.Add(pvl)
        Else 'многосресурсная отгрузка для КИР
            ' Multi-resource mode makes one row per assignment of each non-summary task.
            For Each pTask In ExportedTasks
                If pTask.Summary Then Continue For
                ' IsSMR holds when CheckInStr finds Text29 in the listed codes. For such tasks,
                ' assignments with Flag16 set are skipped.
                Dim IsSMR As Boolean = DALREBEX_Main.CheckInStr("CON,СМР,БМР", pTask.Text29)
                Dim OtherGroupValues As New List(Of TaskUsagePartValues) 'А числа для контракторов отдельно - сортировка по возрастанию
                Dim groupedRows As Integer = 0
                For Each assign As Assignment In pTask.Assignments
                    ' Assignments of the constructor's resource are left out.
                    If _selResource Is Nothing OrElse Not _selResource.UniqueID = assign.ResourceUniqueID Then
                        'Контрактные работы
                        If IsSMR AndAlso assign.Flag16 Then
                            Continue For
                        End If

                        Dim groupName As String = ""
                        ' A row gets the group name only when the schema names a group and the
                        ' assigned resource belongs to it.
                        If Not schemaTsd.ResGroupName = "" And assign.Resource.Group = schemaTsd.ResGroupName Then
                            groupName = schemaTsd.ResGroupName
                        End If

                        Dim isSubcontractor As Boolean = False
                        ' Enterprise resources read Flag17 through its field text, which counts as
                        ' set when it equals one of three literal values. Local resources use the
                        ' Flag17 property directly.
                        If assign.Resource.Enterprise Then
                            Dim fValue As String = assign.Resource.GetField(PPInterop.application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, Microsoft.Office.Interop.MSProject.PjFieldType.pjResource))
                            isSubcontractor = fValue = "Да" OrElse fValue = "Yes" OrElse fValue = "Так"
                        Else
                            isSubcontractor = assign.Resource.Flag17
                        End If
                        Dim pvl As New TaskUsagePartValues With {
                            .ResUid = assign.ResourceUniqueID,
                            .TaskUid = pTask.UniqueID,
                            .ResName = assign.ResourceName,
                            .ResGroupName = groupName,
                            .isSubcontractor = isSubcontractor}

                        ' Rows that are neither in the group nor subcontractors are held back
                        ' and appended after the task's other rows. These held-back rows, and
                        ' each grouped row after the task's first (which shares the task's row),
                        ' add to outLineNumber, which starts at the task count and is passed
                        ' to GantTotalsPart.
                        If groupName = "" AndAlso isSubcontractor = False Then
                            OtherGroupValues.Add(pvl)
                            outLineNumber += 1
                        Else
                            taskUsage.PartValueList.Add(pvl)
                            If groupedRows > 0 Then outLineNumber += 1
                            groupedRows += 1
                        End If
                    End If
                Next
                'Отдельно ОТ
                OtherGroupValues.OrderBy(Function(x) x.isSubcontractor).ToList()
                ' Held-back rows are appended after the task's grouped rows.
                For Each item As TaskUsagePartValues In OtherGroupValues
                    taskUsage.PartValueList.Add(item)
                Next
            Next
        End If
        ' Must run after the row list is complete, since the part initialises from it.
        taskUsage.InitPart()

        If schemaTsd.ShowBalance Or schemaTsd.ShowTurnover Then
            resUsage = New ResUsagePart(_exportedResources)
            resUsage.Fact = schemaTsd.ShowFact
            resUsage.Turnover = schemaTsd.ShowTurnover

            resUsage.Balance = schemaTsd.ShowBalance
            resUsage.PlanDataType = schemaTsd.PlanDataType

            resUsage.GanttPeriod = gp
            ' Single-resource mode: a positive schema ResUid selects FormResUid. A group export
            ' uses TimesheetResUid and the group names, and also retitles the header's balance
            ' report.
            If isMultiResource = False Then 'односресурсная отгрузка для ГПР
                If schemaTsd.ResUid > 0 Then
                    resUsage.ResUid = FormResUid
                Else
                    'отгрузка по группе ресурсов
                    If Not schemaTsd.ResGroupName = "" Then
                        resUsage.ResUid = TimesheetResUid
                        formHeaderPart.SetBalanceRepTitle(schemaTsd.ResGroupName)
                        resUsage.ResGroupName = schemaTsd.ResGroupName
                        If Not schemaTsd.IncomeGroupName = "" Then
                            resUsage.IncomeGroupName = schemaTsd.IncomeGroupName
                        End If
                    End If
                End If
            Else
                ' Multi-resource mode passes the schema's ResUid as it stands.
                resUsage.ResUid = schemaTsd.ResUid
            End If
            resUsage.InitPart()
        End If
        ' resUsage may be Nothing here, and the arrays carry it anyway.
        gantPart = New GanttPart({taskUsage, resUsage}, gp)

        ' outLineNumber gives the totals part the row count accumulated above.
        gantTotPart = New GantTotalsPart(ExportedTasks, {taskUsage, resUsage}, schemaTsd, gp, outLineNumber,
                                         isMultiResource)
    End Sub
#End Region


    ''' <summary>
    ''' Builds the report layout: header, task columns, report fields, an optional assignment column
    ''' and period headers. It shares the setup steps of Generate but has no multi-resource, Gantt
    ''' or detalisation handling. With no fields configured, it shows a message and stops before
    ''' writing any table.
    ''' </summary>
    Public Sub GenerateReport(Optional templateDoc As ExcelDocument.ExcelDoc = Nothing, Optional filePath As String = "")

        'Экземпляр документа Excel
        _xDoc = New ExcelDocument.ExcelDoc
        Dim book As New ExcelDocument.ExcelBook
        _xDoc.WorkBook = book

        'Итоговый отчет
        Dim reportSheet As New ExcelDocument.XSheet("TS")
        _xDoc.WorkBook.Sheets.Add(reportSheet.Name, reportSheet)

        InitConditionalFormattings(reportSheet)

        _xDoc.WorkBook.DocumentProperties.Add("Category", New ExcelDocument.XDocProperty("Category", Schema.Name))

        Dim isPartsShown As Boolean = False
        'если в файл импорта идёт в облако, то снимаем защиту, чтобы не было проблем с подключением Pawerpuvot
        If _schema.CloudsCompatibility Then
            reportSheet.IsProtected = False
            isPartsShown = True
        Else
            reportSheet.IsProtected = True
        End If
        If SM.lfReadyForImportRestr Or SM.sdReadyForImportRestr Or SM.spoReadyForImportRestr Or SM.spReadyForImportRestr Then
            isPartsShown = True
        End If

        SetBookStyles(_xDoc.WorkBook, _schema)

        Dim isFinancePartShown As Boolean = False
        Dim discountRate As Double = 10.0
        Dim LFET As New LoadFromExcelXML
        If Not templateDoc Is Nothing Then LFET.LoadFormulasFromTemplate(templateDoc)
        If Not _schema.FinancePart Is Nothing And _schema.TimescaledDataPart.ShowBalance Then
            isFinancePartShown = _schema.FinancePart.Show
            discountRate = _schema.FinancePart.DiscountRate
        End If

        Dim schemaTsd = _schema.TimescaledDataPart

        Dim formHeaderPart As New HeaderPart(_schema.Description, isFinancePartShown, discountRate, isPartsShown, openPeriod)

        Dim taskPart As New TaskPart(ExportedTasks, _schema.SyncCodeField)

        Dim resCollection As New List(Of Microsoft.Office.Interop.MSProject.Resource)
        ' Resources are collected only for Assignment reports, after the same empty-filter
        ' fallback as Generate. Other report types get an empty list.
        If _schema.ReportType = ReportTypeStruc.Assignment Then
            If Not _schema.ResourceColumns Is Nothing Then
                resCollection = _exportedResources
                'Проверяем наличие фильтра у таблицы ресурсов
                If Not _schema.ResourceColumns.Filter = "" Then
                    Dim filteredByFilter As List(Of Microsoft.Office.Interop.MSProject.Resource) = GetResForColumn(_schema)
                    If Not filteredByFilter.Count = 0 Then
                        resCollection = filteredByFilter
                    Else
                        Dim messageError = My.Resources.messages.FilterResourcesReturnedZeroResources
                        MessageBox.Show(messageError,
                                            My.Resources.strings.TurboPlanner,
                                            MessageBoxButtons.OK,
                                            MessageBoxIcon.Information)
                    End If
                End If
            End If
        End If
        ' This local gp shadows the field and stays Nothing unless fields exist and timescaled
        ' data is shown.
        Dim gp As GanttPeriod = Nothing
        Dim fieldsPart As FieldsPart = Nothing
        If Not _schema.Fields Is Nothing Then
            fieldsPart = New FieldsPart(ExportedTasks, _schema, LFET.FormulasFromTemplate)
            If schemaTsd.ShowTsd = True Then
                gp = New GanttPeriod(PPInterop.application.ActiveProject.ProjectStart,
                                 PPInterop.application.ActiveProject.ProjectFinish, schemaTsd, openPeriod)
            End If
            ' Field values are prepared per hierarchy level, with the period (possibly Nothing),
            ' the resources and the report type.
            fieldsPart.InitByReport(_schema.TimescaledDataPart.LevelHierarchy, gp, resCollection, _schema.ReportType)
        Else
            MsgBox(My.Resources.messages.ReportFewFields)
            Exit Sub
        End If


        Dim isNeedCreateTableHeaders As Boolean = False
        Dim isNeedCreateTsdTable As Boolean = False
        ' The one-column shift for level-0 hierarchies is undone further down under the same
        ' condition.
        If _schema.TimescaledDataPart.LevelHierarchy = 0 Then _coors.x += 1

        'Развёртываем шаблон с заголовками таблиц
        Dim coorsHeaders As New ExcelDocument.Coordinates
        If Not templateDoc Is Nothing Then
            'проверка на переименованный пользователем лист 
            If templateDoc.WorkBook.Sheets("TS") Is Nothing Then
                Throw New Exception(String.Format(My.Resources.messages.TaskForm_sheet, "TS"))
            End If
            Dim namedRangeFormHeader As ExcelDocument.NamedRange = DirectCast(templateDoc.WorkBook.NamedRanges("ExFormHeaders"), ExcelDocument.NamedRange)
            If Not namedRangeFormHeader Is Nothing Then
                coorsHeaders = namedRangeFormHeader.TopPart.TopLeft
            Else
                isNeedCreateTableHeaders = True
            End If
        Else
            coorsHeaders = _coors
        End If

        If Not isNeedCreateTableHeaders Then
            formHeaderPart.InsertInto(reportSheet, _coors)
            Dim namedRangeFormHeader As New ExcelDocument.NamedRange("ExFormHeaders")
            namedRangeFormHeader.AddPart(New ExcelDocument.CellsRange(reportSheet.Name, coorsHeaders, New ExcelDocument.Coordinates(coorsHeaders.x + 1, _coors.y)))
            reportSheet.NamedRanges.Add(namedRangeFormHeader)
            _coors.y += 1
        End If

        If _schema.TimescaledDataPart.LevelHierarchy = 0 Then _coors.x -= 1

        Dim coorsTsd As New ExcelDocument.Coordinates
        If Not templateDoc Is Nothing Then
            Dim namedRangeFullDataTable As ExcelDocument.NamedRange = DirectCast(templateDoc.WorkBook.NamedRanges("FullDataTable"), ExcelDocument.NamedRange)
            If Not namedRangeFullDataTable Is Nothing Then
                coorsTsd = namedRangeFullDataTable.TopPart.TopLeft
            Else
                isNeedCreateTsdTable = True
            End If
        Else
            coorsTsd = _coors
        End If

        If Not isNeedCreateTsdTable Then
            reportSheet.autoFilterRef.xMin = coorsTsd.x + 1
            reportSheet.autoFilterRef.yMin = coorsTsd.y

            _coors = coorsTsd

            Dim tsdBeginCoorY = _coors.x
            ' The third argument is True for Assignment reports, and the hierarchy level count is
            ' passed as well.
            taskPart.InsertHeaderInto(reportSheet, _coors, _schema.ReportType = ReportTypeStruc.Assignment, _schema.TimescaledDataPart.LevelHierarchy)
            If Not fieldsPart Is Nothing Then
                _coors.x += 1

                fieldsPart.InsertHeaderReportInto(reportSheet, _coors)
            End If

            If _schema.ReportType = ReportTypeStruc.Assignment Then
                _coors.x += 1
                ' An empty ResColumnsPart is used here only to write the assignment column header.
                Dim resColumnsPart As New ResColumnsPart()
                resColumnsPart.InsertHeaderReportInto(reportSheet, _coors)
            End If
            If Not gp Is Nothing Then
                ' Period headers continue from wherever the cursor stands after the field and
                ' resource headers.
                gp.InsertHeaderReportInto(reportSheet, _coors)
            End If

            'таблица данных начнётся после таблицы с идентификаторами колонок
            'значения для формирования табличной части со значениями
            Dim dataBeginCoorY = _coors.y + 1
            'Сам заполняет данные

            If Not taskPart Is Nothing Then
                _coors = New ExcelDocument.Coordinates(tsdBeginCoorY, dataBeginCoorY)
                ' The level count gains one for Assignment reports, so LevelHierarchy 2 becomes 3.
                ' fieldsPart is always set here, because the method exits earlier without fields.
                taskPart.InsertIntoNoWBS(reportSheet, _coors, _schema.TimescaledDataPart.LevelHierarchy + IIf(_schema.ReportType = ReportTypeStruc.Assignment, 1, 0), _schema.TimescaledDataPart.AddNumberTask, fieldsPart.ReportFieldValueList)
            End If

            ' The pane freezes only rows, down to the header row, with no frozen columns.
            reportSheet.frozenPaneCoors = New ExcelDocument.Coordinates(0, dataBeginCoorY - 1)
            If Not fieldsPart Is Nothing Then
                _coors = New ExcelDocument.Coordinates(_coors.x + 1, dataBeginCoorY)
                fieldsPart.InsertReportInto(reportSheet, _coors, filePath, _schema.ReportType = ReportTypeStruc.Assignment)
            End If

            reportSheet.autoFilterRef.xMax = _coors.x
            reportSheet.autoFilterRef.yMax = _coors.y - 1

            'Задаём именованный диапазон таблицы
            Dim namedRange As New ExcelDocument.NamedRange("FullDataTable")
            ' FullDataTable ends at the last written column and on the last data row, one above
            ' the cursor.
            namedRange.AddPart(New ExcelDocument.CellsRange(reportSheet.Name, coorsTsd, New ExcelDocument.Coordinates(_coors.x, _coors.y - 1)))
            reportSheet.NamedRanges.Add(namedRange)
        End If

        AdjustColumnWidth(reportSheet)
        reportSheet.IsProtected = False
    End Sub

    ''' <summary>
    ''' The optional resource limits export to that one resource and is stored before InitInstance
    ''' uses it.
    ''' </summary>
    Public Sub New(ByVal tasks As IEnumerable,
                   ByVal selectedTasks As IEnumerable,
                   ByVal schema As ExchangeSchema,
                   Optional ByVal res As Resource = Nothing)
        MyBase.New()
        _selResource = res
        InitInstance(tasks, selectedTasks, schema)
    End Sub

    'Инициализация экземпляра класса
    Private Sub InitInstance(ByVal tasks As IEnumerable,
                             ByVal selectedTasks As IEnumerable,
                             ByVal schema As ExchangeSchema)
        ' Only active, non-Nothing tasks are exported. When TaskType_FieldId is positive, tasks
        ' whose field text equals the main-type string are excluded as well.
        If Not tasks Is Nothing Then
            For Each pTask As Task In tasks
                If Not pTask Is Nothing Then
                    If pTask.Active Then
                        ' выгружаем задачи, кроме основных
                        If SM.TaskType_FieldId > 0 Then
                            If Not pTask.GetField(SM.TaskType_FieldId) = My.Resources.ObjectDependentStrings.TP_TASKTYPE_MAIN Then
                                ExportedTasks.Add(pTask)
                            End If
                        Else
                            ExportedTasks.Add(pTask)
                        End If
                    End If
                End If
            Next
        End If


        If Not selectedTasks Is Nothing Then
            For Each pSelTask As Task In selectedTasks
                If Not pSelTask Is Nothing Then
                    _selectedTasks.Add(pSelTask)
                End If
            Next
        End If

        'Обрабатываем ресурсы
        If Not _selResource Is Nothing Then
            _exportedResources.Add(_selResource)
        Else
            ' Without a chosen resource, every non-Nothing resource of the active project is
            ' exported.
            Dim resCollection As IEnumerable = PPInterop.application.ActiveProject.Resources
            If Not resCollection Is Nothing Then
                For Each pRes As Microsoft.Office.Interop.MSProject.Resource In resCollection
                    If Not pRes Is Nothing Then
                        _exportedResources.Add(pRes)
                    End If
                Next
            End If
        End If

        _schema = schema
    End Sub


    ''' <summary>
    ''' Applies the resource sheet view and the schema's filter in the running application, selects
    ''' all, and reads the selection's resources. The application is left in that view and filter.
    ''' With no resource columns, or an empty filter, all project resources are returned instead.
    ''' </summary>
    Private Function GetResForColumn(ByVal schema As ExchangeSchema) _
        As List(Of Microsoft.Office.Interop.MSProject.Resource)
        Dim filteredByFilterResources As New List(Of Microsoft.Office.Interop.MSProject.Resource)
        Dim resCollection As IEnumerable = PPInterop.application.ActiveProject.Resources
        If Not schema.ResourceColumns Is Nothing Then
            If Not String.IsNullOrEmpty(schema.ResourceColumns.Filter) Then
                PPInterop.application.ViewApply(My.Resources.ApplicationDependentStrings.PP_VIEW_RESOURCESHEET)
                PPInterop.application.FilterApply(schema.ResourceColumns.Filter)
                PPInterop.application.SelectAll()
                resCollection = PPInterop.application.ActiveSelection.Resources
            Else
                resCollection = PPInterop.application.ActiveProject.Resources
            End If
        End If
        If Not resCollection Is Nothing Then
            For Each pRes As Microsoft.Office.Interop.MSProject.Resource In resCollection
                If Not pRes Is Nothing Then
                    filteredByFilterResources.Add(pRes)
                End If
            Next
        End If
        Return filteredByFilterResources
    End Function

    Public Property Schema() As ExchangeSchema
        Get
            Return _schema
        End Get
        Set(ByVal value As ExchangeSchema)
            _schema = value
        End Set
    End Property

    ''' <summary>
    ''' With a template, the template file is first copied over path (overwriting it) and the
    ''' workbook is then written into that file. If the template file is missing, SaveTo runs on
    ''' path without the copy.
    ''' </summary>
    Public Overrides Sub Save(ByVal path As String)
        If Not _xDoc Is Nothing Then
            If Schema.UseTemplate Then
                If System.IO.File.Exists(Schema.TemplatePath) Then
                    System.IO.File.Copy(Schema.TemplatePath, path, True)
                End If
                _xDoc.SaveTo(path)
            Else
                _xDoc.Save(path)
            End If
        End If
    End Sub


    ''' <summary>
    ''' The mark-fact-if-comment-filled rule is added, at index 0, only when timescaled data, fact
    ''' and comment are all shown.
    ''' </summary>
    Private Sub InitConditionalFormattings(ByVal reportSheet As ExcelDocument.XSheet)
        'Проверяем на наличие график отгрузки и признака выделения строк с фактом и с комментарием
        If _schema.TimescaledDataPart.ShowTsd = True And _schema.TimescaledDataPart.ShowFact = True And _schema.TimescaledDataPart.ShowComment = True Then
            Dim conditionalFormatting As ExcelDocument.xConditionalFormatting =
                New ExcelDocument.CFMarkFactIfCommentFilled(reportSheet.conditionalFormattings.Styles)
            reportSheet.conditionalFormattings.Add(0, conditionalFormatting)
        End If
    End Sub

    'Устанавливает координаты расположения прокрутки таблицы
    Private Sub SetFrozenPaneCoord(ByVal ws As ExcelDocument.XSheet, ByVal taskPartCoors As ExcelDocument.Coordinates)
        ' The pane sits one row above the given row: (5,8) becomes (5,7), so the header row stays
        ' frozen.
        ws.frozenPaneCoors = New ExcelDocument.Coordinates(taskPartCoors.x, taskPartCoors.y - 1)
    End Sub


End Class
