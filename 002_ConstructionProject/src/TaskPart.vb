' Lays out Microsoft Project tasks on an exchange worksheet in one of two layouts. The first has
' one row per task with indented names and optional resource rows. The second flattens the
' hierarchy into one column per outline level. The header writer chooses its columns from the same
' switches the row writers depend on: levelHierarchy above zero matches InsertIntoNoWBS, and zero
' matches InsertInto, where IsMultiResource adds the resource columns. Both row writers move the
' caller's coordinates by reference and collect written cells into named ranges, which are mostly
' registered on the sheet after all rows are written.
Imports Microsoft.Office.Interop.MSProject
Imports ConstructionProject.ExcelDocument
Partial Public Class TaskPart
    Inherits ExchangeFormPart
    ''' <summary>
    ''' Tasks to write, in order; when this is Nothing, both insert methods write nothing.
    ''' </summary>
    Private _exportedTasks As List(Of Task)
    ''' <summary>
    ''' Adds the resource UID and resource name columns; the header and InsertInto must see the same
    ''' value or their columns no longer line up.
    ''' </summary>
    Public IsMultiResource As Boolean = False
    ''' <summary>
    ''' Prefix of the per-level ranges: the column for level k collects into this prefix followed by
    ''' k, for k from 1 to levelHierarchy.
    ''' </summary>
    Public Const TasksNamedRangeBase As String = "Уровень_"
#Region "InsertHeaderInto"
    ''' <summary>
    ''' In hierarchical mode writes one column per level, one extra level when isResInsert is set,
    ''' then task name and node dep. Otherwise writes sync code (range Unique_ID), optional resource
    ''' UID, task name and optional resource name. coors.x ends on the last header column, not past
    ''' it.
    ''' </summary>
    Public Sub InsertHeaderInto(ByVal sheet As XSheet, ByRef coors As Coordinates, ByVal isResInsert As Boolean, Optional ByVal levelHierarchy As Integer = 0)
        If levelHierarchy > 0 Then
            For i As Integer = 1 To levelHierarchy
                WriteHeaderCell(sheet, coors, String.Format(My.Resources.strings.EXCEL_LAYER, i), Nothing, "sHDR", "String")
                coors.x += 1
            Next
            If isResInsert Then
                WriteHeaderCell(sheet, coors, String.Format(My.Resources.strings.EXCEL_LAYER, levelHierarchy + 1), Nothing, "sHDR", "String")
                coors.x += 1
            End If
            WriteHeaderCell(sheet, coors, My.Resources.strings.EXCEL_TASKNAME, Nothing, "sHDR", "String")
            coors.x += 1
            WriteHeaderCell(sheet, coors, My.Resources.strings.EXCEL_NodeDep, Nothing, "sHDR", "String")
        Else
            Dim range As New NamedRange("Unique_ID")
            sheet.NamedRanges.Add(range)
            WriteHeaderCell(sheet, coors, _syncCodeField.Header, range, "sHDR", "String")
            coors.x += 1
            If IsMultiResource = True Then
                Dim resRange As New NamedRange("ResUID_Task")
                sheet.NamedRanges.Add(resRange)
                WriteHeaderCell(sheet, coors, My.Resources.ApplicationDependentStrings.FIELD_RES_UNIQUE_ID, resRange, "sHDR", "String")
                coors.x += 1
            End If
            WriteHeaderCell(sheet, coors, My.Resources.strings.EXCEL_TASKNAME, Nothing, "sHDR", "String")
            If IsMultiResource = True Then
                coors.x += 1
                WriteHeaderCell(sheet, coors, My.Resources.strings.EXCEL_RESNAME, Nothing, "sHDR", "String")
            End If
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Detail-row state: UID and size stay -1 until SetDetalisation, and the outline level is taken
    ''' from the matched task inside InsertInto.
    ''' </summary>
    Private _fixedDet As Boolean = False
    Private _detTaskUid As Integer = -1
    Private _detSize As Integer = -1
    Private _detOutlineLevel As Integer = 0
    ''' <summary>
    ''' Makes InsertInto add size empty "sNEW" rows under the task whose UniqueID equals taskUid;
    ''' only one task can be chosen, and a later call replaces the earlier one.
    ''' </summary>
    Public Sub SetDetalisation(ByVal taskUid As Integer, ByVal size As Integer)
        _fixedDet = True
        _detSize = size
        _detTaskUid = taskUid
    End Sub
    ''' <summary>
    ''' Supplies header text, data type and the per-task value for the row-header code column.
    ''' </summary>
    Private _syncCodeField As FieldDesc
