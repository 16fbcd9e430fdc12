' Imports the edited Excel sheet back into the MS Project plan. UpdateMPP runs a fixed sequence:
' it builds the field and key lookups, adds tasks for sheet rows whose keys are not yet in the
' project, optionally inserts detail tasks under existing ones, and then loads field values. Rows
' are matched to project tasks by their key-column values. ImportTaskField writes single cells,
' converting dates and durations and skipping writes that would not change the stored value.
' Detail insertion reads the schema XML and walks the sheet's name ranges, collecting each created
' task with its leading-space count in _spaceCountList, which SetDetOutline turns into outline
' levels and then empties.
Imports MSProject = Microsoft.Office.Interop.MSProject

Partial Friend Class LoadFromExcelXML
    Inherits System.Windows.Forms.Form

#Region "Define Variables"
#End Region

    ''' <summary>
    ''' Returns the inclusive end of a span of val units starting at d, which is why a day is taken
    ''' off at the end. Days with val 3 from 1 March give 3 March, weeks with val 2 give d plus 13
    ''' days, and months with val 1 from 1 March give 31 March. Any other timescale unit returns d
    ''' unchanged.
    ''' </summary>
    Private Function addToDate(d As DateTime, val As Integer, dimension As Microsoft.Office.Interop.MSProject.PjTimescaleUnit) As DateTime
        Dim res As DateTime = d
        Select Case dimension
            Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays
                res = d.AddDays(val).AddDays(-1)
            Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleWeeks
                res = d.AddDays(val * 7).AddDays(-1)
            Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleMonths
                res = d.AddMonths(val).AddDays(-1)
        End Select
        Return res
    End Function

    ''' <summary>
    ''' Returns t for ordinary tasks, but a summary task only when the behaviour setting equals the
    ''' EXCEL_LOAD resource string; otherwise the result is Nothing.
    ''' </summary>
    Private Function getTaskForLoad(t As MSProject.Task, summaryRowsBehavior As String) As MSProject.Task
        Dim res As MSProject.Task = Nothing
        If t.Summary Then
            If summaryRowsBehavior = My.Resources.strings.EXCEL_LOAD Then
                res = t
            End If
        Else
            res = t
        End If
        Return res
    End Function
    ''' <summary>
    ''' Writes one sheet value into one task field and ignores a Nothing task. Date-like and
    ''' duration-like columns are converted and written only when the stored value would really
    ''' change, so round-tripping an unedited sheet causes no extra updates.
    ''' </summary>
    Private Sub ImportTaskField(task As MSProject.Task, fName As String, value As Object)
        If Not task Is Nothing Then
            Dim key = String.Empty

            ' TryGetValue leaves key as Nothing when the schema has no alias for fName, and the
            ' next check then falls back to the raw column name.
            _fieldSchemaDictionary.TryGetValue(fName, key)

            If key Is Nothing Then
                key = fName
            End If

            ' The resolved name must exist in _fieldsDictionary; a missing entry raises
            ' KeyNotFoundException, which escapes this method.
            Dim taskField = _fieldsDictionary(key)
            Dim fType As String = taskField

            ' Dispatches on the field constant rendered as text: the first listed constant goes to
            ' AddNoteToTask and the second to addHyperlinkToTask. Every other field takes the
            ' name-based conversion path below.
            Select Case fType
                Case CStr(188743774)
                    AddNoteToTask(task, value)
                Case CStr(188743902)
                    addHyperlinkToTask(value.ToString, task, taskField)
                Case Else

                    'Если вдруг передали поле типа дата, то его нужно привести к соответствующему
                    'точному времени, например, 26.05.2019 19:00 (Иначе одни и те же, в сущности,
                    'дата и время могут трактоваться приложением проекта как разные из-за
                    'разных млсекунд, например)
                    fName = fName.ToUpper
                    ' The uppercased column name is matched by substring against the date, finish
                    ' and start resource words, so any column containing one of them takes the
                    ' date path.
                    If fName.IndexOf(My.Resources.strings.FName_Date.ToUpper, StringComparison.Ordinal) >= 0 Or fName.IndexOf(My.Resources.strings.FName_Finish.ToUpper, StringComparison.Ordinal) >= 0 _
                        Or fName.IndexOf(My.Resources.strings.FName_Start.ToUpper, StringComparison.Ordinal) >= 0 Then
                        Dim isDate As Boolean = True
                        Dim newDate As New DateTime
                        ' Text dates are tried first; if that fails the value is read as an OLE
                        ' Automation serial number, the form Excel stores dates in, and a failure
                        ' there leaves the field untouched.
                        If Not DateTime.TryParse(value, newDate) Then
                            Try
                                newDate = CDate(Date.FromOADate(value))
                            Catch
                                isDate = False
                            End Try
                        End If
                        If isDate Then
                            ' Finish fields of summary tasks are never written by this path.
                            If Not (task.Summary AndAlso fName.IndexOf(My.Resources.strings.FName_Finish.ToUpper, StringComparison.Ordinal) >= 0) Then
                                Dim taskOldVal = TaskHelper.GetFieldValue(task, key)
                                'Дата может обрезаться, поэтому отдельное сравнение с датой
                                If newDate.Date = newDate Then
                                    ' When the old value is not a DateTime, the new date is
                                    ' written without comparison.
                                    If TypeOf taskOldVal Is DateTime Then
                                        If (CDate(taskOldVal)).Date <> newDate Then
                                            TaskHelper.SetFieldValue(task, key, newDate)
                                        End If
                                    Else
                                        TaskHelper.SetFieldValue(task, key, newDate)
                                    End If
                                Else
                                    ' A value with a time part must match the stored DateTime
                                    ' exactly, to the tick, for the write to be skipped.
                                    If TypeOf taskOldVal Is DateTime Then
                                        If (CDate(taskOldVal)) <> newDate Then
                                            TaskHelper.SetFieldValue(task, key, newDate)
                                        End If
                                    Else
                                        TaskHelper.SetFieldValue(task, key, newDate)
                                    End If
                                End If
                            End If
                        End If
                        'Если тип колонки в excel длительности, то у нас дробное число
                        'При просмотре в MS Project значение приходит в формате, например, 4к или 5ч
                        'Однако, после обновления и проверке на обновление, это приводит к лишнему обновлению
                        'Дело в том, что при экспорте, в лист проставляется значение длительности
                        'TaskHelper.GetFieldString. При редактировании - это значение приходит в тот же эксел лист
                        'Однако, при сохранении значения из TaskHelper.GetFieldString в проект, сохраняется НЕ
                        'точно такое же значение, а округлённое.
                    ElseIf fName.IndexOf(My.Resources.strings.FName_Duration.ToUpper, StringComparison.Ordinal) >= 0 Then
                        Dim projCurronalValue = TaskHelper.GetFieldValue(task, key)
                        Dim lastDoubleValue As Double
                        ' Minutes in one working day of the owning project; the sheet value is
                        ' treated as days. With 8 hours per day, a cell of 2.5 becomes 2.5 * 480 =
                        ' 1200 minutes.
                        Dim oneHorCountInMin As Double = 60 * CType(task.Parent, MSProject.Project).HoursPerDay
                        ' Text that Misc.ConverStrToDouble cannot parse leaves the duration
                        ' unchanged.
                        If Misc.ConverStrToDouble(value, lastDoubleValue) Then
                            ' Summary durations are not written, and an equal stored minute value
                            ' is left alone to avoid the extra update described above.
                            If (Not task.Summary) AndAlso (Not (projCurronalValue = lastDoubleValue * oneHorCountInMin)) Then
                                TaskHelper.SetFieldValue(task, key, lastDoubleValue * oneHorCountInMin)
                            End If
                        End If
                    Else
                        ' Other fields receive the raw sheet value through
                        ' TaskHelper.SetFieldValue, with no conversion and no change check.
                        TaskHelper.SetFieldValue(task, key, value)
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' FindProjectAndUpdate runs before the dialog reports OK, so the caller sees OK only after the
    ''' import attempt has finished.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        FindProjectAndUpdate()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the import steps in a fixed order. AddNewTasks reads _keyFields and _mppKeys filled by
    ''' the preceding calls, and the tasks it and Detalisation create already exist when
    ''' FillKeysDictionary and LoadData run.
    ''' </summary>
    Private Sub UpdateMPP(Optional project As MSProject.Project = Nothing)

        ' Both before-change flags are cleared for the whole import and set back afterwards.
        DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        DALREBEX_Handlers.ResBeforeChangeEventAllow = False

        ' Any exception stops the remaining steps and is only logged with its message; because the
        ' catch swallows it, the flags below are restored in every case.
        Try

            FillFieldsDictionary()
            FillKeyFieldsList()
            FillMPPKeys()
            AddNewTasks()
            Detalisation()
            FillKeysDictionary()
            LoadData() 'Не передаём pro, так как это обрабатывается только в ExportToMPP
        Catch ex As Exception
            _logger.Log(New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, ex.Message), _modName)
        End Try

        DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        DALREBEX_Handlers.ResBeforeChangeEventAllow = True

    End Sub

    ''' <summary>
    ''' Strips the leading run of the two characters built below from the ByRef name and returns how
    ''' many were removed, which callers use as the indentation depth. A name with two such leading
    ''' characters followed by Foo becomes Foo, and the result is 2. Only the start of the string is
    ''' touched.
    ''' </summary>
    Private Function removeSpaces(ByRef taskName As String) As Integer
        ' Each character is built from a UTF-16 little-endian byte pair and placed inside a regex
        ' character class anchored at the start of the string.
        Dim spRgex1 = System.Text.Encoding.Unicode.GetString({32, 0})
        Dim spRgex2 = System.Text.Encoding.Unicode.GetString({160, 0})

        Dim spRgex = "^[" & spRgex1 & spRgex2 & "]+"

        ' The match is read before the replace so its length reflects the original prefix; no
        ' match gives an empty value and a result of 0.
        Dim spStr = System.Text.RegularExpressions.Regex.Match(taskName, spRgex).Value
        taskName = System.Text.RegularExpressions.Regex.Replace(taskName, spRgex, "")
        removeSpaces = spStr.Length
    End Function

    ''' <summary>
    ''' Converts the indent counts in _spaceCountList into outline levels below a parent at
    ''' parentTaskOutline. The first task goes one level below the parent. A larger indent than the
    ''' previous row goes exactly one level deeper, whatever the difference. A smaller indent
    ''' returns to the depth of the first recorded width wider than it, never above the base level.
    ''' An equal indent keeps the level.
    ''' </summary>
    Private Sub SetDetOutline(parentTaskOutline As Integer)
        Dim tList As New List(Of KeyValuePair(Of MSProject.Task, Integer))
        ' Holds, for each depth below the base, the indent width first seen at that depth; index 0
        ' is the base depth.
        Dim outlSpacesCount As New List(Of Integer)
        Dim normalParentTaskOutline = parentTaskOutline + 1
        Dim lastOutline = normalParentTaskOutline
        Dim i As Integer = 1
        If _spaceCountList.Count > 0 Then
            tList.Add(New KeyValuePair(Of MSProject.Task, Integer)(_spaceCountList(0).Key, lastOutline))
            outlSpacesCount.Add(_spaceCountList(0).Value)
        End If
        While i <= _spaceCountList.Count - 1
            If _spaceCountList(i).Value > _spaceCountList(i - 1).Value Then
                lastOutline = lastOutline + 1
                ' A width is recorded only when the level goes deeper than any recorded so far, so
                ' a different width met later at a known depth does not replace it.
                If lastOutline > normalParentTaskOutline + outlSpacesCount.Count - 1 Then
                    outlSpacesCount.Add(_spaceCountList(i).Value)
                End If
            ElseIf _spaceCountList(i).Value < _spaceCountList(i - 1).Value Then
                ' With parent level 2 and indents 0, 2, 4, 2, 0, the first three rows get levels
                ' 3, 4 and 5, with widths 0, 2 and 4 recorded. Indent 2 first fits below width 4
                ' at index 2, giving 3 + 2 - 1 = 4, and indent 0 fits below width 2 at index 1,
                ' giving 3.
                For Each countVal In outlSpacesCount
                    If _spaceCountList(i).Value < countVal Then
                        lastOutline = normalParentTaskOutline + outlSpacesCount.IndexOf(countVal) - 1
                        If lastOutline < normalParentTaskOutline Then
                            lastOutline = normalParentTaskOutline
                            Exit For
                        Else
                            Exit For
                        End If
                    End If
                Next
            End If
            tList.Add(New KeyValuePair(Of MSProject.Task, Integer)(_spaceCountList(i).Key, lastOutline))
            i += 1
        End While
        ' Levels are applied only after the whole list is computed, in insertion order.
        For Each kvp In tList
            kvp.Key.OutlineLevel = kvp.Value
        Next
        ' Emptying the list lets the next anchor's detail tasks start a fresh run.
        _spaceCountList.Clear()
    End Sub

    ''' <summary>
    ''' Reads the detailing options for the selected schema from xschema and runs fixed or free
    ''' detailing. A missing schema, Task entity or Detalisation element, a false Show value or an
    ''' unknown Type does nothing.
    ''' </summary>
    Private Sub Detalisation()
        'Достаём освновные параметры детализации
        Dim selSchema = xschema.DocumentElement.SelectSingleNode(String.Format("Schema[@ID={0}]", ExchangeSchema.XPathLiteral(SchemaName.Text)))
        Dim schemaEntity As Xml.XmlNode
        Dim detelement As Xml.XmlNode = Nothing
        Dim detType As String = String.Empty
        Dim detShow As Boolean = False
        Dim detByWBS As Boolean = False
        If Not selSchema Is Nothing Then
            schemaEntity = selSchema.SelectSingleNode("Entity[@type='Task']")
            If Not schemaEntity Is Nothing Then
                detelement = schemaEntity.SelectSingleNode("Detalisation")
                If Not detelement Is Nothing Then
                    Dim detTypeElement = detelement.SelectSingleNode("Type")
                    Dim detShowElement = detelement.SelectSingleNode("Show")
                    If Not detShowElement Is Nothing Then
                        ' Show text goes through VB's string-to-Boolean conversion, so text that
                        ' is neither a Boolean literal nor a number throws, and UpdateMPP logs the
                        ' exception.
                        detShow = detShowElement.InnerText
                    End If
                    If Not detTypeElement Is Nothing Then
                        detType = detTypeElement.InnerText
                    End If
                End If
                Dim detByWBSOptions = schemaEntity.SelectSingleNode("ByWBSOptions")
                If Not detByWBSOptions Is Nothing Then
                    Dim detByWBSFormulaElement = detByWBSOptions.SelectSingleNode("FormNameFormula")
                    ' Summary tasks may take detail tasks only when ByWBSOptions carries a
                    ' non-empty FormNameFormula.
                    detByWBS = (Not detByWBSFormulaElement Is Nothing AndAlso Not String.IsNullOrEmpty(detByWBSFormulaElement.InnerText))
                End If
            End If
            If detShow Then
                ' Type text is compared case-sensitively with Fixed and Free.
                Select Case detType
                    Case "Fixed"
                        FixedDetalisation(detByWBS)
                    Case "Free"
                        FreeDetalisation(detByWBS)
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inserts the names from the new-task-names range as detail tasks under one anchor task: the
    ''' nearest task row above that range inside the task names range. A name is reused if a task
    ''' with that name already sits under the expected parent; otherwise it is created right after
    ''' the previous one. Key fields are then copied from its sheet row, and outline levels are
    ''' fixed at the end.
    ''' </summary>
    Private Sub FixedDetalisation(Optional byWBS As Boolean = False)
        If Not (_newTaskNamesRange Is Nothing Or _taskNamesLocalRange Is Nothing Or _excelSheet Is Nothing) Then
            ' Sheet coordinates are 1-based, while Worksheet.Rows and GetTaskFromActiveProj take
            ' 0-based indices, hence the repeated minus one.
            Dim newNamesCoords = _excelSheet.Cells.GetCell(_newTaskNamesRange.TopPart.SheetName, _newTaskNamesRange.TopPart.TopLeft)
            Dim taskNamesCoords = _excelSheet.Cells.GetCell(_taskNamesLocalRange.TopPart.SheetName, _taskNamesLocalRange.TopPart.TopLeft)
            Dim mpp = PPInterop.application.ActiveProject

            Dim curentTask As MSProject.Task
            Dim lastTask As MSProject.Task = Nothing
            Dim normalParentTaskID As Integer

            ' Scans upward from the row just above the new-names block and stops at the first row
            ' inside the task names range; that row's key values pick the anchor task. If no row
            ' qualifies or no task matches, curentTask stays Nothing and the method returns.
            For i = newNamesCoords.Coors.y - 1 To taskNamesCoords.Coors.y Step -1
                If _taskNamesLocalRange.Belongs(_excelSheet.Name, New ExcelDocument.Coordinates(newNamesCoords.Coors.x, i)) Then
                    curentTask = GetTaskFromActiveProj(i - 1)
                    Exit For
                End If
            Next

            If curentTask Is Nothing Then Exit Sub
            ' A task that is itself an inserted subproject cannot take detail tasks; this is
            ' logged with its name and nothing is inserted.
            If curentTask.Subproject <> "" Then
                Dim msg = String.Format(My.Resources.strings.Excel_SubprojectTaskDetError, curentTask.Name)
                Dim errRecord As New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, msg)
                _logger.Log(errRecord, _modName)
                Exit Sub
            Else
                ' When the anchor belongs to a project other than the active file, inserts go to
                ' the subproject whose source project matches the anchor's parent. The anchor is
                ' then swapped for the same task, matched by Guid, inside that project.
                If curentTask.Project.ToUpper <> IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name).ToUpper Then
                    For Each subproject As MSProject.Subproject In PPInterop.application.ActiveProject.Subprojects
                        If Not curentTask.Parent Is Nothing AndAlso subproject.SourceProject.Name = curentTask.Parent.Name Then
                            mpp = subproject.SourceProject
                        End If
                    Next
                    For Each t As MSProject.Task In mpp.Tasks
                        If curentTask.Guid = t.Guid Then
                            curentTask = t
                            Exit For
                        End If
                    Next
                End If
            End If


            Dim fieldHierarchyPrevString As String
            ' A summary anchor is detailed only in by-WBS mode.
            If Not (curentTask.Summary AndAlso Not byWBS) Then
                Dim newLeftField As MSProject.PjField
                Dim detFieldString = String.Empty
                ' cfPosition names a task field whose anchor value is copied onto each newly
                ' created detail task; an empty setting skips the copy.
                Dim fieldVal = SM.settingsStoreManager.GetItem("cfPosition")
                If Not String.IsNullOrEmpty(fieldVal) Then
                    newLeftField = PPInterop.application.FieldNameToFieldConstant(fieldVal, MSProject.PjFieldType.pjTask)
                    detFieldString = curentTask.GetField(newLeftField)
                End If
                normalParentTaskID = curentTask.ID
                fieldHierarchyPrevString = String.Empty
                For Each prevCell As ExcelDocument.XCell In _excelSheet.Cells.GetCells(_newTaskNamesRange)
                    Dim taskNameValue As Object = Worksheet.Rows(prevCell.Coors.y - 1).Cells(prevCell.Coors.x - 1).Value
                    If taskNameValue <> "" And Not taskNameValue Is Nothing Then
                        Dim mVal As String = taskNameValue
                        ' The leading-space count becomes the indent used for choosing the
                        ' expected parent and, later, the outline level.
                        Dim outlCount = removeSpaces(mVal)
                        taskNameValue = mVal

                        Dim parentTaskFinded As Boolean = False

                        For Each t As MSProject.Task In PPInterop.application.ActiveProject.Tasks
                            If t Is Nothing Then Continue For
                            If t.Name = taskNameValue Then
                                ' An existing task with the same name is reused when its outline
                                ' parent is the anchor (at indent 0) or the last reused indent-0
                                ' name (when indented), so re-importing the sheet does not
                                ' duplicate those tasks.
                                If (outlCount = 0 AndAlso t.OutlineParent.Name = curentTask.Name) OrElse (outlCount > 0 AndAlso t.OutlineParent.Name = fieldHierarchyPrevString) Then
                                    If outlCount = 0 Then
                                        fieldHierarchyPrevString = taskNameValue
                                    End If
                                    'Если задача не дочерняя от родительской - пропускаем
                                    If outlCount > 0 And t.OutlineParent.Name <> fieldHierarchyPrevString Then Exit For
                                    normalParentTaskID = t.ID
                                    lastTask = t
                                    parentTaskFinded = True
                                    Exit For
                                End If
                            End If

                        Next

                        If Not parentTaskFinded Then
                            ' Tasks.Add inserts at position normalParentTaskID + 1, directly after
                            ' the previously reused or created task, which keeps the sheet order.
                            lastTask = mpp.Tasks.Add(taskNameValue.ToString, normalParentTaskID + 1)
                            normalParentTaskID = lastTask.ID
                            If Not String.IsNullOrEmpty(detFieldString) Then lastTask.SetField(newLeftField, detFieldString)
                            ' Only created tasks are queued for SetDetOutline; reused ones keep
                            ' their current level.
                            _spaceCountList.Add(New KeyValuePair(Of MSProject.Task, Integer)(lastTask, outlCount))

                            ' A task created inside a subproject is looked up again by Guid in the
                            ' active project's task list, and its key fields are written through
                            ' that instance.
                            If curentTask.Project.ToUpper <> IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name).ToUpper Then
                                For Each t As MSProject.Task In PPInterop.application.ActiveProject.Tasks
                                    If lastTask.Guid = t.Guid Then
                                        lastTask = t
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                        ' Key fields from the task's sheet row are written for reused and created
                        ' tasks alike, so the task's keys match that row.
                        WriteTaskKeyFields(prevCell.Coors.y - 1, lastTask)
                    End If
                Next
                ' Outline levels are set relative to the anchor's level once all names are placed.
                If _spaceCountList.Count > 0 Then SetDetOutline(curentTask.OutlineLevel)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates a task at the end of the active project for each sheet row whose key is not yet in
    ''' the project. Each such key is collected in _newTaskKeys, and Flag2 is set on each new task.
    ''' </summary>
    Private Sub AddNewTasks()
        _newTaskKeys.Clear()
        ' When the first key field is the unique ID, no rows are added here.
        If _keyFields(0) = MSProject.PjField.pjTaskUniqueID Then Exit Sub

        If (_syncCodeNamedRange Is Nothing Or _taskNamesLocalRange Is Nothing) Then Exit Sub

        Dim taskNamesCoords = _taskNamesLocalRange.TopPart.TopLeft
        Dim taskName As String
        Dim newTask As MSProject.Task

        ' Rows run from the top of the task names range to the last sheet row; strInd is the
        ' 0-based row index.
        For r = taskNamesCoords.y To Worksheet.RowCount
            Dim strInd As Integer = r - 1
            Dim newTaskKey = KeyFromCells(strInd, _keyColumns.Areas)
            ' Rows with an empty key or the project summary task's key are skipped, as are keys
            ' already listed in _mppKeys.
            If keyEmpty(newTaskKey) Or IsProjSumTaskKey(newTaskKey) Then Continue For
            If _mppKeys.Contains(newTaskKey) Then Continue For


            taskName = Worksheet.Rows(strInd).Cells(taskNamesCoords.x - 1).Value
            ' A row that has a key but no name creates nothing.
            If taskName Is Nothing Or taskName = "" Then
                Continue For
            End If

            newTask = PPInterop.application.ActiveProject.Tasks.Add(taskName)
            ' Key fields are written at once, so the new task matches its row in the later steps.
            WriteTaskKeyFieldsFromCells(strInd, newTask)
            _newTaskKeys.Add(newTaskKey)
            newTask.Flag2 = True
        Next

    End Sub

    ''' <summary>
    ''' Works like FixedDetalisation, but over the whole task names column. Each row inside the task
    ''' names range becomes the current anchor, and each following row outside it is a detail name
    ''' inserted under that anchor until the next anchor row. An anchor must be matched by key, must
    ''' not be a subproject row, and must be non-summary unless in by-WBS mode. Rows after an anchor
    ''' that fails these checks are ignored, and no cfPosition field is copied.
    ''' </summary>
    Private Sub FreeDetalisation(Optional byWBS As Boolean = False)
        If Not (Not _newTaskNamesRange Is Nothing Or _taskNamesLocalRange Is Nothing) Then
            Dim taskName As String
            Dim curentTask As MSProject.Task = Nothing, lastTask As MSProject.Task = Nothing
            Dim parentTaskFinded As Boolean = False
            Dim normalParentTaskID As Integer
            Dim mpp = PPInterop.application.ActiveProject
            Dim taskNamesCoords = _taskNamesLocalRange.TopPart.TopLeft
            Dim fieldHierarchyPrevString As String = String.Empty
            For r = taskNamesCoords.y To Worksheet.RowCount
                taskName = Worksheet.Rows(r - 1).Cells(taskNamesCoords.x - 1).Value
                If taskName Is Nothing Or taskName = "" Then
                    Continue For
                End If
                If _taskNamesLocalRange.Belongs(_excelSheet.Name, New ExcelDocument.Coordinates(taskNamesCoords.x, r)) Then
                    ' Pending detail tasks belong to the previous anchor, so their outline levels
                    ' are fixed before curentTask is replaced.
                    If _spaceCountList.Count > 0 Then SetDetOutline(curentTask.OutlineLevel)
                    curentTask = GetTaskFromActiveProj(r - 1)

                    If Not (curentTask Is Nothing) AndAlso (Not curentTask.Summary OrElse byWBS) Then
                        If curentTask.Subproject = "" Then
                            ' Subproject tasks are redirected as in FixedDetalisation. For a task
                            ' of the active file, mpp is reset to that file, since an earlier
                            ' anchor may have pointed it to a subproject.
                            If curentTask.Project.ToUpper <> IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name).ToUpper Then
                                For Each subproject As MSProject.Subproject In PPInterop.application.ActiveProject.Subprojects
                                    If subproject.SourceProject.Name = curentTask.Parent.Name Then
                                        mpp = subproject.SourceProject
                                    End If
                                Next
                                For Each t As MSProject.Task In mpp.Tasks
                                    If curentTask.Guid = t.Guid Then
                                        curentTask = t
                                        Exit For
                                    End If
                                Next
                            Else
                                mpp = PPInterop.application.ActiveProject
                            End If
                            normalParentTaskID = curentTask.ID
                            parentTaskFinded = True
                        Else
                            ' A subproject row is logged and disables detailing until the next
                            ' anchor row.
                            parentTaskFinded = False
                            If curentTask.Subproject <> "" Then
                                Dim msg = String.Format(My.Resources.strings.Excel_SubprojectTaskDetError, curentTask.Name)
                                Dim errRecord As New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, msg)
                                _logger.Log(errRecord, _modName)
                            End If
                        End If
                    Else
                        parentTaskFinded = False
                    End If
                Else
                    If parentTaskFinded AndAlso (Not curentTask.Summary OrElse byWBS) Then
                        ' Indent, reuse by name and insertion position follow the same rules as in
                        ' FixedDetalisation.
                        Dim outlCount = removeSpaces(taskName)
                        Dim taskFounded As Boolean = False
                        For Each t As MSProject.Task In PPInterop.application.ActiveProject.Tasks
                            If t Is Nothing Then Continue For
                            If t.Name = taskName Then
                                If (outlCount = 0 AndAlso curentTask.Name = t.OutlineParent.Name) OrElse (outlCount > 0 AndAlso t.OutlineParent.Name = fieldHierarchyPrevString) Then
                                    If outlCount = 0 Then
                                        fieldHierarchyPrevString = taskName
                                    End If
                                    'Если задача не дочерняя от родительской - пропускаем
                                    If outlCount > 0 And t.OutlineParent.Name <> fieldHierarchyPrevString Then Exit For
                                    normalParentTaskID = t.ID
                                    lastTask = t
                                    taskFounded = True
                                    Exit For
                                End If
                            End If
                        Next
                        If Not taskFounded Then
                            lastTask = mpp.Tasks.Add(taskName, normalParentTaskID + 1)
                            _spaceCountList.Add(New KeyValuePair(Of MSProject.Task, Integer)(lastTask, outlCount))
                            normalParentTaskID = lastTask.ID

                            If curentTask.Project.ToUpper <> IO.Path.GetFileNameWithoutExtension(PPInterop.application.ActiveProject.Name).ToUpper Then
                                For Each t As MSProject.Task In PPInterop.application.ActiveProject.Tasks
                                    If lastTask.Guid = t.Guid Then
                                        lastTask = t
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                        WriteTaskKeyFields(r - 1, lastTask)
                    End If
                End If
            Next
            ' The last anchor's detail tasks are outlined after the loop.
            If _spaceCountList.Count > 0 Then SetDetOutline(curentTask.OutlineLevel)
        End If
    End Sub

    ''' <summary>
    ''' Finds the task whose key fields equal the key cell values of the given 0-based sheet row.
    ''' Each cell inside the key column areas is read as a header naming a field through
    ''' _fieldsDictionary, and the same column of the task row supplies that field's value. The
    ''' first task whose GetField text matches every pair is returned, otherwise Nothing. If two
    ''' headers name the same field, Dictionary.Add throws.
    ''' </summary>
    Private Function GetTaskFromActiveProj(taskRowIdx As Integer) As MSProject.Task
        'Создаём словарь ключ-значение из эксель-строк нужного типа (основных ключей)и строки с задаче
        Dim keysValuesFromExcelRow As New Dictionary(Of MSProject.PjField, String)
        For Each area In _keyColumns.Areas
            For rowIndex = area.TopR To area.BottomR
                For columnIndex = area.LeftC To area.RightC
                    Dim excelColumnName As String = Worksheet.Rows(rowIndex).Cells(columnIndex).Value
                    Dim projFieldKey As MSProject.PjField = _fieldsDictionary(excelColumnName)
                    Dim projFieldValue As String = Worksheet.Rows(taskRowIdx).Cells(columnIndex).Value
                    keysValuesFromExcelRow.Add(projFieldKey, projFieldValue)
                Next
            Next
        Next

        'Ищем задачу, ключевые поля которой и значения совпадают с теми, что мы взяли из эксель-строки
        For Each task As MSProject.Task In PPInterop.application.ActiveProject.Tasks
            ' Blank rows in the task collection come back as Nothing and are skipped.
            If task Is Nothing Then
                Continue For
            End If

            ' Starting from False when there are no key cells keeps an empty key set from matching
            ' the first task.
            Dim equalsWithExcelRow As Boolean = keysValuesFromExcelRow.Count > 0

            For Each kvp In keysValuesFromExcelRow
                If task.GetField(kvp.Key) <> kvp.Value Then
                    equalsWithExcelRow = False
                    Exit For
                End If
            Next

            If equalsWithExcelRow Then
                Return task
            End If
        Next

        Return Nothing
    End Function

End Class
