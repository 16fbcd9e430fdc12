' Writes the totals columns next to a Gantt timephased block in an Excel export: an optional
' completion-status column, an optional remaining-work column, and a total column whose formulas
' sum the per-period values to its right. The constructor matches each exported task's assignments
' against the TaskUsagePart values and stores them by task UniqueID. Both optional column writers
' walk that map to decide how many rows each task takes. InsertHeaderInto must run before
' InsertInto, because it records the total column that the remaining-work formulas subtract.
' SetDetalisation must also run before InsertInto, because it reserves blank rows after one task.
Imports Microsoft.Office.Interop

Public Class GantTotalsPart
    Inherits ExchangeFormPart
    Protected gp As GanttPeriod
    Private _taskUsagePart As TaskUsagePart
    Protected _resUsagePart As ResUsagePart
    Private exportedTasks As List(Of MSProject.Task)
    Private gantSettings As ExchangeSchema.TimeScaledData
    ''' <summary>
    ''' Filled in the constructor in exportedTasks order. A value stays Nothing when none of the
    ''' task's assignments matched, and such a task still takes one row in each column writer.
    ''' </summary>
    Private assignments As New Dictionary(Of Integer, List(Of TaskAssigment)) 'Список Задача - Ресурс - количество ресурса для заданий с одним ресурсом
    ''' <summary>
    ''' Column index of the total column. InsertHeaderInto sets it, and the remaining-work formulas
    ''' use it as an absolute R1C1 column. It stays 0 until the header is written.
    ''' </summary>
    Private gantTotalsColumn As Integer = 0
    Public IsMultiResource As Boolean = False


    Public ReadOnly Property TaskUsagePart As TaskUsagePart
        Get
            Return _taskUsagePart
        End Get

    End Property

    Public ReadOnly Property ResUsagePart As ResUsagePart
        Get
            Return _resUsagePart
        End Get
    End Property

    ''' <summary>
    ''' Number of cells each period occupies in the timephased block: the task usage part's
    ''' ValuesByDateCount, or 1 when there is no such part.
    ''' </summary>
    Public ReadOnly Property HeaderSpan As Integer
        Get
            Dim hs As Integer = 1
            If _taskUsagePart Is Nothing Then Return hs
            hs = _taskUsagePart.ValuesByDateCount
            Return hs
        End Get
    End Property

    Public Sub New(ByVal exportedTasks As List(Of MSProject.Task), ByVal parts() As Object, ByVal gantSettings As ExchangeSchema.TimeScaledData, ByVal ganttPeriod As GanttPeriod, ByVal rowCount As Integer, ByVal isMultiResource As Boolean)
        Me.exportedTasks = exportedTasks
        Me.rowCount = rowCount
        Me.gantSettings = gantSettings
        ' ColumnsCount starts at 1 for the total column and grows by one for each optional column,
        ' so with both options on it is 3.
        If gantSettings.ShowTaskCompletionStatus Then ColumnsCount += 1
        If gantSettings.ShowRemainWork Then ColumnsCount += 1

        gp = ganttPeriod
        Me.IsMultiResource = isMultiResource
        ' If several parts of the same type are passed, the last one wins. Parts of any other type
        ' are ignored.
        For Each p As Object In parts
            If TypeOf p Is ResUsagePart Then
                _resUsagePart = CType(p, ResUsagePart)
            End If
            If TypeOf p Is TaskUsagePart Then
                _taskUsagePart = CType(p, TaskUsagePart)
            End If
        Next

        For Each tsk As MSProject.Task In exportedTasks
            ' Every task gets a key up front, with Nothing as its value. A UniqueID repeated in
            ' exportedTasks makes Add throw.
            assignments.Add(tsk.UniqueID, Nothing)
            Dim unassignedTskList As New List(Of MSProject.Assignment)
            For Each assgn As MSProject.Assignment In tsk.Assignments
                If Not isMultiResource Then

                    ' Single-resource mode compares only against the first TaskUsagePart value, so
                    ' _taskUsagePart must be set and its PartValueList must not be empty. An
                    ' assignment matches by resource UniqueID, or by a non-empty group name equal
                    ' to the resource's group.
                    If assgn.ResourceUniqueID = _taskUsagePart.PartValueList.First.ResUid _
                        Or (Not String.IsNullOrEmpty(_taskUsagePart.PartValueList.First.ResGroupName) And _taskUsagePart.PartValueList.First.ResGroupName = assgn.Resource.Group) Then
                        If assignments(tsk.UniqueID) Is Nothing Then assignments(tsk.UniqueID) = New List(Of TaskAssigment)
                        assignments(tsk.UniqueID).Add(New TaskAssigment(assgn, False))
                        ' In this mode only the first matching assignment of a task is kept.
                        Exit For
                    End If
                Else
                    ' Multi-resource mode checks the assignment against this task's part values
                    ' and stops at the first match.
                    For Each prtv As TaskUsagePartValues In _taskUsagePart.PartValueList.Where(Function(q) q.TaskUid = tsk.UniqueID)
                        If assgn.ResourceUniqueID = prtv.ResUid OrElse (Not String.IsNullOrEmpty(prtv.ResGroupName) AndAlso prtv.ResGroupName = assgn.Resource.Group) Then
                            If assignments(tsk.UniqueID) Is Nothing Then assignments(tsk.UniqueID) = New List(Of TaskAssigment)
                            ' An assignment matched by a plain resource entry (no group name, not
                            ' a subcontractor) is held back and appended after the grouped ones.
                            ' Grouped assignments therefore come first in the task's list and
                            ' carry IsInGroup True.
                            If prtv.ResGroupName = "" AndAlso prtv.isSubcontractor = False Then
                                unassignedTskList.Add(assgn)
                            Else

                                assignments(tsk.UniqueID).Add(New TaskAssigment(assgn, True))
                            End If
                            Exit For
                        End If
                    Next
                End If
            Next

            For Each asgUnassigned In unassignedTskList
                assignments(tsk.UniqueID).Add(New TaskAssigment(asgUnassigned, False))
            Next

        Next


    End Sub

    ''' <summary>
    ''' Each optional column starts from the same top row y, and coors.x steps right after it. The
    ''' total column is written last, so coors.x ends on it and coors.y is left where its rows end.
    ''' </summary>
    Public Sub InsertInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        Dim y As Integer = coors.y
        If gantSettings.ShowTaskCompletionStatus Then
            InsertTaskCompletionStatusColumn(sheet, coors)
            coors.x += 1
        End If

        If gantSettings.ShowRemainWork Then
            coors.y = y
            InsertRemainWorkColumns(sheet, coors)
            coors.x += 1
        End If

        coors.y = y
        InsertGantTotalColumn(sheet, coors)
    End Sub

    Public Sub InsertHeaderInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)

        ' A separate copy is used so the header cells do not move the caller's coors.
        Dim hdrCrds As New ExcelDocument.Coordinates(coors.x, coors.y)
        If gantSettings.ShowTaskCompletionStatus Then
            InsertHeaderInto(sheet, hdrCrds, My.Resources.strings.EXCEL_Header_Status, "TaskCompletionStatus")
            sheet.autoFilterRef.xMax = coors.x
            hdrCrds.x += 1
        End If

        If gantSettings.ShowRemainWork Then
            InsertHeaderInto(sheet, hdrCrds, My.Resources.strings.EXCEL_Header_RemWork, "RemainWork_")
            hdrCrds.x += 1
        End If

        ' Recorded here because the remaining-work formulas written later by InsertInto refer to
        ' this column.
        gantTotalsColumn = hdrCrds.x
        InsertHeaderInto(sheet, hdrCrds, My.Resources.strings.EXCEL_Header_Total, "GantTotalColumn")
    End Sub

    Private Sub InsertHeaderInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, hdr As String, rangeName As String)
        Dim gantTotalColumn As New ExcelDocument.NamedRange(rangeName)
        sheet.NamedRanges.Add(gantTotalColumn)
        WriteHeaderCell(sheet, coors, hdr, gantTotalColumn, "sHDR", "String")
    End Sub

    Private Sub InsertFormulaCells(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, formula As String)
        ' Rows to fill are every task row plus the detalisation block; for example, rowCount 10
        ' with detSize 3 gives 13.
        Dim rowCnt As Integer = rowCount + CInt(IIf(fixedDet, detSize, 0))

        For i As Integer = 1 To rowCnt
            WriteCell(sheet, coors, Nothing, "String", "sDBL", Nothing).Formula = formula
            coors.y += 1
        Next
    End Sub

    Private Sub InsertGantTotalColumn(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        Dim rowCnt As Integer = rowCount + CInt(IIf(fixedDet, detSize, 0))
        ' The cell one row above the start sums the column's data rows in R1C1 relative notation;
        ' with 13 rows the formula is SUM(R[1]C[0]:R[13]C[0]).
        WriteCell(sheet, New ExcelDocument.Coordinates(coors.x, coors.y - 1), Nothing, "String", "sDBL", Nothing).Formula = "SUM(R[1]C[0]:R[" & rowCnt.ToString & "]C[0])"

        Dim celSpn As Integer = 0
        ' A non-positive span gives 0, so every term then points at the next column.
        If HeaderSpan > 0 Then
            celSpn = HeaderSpan
        End If

        Dim overallCnt As Integer = gp.Items.Keys.Count
        Dim ccf As String = ""
        For i As Integer = 0 To overallCnt - 1
            ' Builds one term per period at offsets 1, 1+span, 1+2·span to the right. For example,
            ' 3 periods with span 2 give ,R[0]C[1],R[0]C[3],R[0]C[5] before the leading comma is
            ' removed, so the first value of each period is summed.
            ccf = ccf & ",R[0]C[" & (1 + (celSpn * i)).ToString & "]"
        Next
        ' With no periods the string stays empty and every row gets SUM().
        If ccf <> String.Empty Then
            ccf = ccf.Remove(0, 1)
        End If
        InsertFormulaCells(sheet, coors, "SUM(" & ccf & ")")
    End Sub

    Private Sub InsertRemainWorkColumns(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        'insertRemainWork
        For Each itemcount As KeyValuePair(Of Integer, List(Of TaskAssigment)) In assignments
            If itemcount.Value IsNot Nothing Then
                If IsMultiResource Then
                    ' In multi-resource mode, a task whose list has no group assignment is first
                    ' shifted down one row.
                    coors.y += IIf(itemcount.Value.Where(Function(q) q.IsInGroup = True).Count > 0, 0, 1)
                End If

                For Each tskAssign As TaskAssigment In itemcount.Value
                    ' A cell is written and the row advanced only for assignments that pass this
                    ' flag test.
                    If tskAssign IsNot Nothing AndAlso (tskAssign.Assigment.Resource.Flag17 OrElse Not tskAssign.Assigment.Flag16) Then    'Flag16 = Показывать как Обычная загрузка

                        'ресурс Задания на каждой день загрузки в виде нумерованного списка
                        Dim cl As ExcelDocument.XCell = WriteCell(sheet, coors, Nothing, "String", "sDBL", Nothing)
                        If tskAssign IsNot Nothing Then
                            ' Starts from the assignment's remaining work and adds back the actual
                            ' work booked inside the Gantt period.
                            Dim remWork As Double = tskAssign.Assigment.RemainingWork
                            If tskAssign.Assigment.ActualWork > 0 Then
                                Try
                                    ' Takes daily actual-work values from GanttStart to the last
                                    ' second of the GanttFinish day. Any error from the timescale
                                    ' call is swallowed, and remWork keeps the plain remaining
                                    ' work.
                                    Dim actWorks As MSProject.TimeScaleValues = tskAssign.Assigment.TimeScaleData(gp.GanttStart, gp.GanttFinish.AddDays(1).AddSeconds(-1), MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                                    If actWorks IsNot Nothing Then
                                        For Each ts As MSProject.TimeScaleValue In actWorks
                                            If IsNumeric(ts.Value) AndAlso Not ts.Value.Equals(0) Then
                                                remWork += ts.Value
                                            End If
                                        Next
                                    End If
                                Catch
                                End Try
                            End If
                            ' Project reports work in minutes, so for work resources the value
                            ' becomes hours, e.g. 480 becomes 8. Other resource types keep the raw
                            ' value.
                            If tskAssign.Assigment.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork Then
                                remWork = remWork / 60
                            End If
                            ' A decimal comma from the current culture becomes a point so the
                            ' number reads as a formula literal, e.g. 7,5 becomes 7.5.
                            Dim remWorkStr As String = remWork.ToString.Replace(",", ".")
                            ' The cell shows that work minus the same row's total column, which is
                            ' addressed by the absolute column number gantTotalsColumn.
                            cl.Formula = remWorkStr & "-R[0]C" & gantTotalsColumn.ToString
                        End If
                        coors.y += 1
                    End If
                Next
            Else
                coors.y += 1
            End If
            Dim tskid As Integer = itemcount.Key
            ' After the detailed task's rows, its blank detalisation rows are reserved.
            If fixedDet = True And tskid = detTaskUid Then
                insertDet(sheet, coors)
            End If
        Next
    End Sub

    Private Sub InsertTaskCompletionStatusColumn(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)

        ' Walks the same task map and row rules as the remaining-work column, but writes one
        ' status row for every assignment in the list.
        For Each itemcount As KeyValuePair(Of Integer, List(Of TaskAssigment)) In assignments
            If itemcount.Value IsNot Nothing Then
                If IsMultiResource Then
                    coors.y += IIf(itemcount.Value.Where(Function(q) q.IsInGroup = True).Count > 0, 0, 1)
                End If
                For Each tskAssign As TaskAssigment In itemcount.Value
                    Dim cS As String = ""
                    If tskAssign IsNot Nothing Then
                        ' The status text is finished at 100% work complete, overdue when the
                        ' assignment finished before the Gantt period, and future when it starts
                        ' after it. The first true test wins, and anything else leaves the cell
                        ' empty.
                        If tskAssign.Assigment.PercentWorkComplete = 100 Then
                            cS = "Завершена"
                        ElseIf tskAssign.Assigment.Finish < gp.GanttStart Then
                            cS = "Просрочена"
                        ElseIf tskAssign.Assigment.Start > gp.GanttFinish Then
                            cS = "Будущая"
                        End If
                    End If
                    WriteCell(sheet, coors, cS, "String", "", Nothing)
                    coors.y += 1
                Next
            Else
                coors.y += 1
            End If
            Dim tskid As Integer = itemcount.Key
            If fixedDet = True And tskid = detTaskUid Then
                insertDet(sheet, coors)
            End If
        Next
    End Sub


    Private fixedDet As Boolean = False
    Private detSize As Integer = -1
    Private detTaskUid As Integer = -1
    ''' <summary>
    ''' Marks one task as followed by size extra rows. The formula row counts and the blank rows
    ''' both read these fields.
    ''' </summary>
    Public Sub SetDetalisation(ByVal taskUid As Integer, ByVal size As Integer)
        fixedDet = True
        detSize = size
        detTaskUid = taskUid
    End Sub

    ''' <summary>
    ''' Moves down before each write, so blank cells land one to detSize rows below the current row
    ''' and coors ends on the last of them, a net advance of detSize.
    ''' </summary>
    Private Sub insertDet(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        For i As Integer = 1 To detSize
            coors.y += 1
            WriteCell(sheet, coors, Nothing, "String", "", Nothing)
        Next


    End Sub

    Public DatesNamedRange As New ExcelDocument.NamedRange("TimephasedData_Dates")

    Public ColumnsCount As Integer = 1
    Private rowCount As Integer = 0
End Class
