' Builds an Excel report of exported project tasks with EPPlus, saves it, and then opens it in a
' visible Excel instance through COM so its queries and formulas get refreshed. Generate writes
' the worksheet in a fixed order: it prepares the file and sheet, then the header, then one row
' per task, then the named ranges that span the written rows. Class-level state ties these steps
' together: _coors is the moving write cursor, _coorsStart the first task row, and _namedRangeList
' collects ranges until AddNamedRanges writes them. FixAppDomain replaces the current AppDomain's
' host evidence when domain isolated storage cannot be opened.
Imports System.Collections.Concurrent
Imports ConstructionProject.ToolsMath
Imports ConstructionProject.ExcelDocument
Imports Microsoft.Office.Interop.Excel.XlBarShape
Imports System.Threading
Imports System.Threading.Thread
Imports OfficeOpenXml
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Interop.Excel
Imports Common
Imports System.IO
Imports ConstructionProject.CPLogger
Imports System.Security.Cryptography
Imports ConstructionProject.DALREBEX_Main

Partial Public Class EpReport

#Region "Методика расчета ануитета - flat, расчет от базовых линий, расчет от плана"
    ' Выставление галки "Требует расчета по базовым линиям"
    ' если в шаблоне выставлена для отображения базовая линия, а для расчета ни одна из доступных базовых линий не выбрана

    ' Кэш данных расчета по базовым линиям для ресурсов проекта
    ' 1-й ключ - uid ресурса
    ' 2-й ключ - ID отчетного периода

#End Region

