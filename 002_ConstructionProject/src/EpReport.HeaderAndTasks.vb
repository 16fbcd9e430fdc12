' Writes the top of an Excel export of a Microsoft Project plan: a title block with project dates
' and the schema description, one column header row, then one row per task. All three methods
' write to the shared _worksheet at the cursor _coors and record styled areas in _namedRangeList.
' InsertTask works out its columns from the layout InsertHeader builds: layer columns, an optional
' resource layer, task name, depth, per-layer task IDs, then fields. Change the two together.
Imports OfficeOpenXml
Imports Microsoft.Office.Interop

Partial Public Class EpReport

#Region "Vars"

#End Region

#Region "Methods"
    ''' <summary>
    ''' Moves _coors.y down one row for each labelled value, so the cursor ends below the title
    ''' block.
    ''' </summary>
    Private Sub InsertTitleInfo()
        _worksheet.Cells(_coors.y, _coors.x).Value = String.Format("{0} {1}", My.Resources.strings.EXCEL_PROJINFO, pj.Name)
        _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_NR_Project, EpStyle.Project, _coors.y, _coors.x, Nothing))
        _coors.y += 1

        _worksheet.Cells(_coors.y, _coors.x).Value = My.Resources.strings.EXCEL_START
        _worksheet.Cells(_coors.y, _coors.x + 1).Value = CDate(pj.ProjectStart).ToShortDateString

        _coors.y += 1
        _worksheet.Cells(_coors.y, _coors.x).Value = My.Resources.strings.EXCEL_FINISH
        _worksheet.Cells(_coors.y, _coors.x + 1).Value = CDate(pj.ProjectFinish).ToShortDateString

        _coors.y += 1
        _worksheet.Cells(_coors.y, _coors.x).Value = My.Resources.strings.EXCEL_CURDATE
        _worksheet.Cells(_coors.y, _coors.x + 1).Value = CDate(pj.CurrentDate).ToShortDateString

        _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_NR_CurDate, EpStyle.None, _coors.y, _coors.x + 1, Nothing))

        ' This step and the one at the top of the loop leave one blank row between the current
        ' date and the first description line. The description is split on line feeds only.
        _coors.y += 1
        For Each description In _exportSchema.Description.Split(ControlChars.Lf)
            _coors.y += 1
            _worksheet.Cells(_coors.y, _coors.x).Value = description
        Next
        _coors.y += 1
        ' The header range always starts at row 2, column 2, whatever _coors held. It ends on the
        ' last description row, one column to the right of the labels.
        _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_NR_FHeader, EpStyle.None, 2, 2, _coors.y - 1, _coors.x + 1, Nothing))
    End Sub
    ''' <summary>
    ''' Example with _levelHierarchy = 2, no resource layer and start column x: layers at x and x+1,
    ''' task name at x+2, depth at x+3, task IDs at x+4 and x+5, fields from x+6.
    ''' </summary>
    Private Sub InsertHeader(insertPeriodHeader As Boolean)
        Dim coors = _coors
        _coors.y += 1

        For i = 1 To _levelHierarchy
            _worksheet.Cells(coors.y, coors.x).Value = String.Format(My.Resources.strings.EXCEL_LAYER, i)
            coors.x += 1
        Next
        If _isResInsert Then
            _worksheet.Cells(coors.y, coors.x).Value = String.Format(My.Resources.strings.EXCEL_LAYER, _levelHierarchy + 1)
            coors.x += 1
        End If

        _worksheet.Cells(coors.y, coors.x).Value = My.Resources.strings.EXCEL_TASKNAME
        coors.x += 1
        _worksheet.Cells(coors.y, coors.x).Value = My.Resources.strings.EXCEL_NodeDep
        coors.x += 1
        For i = 1 To _levelHierarchy
            _worksheet.Cells(coors.y, coors.x).Value = String.Format(My.Resources.strings.EXCEL_LAYER_TaskID, i)
            coors.x += 1
        Next

        Dim index As Integer = 1
        ' _fieldsCount grows by one for each accumulative field, because such a field gets a
        ' second column with the suffixed header.
        _fieldsCount = _fields.Count

        For Each field In _fields
            _worksheet.Cells(coors.y, coors.x).Value = field.Header
            If field.Accumulative Then
                coors.x += 1
                _worksheet.Cells(coors.y, coors.x).Value = String.Format("{0}{1}", field.Header, My.Resources.strings.EXCEL_EpReport_CH_Ssuffix)
                _fieldsCount += 1
            End If
            ' The column is not advanced after the last field, so coors.x ends on the last column
            ' written. The resource and period columns each step right before they are written.
            If index < _fields.Count Then
                coors.x += 1
                index += 1
            End If
        Next

        If _isResInsert Then
            coors.x += 1
            _worksheet.Cells(coors.y, coors.x).Value = My.Resources.strings.EXCEL_EpReport_CH_Resource
        End If

        If insertPeriodHeader Then
            coors.x += 1
            _worksheet.Cells(coors.y, coors.x).Value = My.Resources.strings.EXCEL_EpReport_CH_PeriodStart
            coors.x += 1
            _worksheet.Cells(coors.y, coors.x).Value = My.Resources.strings.EXCEL_EpReport_CH_PeriodFinish
        End If

        ' The range runs from the row before the _coors.y advance, at the original column, to the
        ' last header cell.
        _namedRangeList.Add(New EpNamedRange(My.Resources.strings.EXCEL_EpReport_NR_Headers, EpStyle.Header,
                                             _coors.y - 1, _coors.x,
                                             coors.y, coors.x, Nothing))
    End Sub
    ''' <summary>
    ''' level is zero-based. The task name goes in the layer column for its level, and its ID goes
    ''' in the matching task-ID column.
    ''' </summary>
    Private Sub InsertTask(task As MSProject.Task, level As Integer, levelOld As Integer)
        _coors.x = _coorsStart.x + level

        ' Depth column, just after the task name column. It holds level + 1, so top-level tasks
        ' show 1.
        _worksheet.Cells(_coors.y, _coorsStart.x + _levelHierarchy + 1 + IIf(_isResInsert, 1, 0)).Value = level + 1


        Dim nameOfTask As String = IIf(_exportSchema.TimescaledDataPart.AddNumberTask,
                                       String.Format("{0}. {1}", task.ID, task.Name),
                                       task.Name)

        _worksheet.Cells(_coors.y, _coors.x).Value = nameOfTask
        _worksheet.Cells(_coors.y, _coorsStart.x + _levelHierarchy + 2 + IIf(_isResInsert, 1, 0) + level).Value = task.ID

        ' Skipped when the task is top-level, or when it is deeper than the previous row.
        ' Otherwise each ancestor name and ID that the previous row holds in columns 0 to level-1
        ' is copied down. Example: the previous row is at level 2 and this task is at level 1, so
        ' only column 0 and its ID are copied.
        If levelOld >= level And level <> 0 Then
            Dim coor As ExcelDocument.Coordinates = _coors
            For i = 0 To level - 1
                coor.x = _coorsStart.x + i

                Dim vObj = _worksheet.Cells(coor.y - 1, coor.x).Value
                Dim vObjID = _worksheet.Cells(_coors.y - 1, coor.x + _levelHierarchy + 2 + IIf(_isResInsert, 1, 0)).Value

                If vObj IsNot Nothing Then
                    _worksheet.Cells(coor.y, coor.x).Value = vObj
                    _worksheet.Cells(_coors.y, coor.x + _levelHierarchy + 2 + IIf(_isResInsert, 1, 0)).Value = vObjID
                End If
            Next
        End If
    End Sub
#End Region

End Class