#Region "InsertInto"
    ''' <summary>
    ''' Column order matches the non-hierarchical header; partValueList is read only when
    ''' IsMultiResource is set.
    ''' </summary>
    Public Sub InsertInto(ByVal sheet As XSheet, ByRef coors As Coordinates, ByVal partValueList As List(Of TaskUsagePartValues))
        If _exportedTasks IsNot Nothing Then
            Dim x As Integer = coors.x
            Dim tasksNR As New Dictionary(Of Integer, NamedRange)
            Dim resourceNR As New Dictionary(Of Integer, NamedRange)
            ' Counts 100-task blocks, rounded up: 250 tasks gives 2.5, Fix gives 2 and the nonzero
            ' fraction adds 1, so three TaskNames_ ranges; zero tasks gives none.
            Dim taskPartCount As Double = _exportedTasks.Count / 100
            Dim resultTaskPart As Object = IIf((taskPartCount - Fix(taskPartCount)) = 0, 0, 1) + Fix(taskPartCount)


            For i As Integer = 1 To CInt(resultTaskPart)
                Dim taskRange As New NamedRange("TaskNames_" & i.ToString)
                tasksNR.Add(i, taskRange)
            Next
            If IsMultiResource Then
                'create variable resource part
                For i As Integer = 1 To CInt(resultTaskPart)
                    Dim resRange As New NamedRange("ResNames_" & i.ToString)
                    resourceNR.Add(i, resRange)
                Next
            End If
            Dim count As Integer = 1
            For Each itemTask As Task In _exportedTasks
                ' OutlineLevel 1 becomes 0; a task at level 0 is clamped to 0 as well.
                Dim level As Integer = CInt(itemTask.OutlineLevel) - 1
                If level < 0 Then
                    level = 0
                End If
                coors.x = x
                Dim str As String = IIf(itemTask.Summary, "sSUM", "")
                WriteCell(sheet, coors, _syncCodeField(itemTask), _syncCodeField.DataType, "sROWHDR" & str, Nothing)
                ' In multi-resource mode skips the resource UID column, which is filled later per
                ' resource row.
                coors.x += 1 + IIf(IsMultiResource, 1, 0)
                ' Same rounding picks this task's block: count 100 gives block 1 and 101 gives
                ' block 2, so names are split into ranges of 100 tasks.
                Dim partTask As Double = count / 100
                Dim resultPart As Object = IIf((partTask - Fix(partTask)) = 0, 0, 1) + Fix(partTask)


                Dim taskRangeSelect As NamedRange = tasksNR(CInt(resultPart))
                ' Indents four spaces per level, and the row outline level lets the sheet group
                ' rows under their parent.
                Dim taskCell As XCell = WriteCell(sheet, coors, Space(level * 4) & itemTask.Name, "String", "sTASK" & str, taskRangeSelect)
                taskCell.Row.outlineLevel = level
                ' Saved before detail rows and the row advance, so a resource can still be placed
                ' on the task's own row.
                Dim taskRowY As Integer = coors.y
                ' Detail rows go directly under the task row, so this task's resource rows follow
                ' them.
                If _fixedDet And itemTask.UniqueID = _detTaskUid Then
                    _detOutlineLevel = level + 1
                    InsertDet(sheet, coors)
                End If
                coors.y += 1
                count += 1
                ' Summary tasks get no resource rows.
                If IsMultiResource And Not itemTask.Summary Then
                    coors.x += 1
                    Dim taskRowUsed As Boolean = False
                    For Each taskValue In partValueList.Where(Function(q) q.TaskUid = itemTask.UniqueID)


                        ' A resource with no group name that is not a subcontractor counts as
                        ' empty: styled "sTASKdRES" and never placed on the task row.
                        Dim isEmptyRes As Boolean = String.IsNullOrEmpty(taskValue.ResGroupName) AndAlso Not taskValue.isSubcontractor
                        Dim resY As Integer = coors.y
                        If Not isEmptyRes AndAlso Not taskRowUsed Then
                            ' The first resource with a group name, or a subcontractor, is written
                            ' on the task's own row, saved before y was advanced.
                            ' Other resources get a row of their own beneath the
                            ' task.
                            resY = taskRowY
                            taskRowUsed = True
                        End If
                        Dim resCell As XCell = WriteCell(sheet, New Coordinates(coors.x, resY), taskValue.ResName, "String", IIf(isEmptyRes, "sTASKdRES", "sTASK"), resourceNR(CInt(resultPart)))


                        ' Only rows below the task are nested one level deeper; the task row keeps
                        ' its own level.
                        If resY <> taskRowY Then
                            resCell.Row.outlineLevel = level + 1
                        End If
                        ' Offsets are from the resource name column: x-2 is the resource UID
                        ' column and x-3 the sync code column, so each resource row repeats the
                        ' task's code.
                        WriteCell(sheet, New Coordinates(coors.x - 2, resY), taskValue.ResUid, _syncCodeField.DataType, "sROWHDR", Nothing)
                        WriteCell(sheet, New Coordinates(coors.x - 3, resY), _syncCodeField(itemTask), _syncCodeField.DataType, "sROWHDR" & str, Nothing)
                        ' A resource written on the task row takes no new line.
                        If resY <> taskRowY Then
                            coors.y += 1
                        End If
                    Next
                    coors.x -= 1
                End If
            Next
            ' Blocks that received no cell are not added to the sheet.
            For Each sr In tasksNR.Values
                If sr.Parts.Count > 0 Then
                    sheet.NamedRanges.Add(sr)
                End If
            Next
            If IsMultiResource Then
                For Each resR In resourceNR.Values
                    If resR.Parts.Count > 0 Then
                        sheet.NamedRanges.Add(resR)
                    End If
                Next
            End If
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Each row holds one path from a top task down to a leaf, level k in column start+k, limited
    ''' to levelHierarchy levels; deeper tasks are skipped. Example with two levels and tasks A, A1,
    ''' A2 (child level) and B: row 0 is A|A1, row 1 is A|A2, row 2 is B. The column after the
    ''' levels then gets A1, A2 and B (range "Task"), and the next column the depth 2, 2, 1.
    ''' </summary>
    Public Sub InsertIntoNoWBS(ByVal sheet As XSheet, ByRef coors As Coordinates, ByVal levelHierarchy As Integer, ByVal addNumberTask As Boolean, ByVal reportFieldValueList As List(Of ReportFieldPartValue))
        If _exportedTasks IsNot Nothing Then
            Dim nr As New NamedRange("Task")
            Dim nrDep As New NamedRange(My.Resources.strings.EXCEL_NodeDep.Replace(" ", "_"))


            Dim taskNamedRanges As New Dictionary(Of Integer, NamedRange)
            For i As Integer = 1 To levelHierarchy
                taskNamedRanges.Add(i, New NamedRange(TasksNamedRangeBase & i.ToString))
            Next
            Dim coorsStart As Coordinates = coors
            Dim pastLevel As Integer = -1
            Dim level As Integer = 0
            Dim minLevel As Integer = -1
            Dim pastTaskCount As Integer = -1
            For Each taskExporsted As Task In _exportedTasks
                If taskExporsted.OutlineLevel = 0 Then
                    Continue For
                End If
                level = taskExporsted.OutlineLevel - 1
                ' The first written task sets the base level, so it lands in column 0 and tasks
                ' shallower than it are skipped.
                If minLevel = -1 Then
                    minLevel = level
                End If
                If minLevel > 0 Then
                    level -= minLevel
                End If
                If level < 0 Then
                    Continue For
                End If
                coors.x = coorsStart.x + level

                If level <= levelHierarchy - 1 Then
                    ' A task no deeper than the previous one closes the row: the row is first
                    ' repeated for the previous task's extra report values, then a new row starts.
                    ' A deeper task continues the same row.
                    If pastLevel >= level Then
                        If pastTaskCount > 1 Then
                            InsertDublicateTask(pastTaskCount, pastLevel, sheet, coors, coorsStart, taskNamedRanges)
                        End If
                        coors.y += 1
                    End If
                    Dim numberTask As Integer = level + 1
                    ' Written for each task, so deeper tasks on the same row overwrite it and it
                    ' ends as the depth of the row's deepest task.
                    WriteCell(sheet, New Coordinates(coorsStart.x + levelHierarchy + 1, coors.y), numberTask, "Number", "sROWHDR", nrDep)
                    Dim taskName As String = IIf(addNumberTask, String.Format("{0}. {1}", taskExporsted.ID, taskExporsted.Name), taskExporsted.Name)
                    WriteCell(sheet, coors, taskName, _syncCodeField.DataType, "sROWHDR", taskNamedRanges(level + 1))

                    ' Copies ancestor columns from the row above, which after duplication is the
                    ' last copy, so the new row carries its whole path.
                    If pastLevel >= level And level <> 0 Then
                        Dim CoordOld As Coordinates = coors
                        For j As Integer = 0 To level - 1
                            CoordOld.x = coorsStart.x + j
                            Dim oldNumberTask As XCell = sheet.GetCell(CoordOld.y - 1, CoordOld.x)
                            If oldNumberTask IsNot Nothing Then
                                WriteCell(sheet, CoordOld, oldNumberTask.Value, _syncCodeField.DataType, "sROWHDR", taskNamedRanges(j + 1))
                            End If
                        Next
                    End If

                    pastTaskCount = 0
                    ' pastTaskCount is the value count of the first matching report entry, or 0
                    ' when none matches.
                    Dim reportField As IEnumerable(Of ReportFieldPartValue) = reportFieldValueList.Where(Function(q) q.Task.UniqueID = taskExporsted.UniqueID)
                    If reportField.Count > 0 Then
                        pastTaskCount = reportField.First.Values.Count
                    End If


                    pastLevel = level
                End If
            Next
            ' Depth for the final row; if no task was written, pastLevel is still -1 and level is
            ' used.
            Dim numberApproach As Integer = If(pastLevel >= 0, pastLevel, level) + 1
            WriteCell(sheet, New Coordinates(coorsStart.x + levelHierarchy + 1, coors.y), numberApproach, "Number", "sROWHDR", nrDep)
            ' Passing levelHierarchy makes the copies take every level column of the last row.
            If pastTaskCount > 1 Then
                InsertDublicateTask(pastTaskCount, levelHierarchy, sheet, coors, coorsStart, taskNamedRanges)
            End If

            coors.x = coorsStart.x + levelHierarchy
            If levelHierarchy = 0 Then
                levelHierarchy += 1
            End If
            ' Fills the task column: walking left from the deepest level column, empty cells get
            ' "_" and the first filled cell's value is copied into the task column, as in the
            ' trace above.
            For i As Integer = coorsStart.y To coors.y 'merge task parts
                If sheet.GetCell(i, coors.x) Is Nothing Then ' if col with task is empty, this is a merge cells
                    For j As Integer = coors.x - 1 To coorsStart.x Step -1
                        Dim itemCell As XCell = sheet.GetCell(i, j)
                        If itemCell Is Nothing Then
                            ' The index maps column start+k to range k+1.
                            WriteCell(sheet, New Coordinates(j, i), "_", _syncCodeField.DataType, "sROWHDR", taskNamedRanges(levelHierarchy - (coors.x - 1 - j)))
                        Else
                            WriteCell(sheet, New Coordinates(coors.x, i), itemCell.Value, _syncCodeField.DataType, "sROWHDR", nr)
                            Exit For
                        End If
                    Next
                Else
                    WriteCell(sheet, New Coordinates(coors.x, i), sheet.GetCell(i, coors.x).Value, _syncCodeField.DataType, "sROWHDR", nr)
                End If
            Next

            ' Duplicated rows have no depth yet; each takes the last depth above it, or -1 if the
            ' first row has none.
            Dim numberCoor As New Coordinates(coorsStart.x + levelHierarchy + 1, coorsStart.y) ' fill num task
            Dim lastTaskNum As Integer = -1
            For i As Integer = numberCoor.y To coors.y
                Dim cellNum As XCell = sheet.GetCell(i, numberCoor.x)
                If cellNum Is Nothing Then
                    WriteCell(sheet, New Coordinates(numberCoor.x, i), lastTaskNum, "Number", "sROWHDR", nrDep)
                ElseIf IsNumeric(cellNum.Value) Then
                    lastTaskNum = CInt(cellNum.Value)
                End If
            Next

            ' Leaves x on the node dep column.
            coors.x += 1
            For i As Integer = 1 To taskNamedRanges.Count
                sheet.NamedRanges.Add(taskNamedRanges(i))
                taskNamedRanges(i).SolidRange()
            Next
            sheet.NamedRanges.Add(nr)
            nr.SolidRange()
            sheet.NamedRanges.Add(nrDep)
            nrDep.SolidRange()
        End If
    End Sub
    ''' <summary>
    ''' Appends doubleTask-1 copies of the current row, copying level columns 0 to level from the
    ''' row above each one. Any exception, such as a missing cell above or a range key beyond
    ''' levelHierarchy, is swallowed and leaves that cell empty. coors.y ends on the last copy.
    ''' </summary>
    Private Sub InsertDublicateTask(ByVal doubleTask As Integer, ByVal level As Integer, sheet As XSheet, ByRef coors As Coordinates, coorsStart As Coordinates, taskNamedRanges As Dictionary(Of Integer, NamedRange))
        For i As Integer = 1 To doubleTask - 1
            coors.y += 1
            Dim coorsTempDubl As Coordinates = coors
            For j As Integer = 0 To level
                coorsTempDubl.x = coorsStart.x + j
                Try
                    WriteCell(sheet, coorsTempDubl, sheet.GetCell(coorsTempDubl.y - 1, coorsTempDubl.x).Value, _syncCodeField.DataType, "sROWHDR", taskNamedRanges(j + 1))
                Catch

                End Try
            Next
        Next
    End Sub
    Public Sub New(ByVal exportedTasks As List(Of Task), ByVal syncCodeField As FieldDesc)
        _syncCodeField = syncCodeField
        _exportedTasks = exportedTasks
    End Sub

#Region "InsertDet"
    ''' <summary>
    ''' Registers "NewTasks" at once, then writes _detSize empty rows below the current one in the
    ''' task name column, each one outline level deeper than the task. coors.y ends on the last new
    ''' row, and the caller's next increment moves past it. With a size of zero or less no row is
    ''' written, but the range is still added.
    ''' </summary>
    Private Sub InsertDet(ByVal sheet As XSheet, ByRef coors As Coordinates)
        Dim rn As New NamedRange("NewTasks")
        sheet.NamedRanges.Add(rn)
        Dim defXPos As Integer = coors.x
        For i As Integer = 1 To _detSize

            coors.y += 1
            coors.x = defXPos
            WriteCell(sheet, coors, Nothing, "String", "sNEW", rn).Row.outlineLevel = _detOutlineLevel
        Next
    End Sub
#End Region

End Class