#Region "Методы построения отчета"

    ''' <summary>
    ''' Cancellation and progress reporting happen only when ShPrg is supplied. ff records this, so
    ''' ct is checked only in that case. Progress starts at 1, moves through 5–95 while tasks are
    ''' processed, and is set to 99 while Excel opens.
    ''' </summary>
    Private Sub Generate(ByVal per As Integer, Optional ct As CancellationToken = Nothing, Optional ShPrg As ShowProgress = Nothing)
        Dim a As String = If(_openPeriod Is Nothing, "", _openPeriod.Title)
        Dim filePath As String = GetFilePath(a)
        ' Any earlier report at the target path is removed first. If the delete throws, the user
        ' is told the file cannot be opened and nothing is generated.
        If File.Exists(filePath) Then
            Try
                File.Delete(filePath)
            Catch
                MsgBox(String.Format(My.Resources.messages.OF_CanNotOpenFile, filePath), vbExclamation, My.Resources.messages.OF_CanNotOpenFile_title)
                Exit Sub
            End Try
        End If
        ' When a template is configured and exists, it becomes the starting workbook. Otherwise
        ' EPPlus starts a new package for the missing file.
        If _exportSchema.UseTemplate AndAlso
                   System.IO.File.Exists(_exportSchema.TemplatePath) Then
            File.Copy(_exportSchema.TemplatePath, filePath)
        End If
        Dim pb1 As SByte = 0
        Dim pb2 As SByte = 0

        Dim doNotOpenFile As Boolean = False

        Dim ff As Boolean = ShPrg IsNot Nothing

        Using excPackage As New ExcelPackage(New System.IO.FileInfo(filePath))
            Try
                If _exportSchema.Fields Is Nothing Then
                    MsgBox(My.Resources.messages.ReportFewFields, vbOKOnly)
                    Exit Sub
                End If

                ' The worksheet is reused and cleared if it exists, otherwise it is added. If that
                ' throws, the same lookup is tried once more.
                Try
                    If excPackage.Workbook.Worksheets.Any(Function(q) q.Name = _workSheetName) Then
                        _worksheet = excPackage.Workbook.Worksheets(_workSheetName)
                        _worksheet.Cells.Clear()
                    Else
                        _worksheet = excPackage.Workbook.Worksheets.Add(_workSheetName)
                    End If
                Catch ex As Exception
                    If excPackage.Workbook.Worksheets.Any(Function(q) q.Name = _workSheetName) Then
                        _worksheet = excPackage.Workbook.Worksheets(_workSheetName)
                        _worksheet.Cells.Clear()
                    Else
                        _worksheet = excPackage.Workbook.Worksheets.Add(_workSheetName)
                    End If
                End Try

                Dim myGPer As GanttPeriod
                ' When timescaled data is off, an empty GanttPeriod is used, and _insertPeriod
                ' keeps whatever value it already had.
                If _exportSchema.TimescaledDataPart.ShowTsd Then
                    myGPer = New GanttPeriod(pj.ProjectStart, pj.ProjectFinish, _exportSchema.TimescaledDataPart, _openPeriod)
                    _insertPeriod = True
                Else
                    myGPer = New GanttPeriod
                End If

                If ff Then
                    ct.ThrowIfCancellationRequested()
                    If _openPeriod IsNot Nothing Then
                        ShPrg.pjIndex = Int(_openPeriod.StartDate.ToOADate)
                    End If
                    ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_Start, 1)
                    System.Windows.Forms.Application.DoEvents()
                End If

                ' и координаты
                ' написали шапку
                InitFiels()
                InsertTitleInfo()
                InsertHeader(_insertPeriod)

                ' Gives the period list at least one entry, a MinValue/MinValue pair, when no
                ' timescaled periods were built.
                If myGPer.Count = 0 Then
                    myGPer.Items.Add(Date.MinValue, Date.MinValue)
                End If

                Dim currentLevel As Integer = -1 'текущий уровень в глубину
                Dim firstLevel As Integer = -1
                Dim l As Integer

                Dim countList As Integer = _exportedTasks.Count

                ' _coorsStart marks where task rows begin. Every named range below runs from it
                ' down to _coors.y - 1, the last written row.
                _coorsStart = CType(_coors, Coordinates)
                For i = 0 To countList - 1
                    Dim tsk As Microsoft.Office.Interop.MSProject.Task = _exportedTasks(i)
                    ' Per-task caches are cleared so data from the previous task is not reused.
                    If CachedAsnTSD IsNot Nothing Then CachedAsnTSD.Clear()

                    If tsk.OutlineLevel = 0 Then Continue For

                    ' Levels are shifted by the first exported task's level. Example: the first
                    ' task has OutlineLevel 2, so firstLevel = 1; a later task with OutlineLevel 3
                    ' gets l = 1. With _levelHierarchy 3, only l = 0..2 is written.
                    l = tsk.OutlineLevel - 1

                    If firstLevel = -1 Then firstLevel = l
                    If firstLevel > 0 Then l = l - firstLevel
                    If l < 0 OrElse l > _levelHierarchy - 1 Then Continue For

                    ' InsertTask receives the previous row's level, which is -1 for the first
                    ' task.
                    InsertTask(tsk, l, currentLevel)
                    currentLevel = l

                    ' After the task cell is written, the field output is skipped unless one of
                    ' these holds: the task is a non-summary task within the depth, it is a
                    ' summary task exactly at the depth, or no exported task is deeper and
                    ' SubProjectReadOnly is empty.
                    If (Not ((Not tsk.Summary And tsk.OutlineLevel - 1 < _levelHierarchy) Or (tsk.Summary And tsk.OutlineLevel = _levelHierarchy))) _
                    AndAlso Not (_exportedTasks.Where(Function(item As Microsoft.Office.Interop.MSProject.Task) item.OutlineLevel > tsk.OutlineLevel).Count <= 0 _
                    AndAlso String.IsNullOrEmpty(tsk.SubProjectReadOnly)) Then Continue For

                    ' Scans the level columns of the current row from the deepest one back. The
                    ' first non-empty value is copied into the title column just past them, and
                    ' empty cells on the way are set to an empty string.
                    _resourceInsertX = _coors.x + 1

                    ' Выводим заголовок
                    For xi As Integer = _coorsStart.x + _levelHierarchy To _coorsStart.x Step -1
                        Dim s As Object = _worksheet.Cells(CInt(_coors.y), xi).Value
                        If s IsNot Nothing Then
                            _worksheet.Cells(CInt(_coors.y), _coorsStart.x + _levelHierarchy + IIf(_isResInsert, 1, 0)).Value = s
                            Exit For
                        Else
                            _worksheet.Cells(CInt(_coors.y), xi).Value = String.Empty
                        End If
                    Next

                    ' Moves the cursor past the level and title block. For example, with
                    ' _levelHierarchy 3 and no resource column, it moves to _coorsStart.x + 8.
                    _coors.x = _coorsStart.x + 2 * _levelHierarchy + 2 + IIf(_isResInsert, 1, 0)

                    ' Выводим наименование задачи
                    InsertFields(tsk, i, myGPer)
                    If _gp_RequiredByBsselines IsNot Nothing Then _gp_RequiredByBsselines.Clear()
                    _coors.x = _coorsStart.x

                    ' Worked example: i = 10 and countList = 40 give pb1 = 5 + 900 \ 40 = 27. pb2
                    ' holds the highest value sent so far, so the bar never moves backwards.
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.strings.ReportProgress, i, countList))
                    If ff Then
                        ct.ThrowIfCancellationRequested()
                        pb1 = CSByte(5 + (90 * i \ countList))
                        If pb1 >= pb2 Then
                            pb2 = pb1
                            ShPrg.ProgressChanged(My.Resources.DALREBEXLoc_strings.DALREBEX_Main_ShowProgress_TaskProc, pb1)
                        End If
                    End If
                    System.Windows.Forms.Application.DoEvents()
                Next
                ' If the cursor row never advanced, no task row was written. In that case the file
                ' is not opened and the method returns.
                If _coorsStart.y = _coors.y Then
                    MsgBox(My.Resources.strings.EXCEL_EpReport_NoTasksToShow, MsgBoxStyle.Information, "!")
                    doNotOpenFile = True
                    excPackage.Dispose()
                    Exit Sub
                End If

                ' FieldsStartY is the number of level/title columns. For example, with
                ' _levelHierarchy 3 and a resource column it is 7, and each of these columns gets
                ' width 30.
                Dim FieldsStartY = 2 * _levelHierarchy + IIf(_isResInsert, 1, 0)

                ' Именованный диапазон для задач
                For levelCount As Object = 1 To FieldsStartY Step 1
                    Dim column As Object = _coorsStart.x + levelCount - 1
                    _worksheet.Column(column).Width = 30
                    ' Columns past the level count are named TID_lvl_n with no style. The first
                    ' ones get the task-level names with the Task style.
                    If levelCount > _levelHierarchy + IIf(_isResInsert, 1, 0) Then
                        _namedRangeList.Add(New EpNamedRange(String.Format("{0}_{1}", "TID_lvl", levelCount), EpStyle.None, _coorsStart.y, column, _coors.y - 1, column))
                    Else
                        _namedRangeList.Add(New EpNamedRange(String.Format("{0}_{1}", My.Resources.strings.EXCEL_EpReport_NR_TaskLevel, levelCount), EpStyle.Task, _coorsStart.y, column, _coors.y - 1, column))
                    End If
                Next

                ' Всего задач
                _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_NR_Tasks, EpStyle.Task, _coorsStart.y, FieldsStartY + 2, _coors.y - 1, FieldsStartY + 2))
                ' Несохраненные зависимости
                _namedRangeList.Add(New EpNamedRange("NodeDep", EpStyle.None, _coorsStart.y, FieldsStartY + 3, _coors.y - 1, FieldsStartY + 3))

                ' Именованные диапазоны для полей задания
                Dim LevelFields As Integer = 0
                ' The first field lands at column FieldsStartY + 4. Each accumulative field takes
                ' one more column for its "Accum" range, and LevelFields shifts later fields
                ' right. The loop stops early once eachField passes _fieldsCount - LevelFields.
                For eachField = 1 To _fieldsCount
                    If eachField > _fieldsCount - LevelFields Then Exit For
                    Dim fd As FieldDesc = _fields(eachField - 1)
                    Dim column = FieldsStartY + 3 + eachField + LevelFields
                    ' Fields marked ForResource get their range name prefixed with "Res".
                    Dim fDName As Object = IIf(fd.ForResource, String.Format("Res{0}", fd.Name), fd.Name)
                    _namedRangeList.Add(New EpNamedRange(CStr(fDName), EpStyle.None, _coorsStart.y, column, _coors.y - 1, column, fd))
                    If fd.Accumulative Then
                        LevelFields += 1
                        _namedRangeList.Add(New EpNamedRange(String.Format("{0}{1}", fDName, "Accum"), EpStyle.None, _coorsStart.y, column + 1, _coors.y - 1, column + 1, fd))
                    End If
                Next

                ' Именованные диапазоны для ресурсов
                Dim FieldsStartX As Object = FieldsStartY + _fieldsCount
                ' Offset of the period columns. It is 1 when a resource column comes first, and 2
                ' more when period start/finish are shown. For example, with both, the resource is
                ' at FieldsStartX + 4, start at +5, finish at +6, and the table's right edge at
                ' FieldsStartX + 6.
                Dim PeriodIsInsertedIn1stResColumn As Object = IIf(_isResInsert, 1, 0)
                If _isResInsert Then _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_CH_Resource, EpStyle.None, _coorsStart.y, FieldsStartX + 4, _coors.y - 1, FieldsStartX + 4))
                If _exportSchema.TimescaledDataPart.ShowTsd Then
                    _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_CH_PeriodStart.Replace(" ", ""), EpStyle.DateCell, _coorsStart.y, FieldsStartX + 4 + PeriodIsInsertedIn1stResColumn, _coors.y - 1, FieldsStartX + 4 + PeriodIsInsertedIn1stResColumn))
                    _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_CH_PeriodFinish.Replace(" ", ""), EpStyle.DateCell, _coorsStart.y, FieldsStartX + 5 + PeriodIsInsertedIn1stResColumn, _coors.y - 1, FieldsStartX + 5 + PeriodIsInsertedIn1stResColumn))
                    PeriodIsInsertedIn1stResColumn += 2
                End If

                ' Именованный диапазон для всей таблицы
                ' Левая верхняя ячейка таблицы - ячейка-заголовок, потому left - coorStart - x и top - coorstart - y - 1
                ' В one можно смело заносить выводимые данные (до этого момента были только задания), нижняя правая ячейка таблицы - это последняя запись, потому right - coors - x - 1; bottom - coors - y - 1
                _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_NR_DataTable, EpStyle.None, _coorsStart.y - 1, _coorsStart.x, _coors.y - 1, FieldsStartX + 3 + PeriodIsInsertedIn1stResColumn))

                ' The collected ranges are written into the workbook before saving, so the saved
                ' file contains them.
                AddNamedRanges(excPackage.Workbook)

                excPackage.Save()
            Catch oce As OperationCanceledException
                Throw New OperationCanceledException(ct)
            Catch ex As Exception
                Misc.ShowExtError("", ex.ToString)
                excPackage.Dispose()
                Exit Sub
            End Try
        End Using

        If Not doNotOpenFile Then
            Try

                DALREBEX_Main.ShowProgress(My.Resources.strings.ReportProgress_EpReport_ExcelOpenning)
                If ff Then
                    ct.ThrowIfCancellationRequested()
                    ShPrg.ProgressChanged(My.Resources.strings.ReportProgress_EpReport_ExcelOpenning, 99)
                End If

                System.Windows.Forms.Application.DoEvents()

                ' Excel is started late-bound and the saved file is opened in it. Each open
                ' workbook is refreshed, then recalculated: pending async queries are awaited
                ' before and after a full rebuild.
                Dim xlApp As Microsoft.Office.Interop.Excel.Application = CType(CreateObject("Excel.Application"), Microsoft.Office.Interop.Excel.Application)

                If xlApp IsNot Nothing Then
                    xlApp.Workbooks.Open(filePath)
                End If

                If xlApp.Workbooks.Count > 0 Then
                    xlApp.Visible = True
                    For Each el In xlApp.Workbooks
                        el.RefreshAll
                        xlApp.CalculateUntilAsyncQueriesDone()
                        xlApp.CalculateFullRebuild()
                        xlApp.CalculateUntilAsyncQueriesDone()
                    Next
                End If

                ' Only the reference is dropped. The Excel window stays open for the user.
                xlApp = Nothing

                DALREBEX_Main.ShowProgress("OK")

                System.Windows.Forms.Application.DoEvents()
            Catch oce As OperationCanceledException
                Throw New OperationCanceledException(ct)

            Catch ex As Exception
                ' Failures while opening Excel are shown as a warning. The report file itself has
                ' already been saved.
                MessageBox.Show(String.Format(My.Resources.messages.SaveAsExcelXML_NotOpen, Path.GetFileName(filePath)), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Probes domain-level isolated storage. If that throws, it builds evidence with the MyComputer
    ''' zone and assigns it through reflection to the AppDomain's non-public _SecurityIdentity
    ''' field.
    ''' </summary>
    Public Shared Sub FixAppDomain()

        Dim temp = GetDomain()
        Dim domainEvidence = temp.Evidence
        With domainEvidence

            Try
                System.IO.IsolatedStorage.IsolatedStorageFile.GetUserStoreForDomain()
            Catch

                Dim hostEvidence As New Security.Policy.Evidence()
                hostEvidence.AddHostEvidence(New Security.Policy.Zone(Security.SecurityZone.MyComputer))
                Dim domain As AppDomain = GetDomain()
                domain.GetType.GetField("_SecurityIdentity", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(domain, hostEvidence)

            End Try

        End With
    End Sub

End Class
