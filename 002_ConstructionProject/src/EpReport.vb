' Exports the active Microsoft Project plan to an Excel report described by an ExchangeSchema.
' Export picks the output extension and folder, checks any template, switches Project to the Gantt
' view and, for the full-form scenario, hands off to FullFormExport. FullFormExport collects the
' tasks and periods to report and runs Generate_All_Periiods under a ShowProgress dialog. Errors
' raised inside the dialog are parked in _generateError and rethrown after it closes. The view,
' filter and screen updating captured at the start are put back by SetInitialViewState on every
' path through Export's second Try, failures included.
Imports System.IO
Imports System.Threading
Imports Microsoft.Office.Interop
Imports OfficeOpenXml

Partial Public Class EpReport
    Private _exportSchema As ExchangeSchema
    ''' <summary>
    ''' Filled by FullFormExport; its Count is also handed to the progress dialog for each period in
    ''' multi-period mode.
    ''' </summary>
    Private _exportedTasks As List(Of MSProject.Task) = New List(Of Microsoft.Office.Interop.MSProject.Task)
    Private _originalTaskFilter As String
    Private _originalview As String
    Private _fileList As New List(Of String)
    ''' <summary>
    ''' Set in Export to the folder plus the project name with the chosen extension; GetFilePath
    ''' derives the per-schema and per-period names from it.
    ''' </summary>
    Private _filePath As String 'файл для сохранения отчетов
    Private _worksheet As ExcelWorksheet
    ''' <summary>
    ''' Sheet name a template must contain for TemplateLocaleIsOK to accept it.
    ''' </summary>
    Private Property _workSheetName As String = My.Resources.strings.EXCEL_EpReport_TaskSheet
    Private _coors As Object = New ExcelDocument.Coordinates(2, 2)
    Private _coorsStart As ExcelDocument.Coordinates
    Private _resourceList As New List(Of MSProject.Resource) 'получение списка ресурсов, в случае выбора столбца с ресурсами
    Private _openPeriod As TimesheetPeriod
    Private _levelHierarchy As Integer
    Private _fields As List(Of FieldDesc)
    Private _fieldsCount As Integer
    Private _resourceInsertX As Integer 'вставка коорд x ресурсов

    Private _insertPeriod = False
    Private _namedRangeList As New List(Of EpNamedRange)
    Private _isResInsert As Boolean = False
    Private pj As MSProject.Project = Nothing
    ''' <summary>
    ''' Copied from Flag18 of the project summary task at the start of each export.
    ''' </summary>
    Private CONpj As Boolean = False
    Private _gp_RequiredByBsselines As Dictionary(Of Date, Boolean)

    ''' <summary>
    ''' Открытые строки для отчета
    ''' </summary>
    Private openPeriods As Dictionary(Of Guid, TimesheetPeriod)

    Private TsUnits As MSProject.PjTimescaleUnit = MSProject.PjTimescaleUnit.pjTimescaleDays

    Private CachedAsnTSD As Dictionary(Of Integer, Dictionary(Of Integer, MSProject.TimeScaleValues))

    ''' <summary>
    ''' Exception caught in Generate_All_Periiods while the progress dialog runs; FullFormExport
    ''' clears it before ShowDialog and throws it afterwards.
    ''' </summary>
    Private _generateError As Exception

    Public Sub Export(ByVal exportSchema As ExchangeSchema)

        _exportSchema = exportSchema
        _isResInsert = _exportSchema.ReportType = ReportTypeStruc.Assignment
        _levelHierarchy = _exportSchema.TimescaledDataPart.LevelHierarchy

        ' The view and filter are captured before GetResForColumn because it may switch to the
        ' resource sheet and apply a filter, which SetInitialViewState then undoes.
        If _isResInsert Then
            _originalTaskFilter = PPInterop.application.ActiveProject.CurrentFilter
            _originalview = PPInterop.application.ActiveProject.CurrentView
            _resourceList = GetResForColumn()
            SetInitialViewState()
        End If

        Try
            Dim fExt As String

            'check exist export template path
            If exportSchema.FileFormat = "ExcelXml" Then
                ' XML exports ignore any template.
                fExt = "xml"
            Else
                fExt = "xlsx"
                If exportSchema.UseTemplate Then
                    Dim FileExist As Boolean = System.IO.File.Exists(exportSchema.TemplatePath)

                    ' With the template file missing the user chooses: Yes continues without a
                    ' template, No abandons the whole export before any view is changed.
                    If Not FileExist Then
                        Dim f = MessageBox.Show(My.Resources.messages.SchemaTemplateNotFound, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If f = Windows.Forms.DialogResult.Yes Then
                            exportSchema.UseTemplate = False
                        Else
                            Exit Sub
                        End If
                    Else

                        Dim tplPath = exportSchema.TemplatePath
                        ' A template lacking the report sheet is dropped with a warning instead of
                        ' failing the export.
                        If Not TemplateLocaleIsOK(tplPath) Then
                            MsgBox(My.Resources.messages.EXCEL_EpReport_WrongTemplateLocale, MsgBoxStyle.Exclamation, "!")
                            exportSchema.UseTemplate = False
                        Else
                            Dim re As New System.Text.RegularExpressions.Regex("\w{4}$") 'xlsx or xlsm
                            Dim m = re.Match(tplPath)
                            ' The last four word characters of the path become the extension, so a
                            ' .xlsm template yields an .xlsm report; a three-letter extension such
                            ' as .xls fails the match and xlsx stays.
                            If m.Success Then
                                fExt = m.Value
                            End If
                        End If


                    End If
                End If
            End If

            _filePath = SM.LFFolderPath
            ' LFFolderPath and the subfolder are joined by plain concatenation, with a backslash
            ' added only after the subfolder, which is created on demand.
            If Not String.IsNullOrEmpty(exportSchema.SubfolderName) Then
                _filePath &= exportSchema.SubfolderName
                If Not System.IO.Directory.Exists(_filePath) Then
                    System.IO.Directory.CreateDirectory(_filePath)
                End If
                _filePath &= "\"
            End If

            ' ChangeExtension swaps the project name's extension, e.g. Plan.mpp with fExt xlsm
            ' gives Plan.xlsm.
            _filePath &= System.IO.Path.ChangeExtension(PPInterop.application.ActiveProject.Name, fExt)

        Catch ex As Exception
            Throw New Exception($"{My.Resources.strings.LAB_ERROR} ExportToExcel", ex)
        End Try

        If PPInterop.application.ActiveProject IsNot Nothing Then

            Try

                pj = PPInterop.application.ActiveProject
                CONpj = pj.ProjectSummaryTask.Flag18

                _originalTaskFilter = pj.CurrentFilter
                ' Screen updating stays off and the Gantt view stays applied for the whole
                ' generation; the Finally block restores both.
                PPInterop.application.ScreenUpdating = False

                _originalview = pj.CurrentView
                PPInterop.application.ViewApply(My.Resources.ApplicationDependentStrings.PP_VIEW_GANTT)

                If TypeOf exportSchema.ExchangeScenario Is ExchangeSchema.FullForm Then

                    FullFormExport()

                End If

            Catch ex As Exception

                ' InvalidOpenPeriodException is re-created with only its message so callers can
                ' still catch that type; every other error is wrapped with the ExportToExcel
                ' label.
                If TypeOf ex Is InvalidOpenPeriodException Then
                    Throw New InvalidOpenPeriodException(ex.Message)
                Else
                    Throw New Exception($"{My.Resources.strings.LAB_ERROR} ExportToExcel", ex)
                End If

            Finally

                SetInitialViewState()

            End Try

        End If

    End Sub

    ''' <summary>
    ''' проверяем, есть ли в шаблоне нужный нам рабочий лист
    ''' </summary>
    ''' <param name="tplPath"></param>
    ''' <returns></returns>
    Private Function TemplateLocaleIsOK(ByVal tplPath As String) As Boolean
        Dim TemplateReady = False
        Using xlPackage As New ExcelPackage(New System.IO.FileInfo(tplPath))
            ' Only errors raised while reading the worksheet list are caught and reported; the
            ' result is then False, the same as when no sheet has the expected name.
            Try
                If xlPackage.Workbook.Worksheets.Any(Function(q) q.Name = _workSheetName) Then
                    TemplateReady = True
                End If
            Catch
                MsgBox(My.Resources.messages.EpReport_TemplateHasErrors, MsgBoxStyle.Exclamation)
            End Try
        End Using

        Return TemplateReady
    End Function


    ''' <summary>
    ''' Restores the view and filter saved by Export, then turns screen updating on; a filter that
    ''' can no longer be applied is ignored so the last step still runs.
    ''' </summary>
    Private Sub SetInitialViewState()
        PPInterop.application.ViewApply(_originalview.ToString)
        Try
            PPInterop.application.FilterApply(_originalTaskFilter)
        Catch ex As Exception
            'ignore ошибка применения фильтра
        End Try
        PPInterop.application.ScreenUpdating = True
    End Sub


    Private Sub FullFormExport()
        PPInterop.application.ScreenUpdating = False
        Try

            Dim flt As String = String.Empty
            ' An empty filter name is passed when the schema does not use a task filter.
            If Me._exportSchema.UseTaskFilter Then flt = Me._exportSchema.TaskFilterName
            Dim tasks As Microsoft.Office.Interop.MSProject.Tasks = Misc.GetExportedTasks(flt)

            'собираем задания в список при условии, что т активно и не является проектом или фазой
            If tasks Is Nothing Then Exit Sub

            For Each t As MSProject.Task In tasks
                ' A task is kept when it exists, is active and, if a task-type field is configured
                ' (TaskType_FieldId above zero), its value there differs from the main task type
                ' string.
                If t IsNot Nothing AndAlso CBool(t.Active) AndAlso Not (SM.TaskType_FieldId > 0 AndAlso t.GetField(SM.TaskType_FieldId) = My.Resources.ObjectDependentStrings.TP_TASKTYPE_MAIN) Then
                    Me._exportedTasks.Add(t)
                End If
            Next

            ' Each entry is one report period; a Nothing value means no date bounds, used for the
            ' Entire case and when timescaled data is off. The Current case points at the shared
            ' OpenPeriodsDic itself.
            openPeriods = New Dictionary(Of Guid, TimesheetPeriod)()
            If _exportSchema.TimescaledDataPart.ShowTsd Then
                Select Case _exportSchema.TimescaledDataPart.PerType
                    Case "Current"
                        openPeriods = BulkOfPeriods.OpenPeriodsDic
                    Case "Custom"
                        openPeriods.Add(Guid.NewGuid, New TimesheetPeriod("",
                                        _exportSchema.TimescaledDataPart.CustomPerStart,
                                        _exportSchema.TimescaledDataPart.CustomPerFinish))

                    Case "Entire"
                        openPeriods.Add(Guid.NewGuid, Nothing)
                End Select
            Else
                openPeriods.Add(Guid.NewGuid, Nothing)
            End If

            ' More than one period switches the progress dialog to multi-export mode.
            Dim MultiExp = (openPeriods.Count > 1)
            Dim cnt As Integer
            Dim initPer = openPeriods.First
            'Здесь мы обрабатываем случая, когда создатель схемы выделил диапазон дат с 19XX по естьДата
            'В таком случае нам нужно вынуть нижнюю и верхнюю границу диапазона
            If initPer.Value Is Nothing Then
                ' With no bounds the starting count is the integer part of the project finish as
                ' an OLE date; otherwise it is that of the first period's start, e.g. 1000.75
                ' gives 1000.
                cnt = Int(pj.Finish.ToOADate)
            Else
                initPer = openPeriods.First
                Dim startDate = initPer.Value.StartDate
                cnt = Int(startDate.ToOADate)
            End If
            Dim pr As New ShowProgress(pj, AddressOf Generate_All_Periiods, cnt, _exportSchema.Name, MultiExp)
            ' In multi mode the dialog gets one pair per period, in dictionary order: the start
            ' day number and the exported task count; every period value must then be non-Nothing.
            If MultiExp Then
                pr.PjArray = New List(Of KeyValuePair(Of Integer, Integer))
                For Each per In openPeriods
                    pr.PjArray.Add(New KeyValuePair(Of Integer, Integer)(Int(per.Value.StartDate.ToOADate), Me._exportedTasks.Count))
                Next
            End If

            ' Cleared before the dialog so an error from an earlier run is not rethrown.
            _generateError = Nothing
            pr.ShowDialog()
            If _generateError IsNot Nothing Then Throw _generateError

            For Each fileName As String In Me._fileList
            Next fileName
        Catch ex As Exception
            Throw
        End Try

        ' Skipped by the early exit and by exceptions; in those cases Export's Finally turns
        ' screen updating back on.
        PPInterop.application.ScreenUpdating = True
    End Sub

    ''' <summary>
    ''' Callback run by ShowProgress. With several periods it ignores per and calls Generate once
    ''' per period, setting _openPeriod before each call; with one period it passes per straight
    ''' through and leaves _openPeriod unchanged.
    ''' </summary>
    Private Sub Generate_All_Periiods(ByVal per As Integer, Optional ByVal ct As CancellationToken = Nothing, Optional ShPrg As ShowProgress = Nothing)
        Try
            If openPeriods.Count > 1 Then
                For Each openPeriod In openPeriods
                    _openPeriod = openPeriod.Value
                    Generate(Int(openPeriod.Value.StartDate.ToOADate), ct, ShPrg)
                Next
            Else
                Generate(per, ct, ShPrg)
            End If

        Catch e As System.OperationCanceledException
            ' Cancellation only shows a notice and stores nothing, so FullFormExport returns
            ' normally.
            MsgBox(My.Resources.strings.ShowProgress_MessageCur, MsgBoxStyle.OkOnly, _exportSchema.Name)
        Catch ex As Exception
            ' Kept for the caller, which rethrows it once the dialog closes.
            _generateError = ex
        End Try
    End Sub



    ''' <summary>
    ''' Joins folder, schema name, underscore, project base name, period suffix and extension, e.g.
    ''' Out\Plan.xlsx, schema Weekly and Current title P1 give Out\Weekly_Plan_P1.xlsx; Custom adds
    ''' _(start-finish) from the dates as text, while Entire or no timescaled data adds nothing.
    ''' </summary>
    Private Function GetFilePath(Optional ByVal openPeriodTitle As String = Nothing) As String
        Dim PerFile As String = ""
        If _exportSchema.TimescaledDataPart.ShowTsd Then

            Select Case _exportSchema.TimescaledDataPart.PerType
                Case "Custom"
                    PerFile = "_(" & _exportSchema.TimescaledDataPart.CustomPerStart & "-" & _exportSchema.TimescaledDataPart.CustomPerFinish & ")"
                Case "Current"

                    PerFile = "_" & openPeriodTitle

                Case "Entire"
            End Select

        End If
        Return String.Format("{0}{1}{2}_{3}{4}{5}", Path.GetDirectoryName(_filePath), Path.DirectorySeparatorChar, _exportSchema.Name,
        Path.GetFileNameWithoutExtension(_filePath), PerFile, Path.GetExtension(_filePath))
    End Function

    Private Function GetResForColumn() As List(Of MSProject.Resource)
        Dim resForColumn As New List(Of MSProject.Resource)
        ' Defaults to the active project's resources, which is also the result when the schema has
        ' no ResourceColumns.
        Dim resourceList As IEnumerable = PPInterop.application.ActiveProject.Resources
        'проверяем, есть ли скопированный столбец с фильтром, если нет, значит работаем со стаким же списком ресурсов
        'Как в проекте
        If _exportSchema.ResourceColumns IsNot Nothing Then

            ' With a resource filter the resource sheet is shown, filtered and fully selected, and
            ' the selection's resources are taken; this changes the view, which Export restores
            ' afterwards.
            If Not String.IsNullOrEmpty(_exportSchema.ResourceColumns.Filter) Then
                'chэто для того, чтобы вызвать окно копировать столбец и скопировать фильтры
                PPInterop.application.ViewApply(My.Resources.ApplicationDependentStrings.PP_VIEW_RESOURCESHEET)
                PPInterop.application.FilterApply(_exportSchema.ResourceColumns.Filter)
                PPInterop.application.SelectAll()
                resourceList = PPInterop.application.ActiveSelection.Resources
            ElseIf PPInterop.application.ActiveProject.Subprojects.Count > 0 Then
                ' Subproject resources are added here; resourceList still holds the active
                ' project's resources, so those are appended after them at the end.
                For Each sp As MSProject.Subproject In PPInterop.application.ActiveProject.Subprojects
                    resForColumn.AddRange(From r As MSProject.Resource In CType(sp.SourceProject.Resources, IEnumerable) Where r IsNot Nothing)
                Next
            Else
                resourceList = PPInterop.application.ActiveProject.Resources
            End If
        End If

        ' Nothing entries are skipped in every branch.
        If resourceList IsNot Nothing Then resForColumn.AddRange(From r As MSProject.Resource In resourceList Where r IsNot Nothing)


        Return resForColumn
    End Function

End Class
