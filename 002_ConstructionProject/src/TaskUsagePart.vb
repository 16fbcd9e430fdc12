' Lays out the task usage block of an exchange form worksheet: for each exported project task and
' each entry in PartValueList, it reads plan and actual values for every period of the Gantt
' period and writes them as Excel cells with styles, named ranges and a deviation formula. Callers
' set the Plan, Fact, Deviation and Comment flags, PartValueList and GanttPeriod, then call
' InitPart() to fill _taskValues, then InsertHeaderInto and InsertInto. InsertInto reads
' _taskValues, so without InitPart nothing is written. Both the header and the data rows emit, per
' period, the enabled columns in the order Fact, Plan, Deviation, Comment, which keeps them
' aligned column for column.
Imports Microsoft.Office.Interop
Imports ConstructionProject.DateTaskExtension

Public Class TaskUsagePart
    Inherits ExchangeFormPart

    Private _exportedTasks As List(Of MSProject.Task)
    Private _gp As GanttPeriod
    'Types of part values
    Public PlanDataType As Integer = CostTypePointer.None
    Public Plan As Boolean
    Public Fact As Boolean
    Public Deviation As Boolean
    Public Comment As Boolean

    ''' <summary>
    ''' When IsMultiResource is set, each entry applies only to the task whose UniqueID equals its
    ''' TaskUid; otherwise every entry is read for every task.
    ''' </summary>
    Public PartValueList As New List(Of TaskUsagePartValues) 'Contains users values list

    Private _emptyCellCount As Integer = 0
    ''' <summary>
    ''' Used by InitPart for filtering, while CreateTimeScaleCells uses its own multiResource
    ''' argument instead.
    ''' </summary>
    Public IsMultiResource As Boolean = False

    Public Property GanttPeriod() As GanttPeriod
        Get
            Return _gp
        End Get
        Set(ByVal value As GanttPeriod)
            _gp = value
        End Set
    End Property
    ''' <summary>
    ''' These three are set together only by SetDetalisation; until then _fixedDet is False and no
    ''' blank detail cells are added.
    ''' </summary>
    Private _fixedDet As Boolean = False
    Private _detTaskUid As Integer = -1
    Private _detSize As Integer = -1

    ''' <summary>
    ''' Captured in InsertInto before coors is advanced, so it keeps the top-left cell of the data
    ''' area.
    ''' </summary>
    Private _taskDataCoors As ExcelDocument.Coordinates 'Координаты с которых начинаются значения
    Public ReadOnly Property TaskDataCoors() As ExcelDocument.Coordinates
        Get
            Return _taskDataCoors
        End Get
    End Property

    ''' <summary>
    ''' Counts the columns each period occupies; for example, Plan and Fact on with Deviation and
    ''' Comment off gives 2, so four periods take 8 columns.
    ''' </summary>
    Public ReadOnly Property ValuesByDateCount() As Integer
        Get
            Dim count = 0
            If Plan Then count += 1
            If Fact Then count += 1
            If [Comment] Then count += 1
            If Deviation Then count += 1
            Return count
        End Get
    End Property

    ''' <summary>
    ''' Writes one header cell per enabled value for every period key and advances coors.x past each
    ''' one; the order must match the value array built in InitPart.
    ''' </summary>
    Public Sub InsertHeaderInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)

        For Each d In _gp.Items.Keys
            Dim c As ExcelDocument.XCell
            If Fact Then
                c = WriteHeaderCell(sheet, coors, My.Resources.strings.ExForm_Fact_header, Nothing, "sHDR", "String")
                SetColumnOutline(c, 1, True, False)
                coors.x += 1
            End If
            If Plan Then
                c = WriteHeaderCell(sheet, coors, My.Resources.strings.ExForm_Plan_header, Nothing, "sHDR", "String")
                ' The outline value passed is 2 when a Fact column precedes this one in the same
                ' period, and 1 when Plan is the first column.
                SetColumnOutline(c, If(Fact, 2, 1), True, True)
                coors.x += 1
            End If
            If Deviation Then
                c = WriteHeaderCell(sheet, coors, My.Resources.strings.ExForm_Dev_header, Nothing, "sHDR", "String")
                SetColumnOutline(c, 2, True, True)
                coors.x += 1
            End If
            If Comment Then
                c = WriteHeaderCell(sheet, coors, My.Resources.strings.ExForm_Comments_header, Nothing, "sHDR", "String")
                SetColumnOutline(c, 2, True, True)
                coors.x += 1
            End If
        Next

        ' conditionList equals how many columns the Comment column sits to the right of the Fact
        ' column: with all four flags on, Fact is followed by Plan and Deviation, so the count is
        ' 1+1+1 = 3. This assumes the sheet already holds conditional formatting 0.
        If Fact And Comment Then
            Dim conditionList As Integer = 1
            If Plan Then conditionList += 1
            If Deviation Then conditionList += 1

            sheet.conditionalFormattings(0).Init(conditionList)
        End If

    End Sub
    ''' <summary>
    ''' Fills the rows from _taskValues starting at coors; since coors is ByRef, the caller gets
    ''' back the position after the last written row.
    ''' </summary>
    Public Sub InsertInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, ByVal multiResource As Boolean)

        _taskDataCoors = coors

        'Inserting by quarters
        With coors
            ' showGant is always passed as True here, so the Gantt styles below are always chosen.
            CreateTimeScaleCells(sheet, coors, _taskValues, True, multiResource)

        End With
    End Sub
    ''' <summary>
    ''' Writes _detSize blank string cells down the column left in coors.x, moving down one row
    ''' before each write; for example, with y = 10 and size 3 it writes rows 11, 12 and 13 and
    ''' leaves y at 13.
    ''' </summary>
    Private Sub InsertDet(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        For i = 1 To _detSize
            coors.y += 1
            WriteCell(sheet, coors, Nothing, "String", "", Nothing)
        Next
    End Sub
    Public Sub New(ByVal exportedTasks As List(Of MSProject.Task))
        _exportedTasks = exportedTasks
    End Sub
    ''' <summary>
    ''' Marks one task by UID so that CreateTimeScaleCells appends size blank detail cells after
    ''' that task's rows.
    ''' </summary>
    Public Sub SetDetalisation(taskUid As Integer, size As Integer)
        _fixedDet = True
        _detSize = size
        _detTaskUid = taskUid
    End Sub

    ''' <summary>
    ''' Builds, for one task, a map from each entry's ResUid to a map from period start to the array
    ''' {fact, plan, deviation, comment}; values for disabled flags stay Nothing. Entries are added
    ''' to the inner map only when Plan is set. If two entries for the task share a ResUid,
    ''' Dictionary.Add throws.
    ''' </summary>
    Private Function InitPart(t As MSProject.Task, ByVal valueList As List(Of TaskUsagePartValues)) As Dictionary(Of Integer, Dictionary(Of Date, TaskTimescaledValue()))
        Dim dic As New Dictionary(Of Integer, Dictionary(Of Date, TaskTimescaledValue()))
        If _exportedTasks Is Nothing Then
            Return dic
        End If

        For Each p In valueList
            ' With multi-resource off, every entry in valueList is kept for this task regardless
            ' of its TaskUid.
            If IsMultiResource And t.UniqueID <> p.TaskUid Then Continue For
            Dim quarterDic As New Dictionary(Of Date, TaskTimescaledValue())

            ' Each item of the Gantt period gives a period start as Key and a period finish as
            ' Value; the start date also keys the inner map.
            For Each d In _gp.Items

                If Plan Then

                    'PLAN values
                    Dim planValue As New PlanDataValue
                    planValue.Start = d.Key
                    planValue.Finish = d.Value
                    planValue.Task = t

                    ' The entry decides how the value is read: a group name with an income group
                    ' gives a differential read, a group name alone gives a group read, a positive
                    ' ResUid gives a single-resource read, and otherwise nothing is read into the
                    ' value.
                    If p.ResGroupName <> "" Then
                        If p.IncomeGroupName <> "" Then
                            ' Разностный форм.
                            planValue.ReadDifferentialValue(t, p.ResGroupName, p.IncomeGroupName, d.Key, d.Value, _gp.Dimension, PlanDataType)
                        Else
                            'Special resources try read from real resources
                            planValue.ReadGroupValue(t, p.ResGroupName, d.Key, d.Value, _gp.Dimension, PlanDataType)
                        End If
                    ElseIf p.ResUid > 0 Then
                        planValue.ReadResValue(t, p.ResUid, d.Key, d.Value, _gp.Dimension, PlanDataType)
                    End If


                    'Fact values


                    Dim factValue As FactDataValue = Nothing
                    If Fact Then
                        factValue = New FactDataValue
                        factValue.Start = d.Key
                        factValue.Finish = d.Value
                        factValue.Task = t

                        ' Тип данных
                        Dim ptd As MSProject.PjAssignmentTimescaledData
                        ' Fact cells always read actual data: actual cost when the plan type is
                        ' Cost, and actual work for any other type, including None.
                        Select Case PlanDataType
                            Case CostTypePointer.Cost
                                ptd = MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualCost
                            Case Else
                                ptd = MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork
                        End Select

                        ' The same group, differential and resource choice as for plan values, but
                        ' read with the actual timescaled data type chosen above.
                        If p.ResGroupName <> "" Then
                            If p.IncomeGroupName <> "" Then
                                ' Разностный форм.
                                factValue.ReadDifferentialValue(t, p.ResGroupName, p.IncomeGroupName, d.Key, d.Value, _gp.Dimension, ptd)
                            Else
                                factValue.ReadGroupValue(t, p.ResGroupName, d.Key, d.Value, _gp.Dimension, ptd)
                            End If

                        ElseIf p.ResUid > 0 Then
                            factValue.ReadResValue(t, p.ResUid, d.Key, d.Value, _gp.Dimension, ptd)
                        End If
                    End If
                    Dim devValue As DeviationValue = Nothing
                    If [Deviation] Then
                        devValue = New DeviationValue
                        devValue.Start = d.Key
                        devValue.Finish = d.Value
                        devValue.Task = t
                        ' The formula depends on the column order set by the array below, where
                        ' fact comes before plan.
                        If factValue IsNot Nothing AndAlso IsNumeric(planValue.Value) Then
                            ' The relative formula subtracts the cell two columns left from the
                            ' cell directly left. Those are the fact and plan cells only when both
                            ' Fact and Plan are enabled. The formula is set only when Fact is
                            ' enabled and the plan value is numeric; otherwise the deviation cell
                            ' gets no formula.
                            devValue.Value = "=R[0]C[-1]-R[0]C[-2]"
                        End If
                    End If
                    Dim commValue As CommentValue = Nothing
                    If [Comment] Then
                        commValue = New CommentValue
                        commValue.Start = d.Key
                        commValue.Finish = d.Value
                        commValue.Task = t
                    End If
                    ' The order fact, plan, deviation, comment decides the column order in
                    ' CreateTimeScaleCells and must match InsertHeaderInto; Nothing entries are
                    ' skipped when writing.
                    Dim values() As TaskTimescaledValue = {factValue, planValue, devValue, commValue}
                    quarterDic.Add(d.Key, values)
                End If
            Next

            dic.Add(p.ResUid, quarterDic)

        Next

        Return dic
    End Function

    ''' <summary>
    ''' Keyed by task UniqueID, then by ResUid, then by period start, as built by the InitPart
    ''' overload that takes a task.
    ''' </summary>
    Private _taskValues As New Dictionary(Of Integer, Dictionary(Of Integer, Dictionary(Of Date, TaskTimescaledValue())))
    ''' <summary>
    ''' Rebuilds _taskValues from scratch on each call; a duplicate task UniqueID in _exportedTasks
    ''' would make Add throw.
    ''' </summary>
    Public Sub InitPart()
        _taskValues.Clear()

        If _exportedTasks Is Nothing Then
            Return
        End If

        For Each task In _exportedTasks
            _taskValues.Add(task.UniqueID, InitPart(task, PartValueList))
        Next
    End Sub

    ''' <summary>
    ''' Writes one row per task and resource pair, restarting at startColumn for each row. Within a
    ''' row it writes, for each period, the non-Nothing values, so the row width equals the period
    ''' count times ValuesByDateCount.
    ''' </summary>
    Private Sub CreateTimeScaleCells(ByVal excelSheet As ConstructionProject.ExcelDocument.XSheet, ByRef coors As ConstructionProject.ExcelDocument.Coordinates, ByVal dic As Dictionary(Of Integer, Dictionary(Of Integer, Dictionary(Of Date, ConstructionProject.TaskTimescaledValue()))), ByVal showGant As Boolean, ByVal multiResource As Boolean)
        Dim startColumn = coors.x

        ' Stored so that WriteEmptyCells fills exactly the same width as a data row.
        _emptyCellCount = ValuesByDateCount

        For Each d In dic
            Dim values As New List(Of TaskUsagePartValues)
            ' A task with no resource entries still takes a row of blank summary-styled cells, so
            ' the rows stay in step with the task list.
            If d.Value.Count = 0 Then
                WriteEmptyCells(excelSheet, coors.y, startColumn, _gp.Items.Count)
                coors.y += 1
            Else
                ' In multi-resource mode a task with no group or subcontractor entry gets an extra
                ' blank row above its resource rows.
                values = (From q As TaskUsagePartValues In PartValueList Where q.TaskUid = d.Key AndAlso (q.isSubcontractor OrElse q.ResGroupName <> "")).ToList
                If multiResource And Not values.Any Then
                    WriteEmptyCells(excelSheet, coors.y, startColumn, _gp.Items.Count)
                    coors.y += 1
                End If
            End If

            For Each d2 In d.Value
                coors.x = startColumn
                Dim isResFact = False
                ' isResFact is True for a resource row that has no group-named or subcontractor
                ' entry for this task; it selects the ResFact and ResComment styles below.
                If multiResource AndAlso Not (From q As TaskUsagePartValues In PartValueList Where q.TaskUid = d.Key And q.ResUid = d2.Key And (q.ResGroupName <> "" Or q.isSubcontractor)).ToList.Any Then
                    isResFact = True
                End If

                Dim isReadOnly = False
                If (From q As TaskUsagePartValues In PartValueList Where q.ResUid = d2.Key And q.TaskUid = d.Key).Any Then
                    ' Single throws if two entries share this task and resource, so the pair must
                    ' be unique in PartValueList.
                    isReadOnly = (From q As TaskUsagePartValues In PartValueList Where q.ResUid = d2.Key And q.TaskUid = d.Key).Single.IsReadonly
                End If


                'conditional formatting
                Dim xConditionalFormatting As ExcelDocument.xConditionalFormatting = Nothing
                ' Fact cells are added to conditional formatting 0 only if the sheet has one,
                ' which InsertHeaderInto prepares when Fact and Comment are both on.
                If excelSheet.conditionalFormattings.cfList.ContainsKey(0) Then
                    xConditionalFormatting = excelSheet.conditionalFormattings.cfList(0)
                End If

                For Each d3 In d2.Value
                    Dim dateValues As TaskTimescaledValue() = d3.Value
                    For i = 0 To dateValues.Length - 1

                        Dim daCell As TaskTimescaledValue = dateValues(i)
                        If daCell Is Nothing Then Continue For

                        'xml data for timescale cell
                        Dim timescaleNamedRange As ExcelDocument.NamedRange = Nothing
                        Dim type As String = Nothing
                        Dim styleId As String = ""
                        Dim data As Object = Nothing
                        Dim deviationFormula As String = ""
                        Dim width As Double = 50F

                        'Timescale cell range and formating
                        If TypeOf daCell Is PlanDataValue Then 'plan values

                            Dim planValue = CType(daCell, PlanDataValue)

                            ' The range name is the task UID, plus "r" and the ResUid in
                            ' multi-resource mode, so each resource row gets its own range, for
                            ' example PlanTimephased42r7.
                            Dim planRangeName = "PlanTimephased" & planValue.Task.UniqueID.ToString
                            If multiResource Then planRangeName &= "r" & d2.Key
                            'значения в режиме чтения не должны попадать в NamedRanges, определяющие выгружаемую зону.
                            If Not isReadOnly Then
                                For Each name As ExcelDocument.NamedRange In excelSheet.NamedRanges
                                    If name.Name = planRangeName Then
                                        timescaleNamedRange = name
                                        Exit For
                                    End If
                                Next
                                ' The range is created the first time and then reused for the same
                                ' task and resource in later periods, so a single range collects
                                ' all plan cells in the row.
                                If timescaleNamedRange Is Nothing Then
                                    timescaleNamedRange = New ExcelDocument.NamedRange(planRangeName)
                                    excelSheet.NamedRanges.Add(timescaleNamedRange)
                                End If
                            End If
                            type = "Number"
                            data = planValue.Value
                            If showGant Then
                                If Not planValue.OutOfTask Then
                                    If planValue.IsBalanceValue Then
                                        styleId = "sGANT_Balance"
                                    Else
                                        styleId = "sGANT"
                                    End If
                                    ' A summary task overrides the balance or normal style for
                                    ' cells inside the task.
                                    If planValue.Task.Summary Then styleId = "sGANTsSUM"
                                Else
                                    styleId = "sGANTW"
                                End If
                            Else
                                styleId = ""
                            End If
                        End If

                        If TypeOf daCell Is FactDataValue Then

                            If xConditionalFormatting IsNot Nothing Then
                                ' The fact cell's own coordinates are registered before any write,
                                ' while coors still points at it.
                                xConditionalFormatting.AddRefCell(coors)
                            End If

                            Dim factValue = CType(daCell, FactDataValue)

                            Dim factRangeName = "ActualT" & factValue.Task.UniqueID.ToString
                            If multiResource Then factRangeName &= "r" & d2.Key
                            If Not isReadOnly Then
                                For Each name As ExcelDocument.NamedRange In excelSheet.NamedRanges
                                    If name.Name = factRangeName Then
                                        timescaleNamedRange = name
                                        Exit For
                                    End If
                                Next
                                If timescaleNamedRange Is Nothing Then
                                    timescaleNamedRange = New ExcelDocument.NamedRange(factRangeName)
                                    excelSheet.NamedRanges.Add(timescaleNamedRange)
                                End If
                            End If
                            type = "Number"
                            data = factValue.Value
                            If showGant Then
                                If Not factValue.OutOfTask Then
                                    ' Style precedence for fact cells inside the task is summary,
                                    ' then balance, then read-only, then a resource fact row, then
                                    ' the ordinary editable fact style.
                                    If factValue.Task.Summary Then
                                        styleId = "sGANTsSUM"
                                    ElseIf factValue.IsBalanceValue Then
                                        styleId = "sGANT_Balance"
                                    ElseIf isReadOnly Then
                                        styleId = "sGANT"
                                    ElseIf multiResource And isResFact Then
                                        styleId = "sGANT_ResFact"
                                    Else
                                        styleId = "sGANT_Fact"
                                    End If
                                Else
                                    If Not factValue.Task.Summary And Not isReadOnly Then
                                        styleId = "sGANTW_Fact"
                                    Else
                                        styleId = "sGANTW"
                                    End If
                                End If

                            Else
                                styleId = ""
                            End If
                        End If

                        If TypeOf daCell Is DeviationValue Then
                            type = "Number"
                            ' The deviation value holds the formula text, or an empty string when
                            ' InitPart set none; data stays Nothing, so the cell shows only the
                            ' formula result.
                            deviationFormula = daCell.Value
                            If Not daCell.OutOfTask Then
                                styleId = IIf(showGant, "sGANT", "")
                                ' Turns sGANT into sGANTsSUM for summary tasks; an empty style is
                                ' left as it is.
                                If daCell.Task.Summary And styleId = "sGANT" Then styleId = styleId + "sSUM"
                            Else
                                styleId = IIf(showGant, "sGANTW", "")
                            End If
                        End If

                        If TypeOf daCell Is CommentValue Then
                            Dim timeCommentValue = CType(daCell, CommentValue)

                            Dim timeCommentRangeName = "TimeComment" & timeCommentValue.Task.UniqueID.ToString
                            If multiResource Then timeCommentRangeName &= "r" & d2.Key
                            If Not isReadOnly Then
                                For Each name As ExcelDocument.NamedRange In excelSheet.NamedRanges
                                    If name.Name = timeCommentRangeName Then
                                        timescaleNamedRange = name
                                        Exit For
                                    End If
                                Next
                                If timescaleNamedRange Is Nothing Then
                                    timescaleNamedRange = New ExcelDocument.NamedRange(timeCommentRangeName)
                                    excelSheet.NamedRanges.Add(timescaleNamedRange)
                                End If
                            End If
                            type = "String"
                            data = daCell.Value
                            ' Comment styles follow the same precedence as fact styles, without a
                            ' balance case.
                            If Not daCell.OutOfTask Then
                                If daCell.Task.Summary Then
                                    styleId = "sGANTsSUM"
                                ElseIf isReadOnly Then
                                    styleId = "sGANT"
                                ElseIf multiResource And isResFact Then
                                    styleId = "sGANT_ResComment"
                                Else
                                    styleId = "sGANT_Comment"
                                End If
                            Else
                                If daCell.Task.Summary Or isReadOnly Then
                                    styleId = IIf(showGant, "sGANTW", "")
                                Else
                                    styleId = IIf(showGant, "sGANTW_Comment", "")
                                End If
                            End If
                            ' Comment columns are widened to 200, and all other value columns use
                            ' 50.
                            width = 200

                        End If
                        ' timescaleNamedRange is Nothing for read-only rows and for deviation
                        ' cells, so those cells are written without a range.
                        Dim xc As ExcelDocument.XCell = WriteCell(excelSheet, coors, data, type, "", timescaleNamedRange)
                        xc.StyleId = styleId
                        ' Every cell gets a formula assignment, which is the empty string for
                        ' anything but a deviation cell that has one.
                        xc.Formula = deviationFormula

                        coors.x += 1
                        If width > -1 Then
                            xc.Column.Width = width
                        End If

                    Next
                Next
                coors.y += 1

            Next

            ' Detail cells follow the last resource row of the task chosen by SetDetalisation.
            If _fixedDet And d.Key = _detTaskUid Then
                InsertDet(excelSheet, coors)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes dateCount times _emptyCellCount blank cells with the summary style along one row,
    ''' using its own coordinates so the caller's column is unchanged.
    ''' </summary>
    Private Sub WriteEmptyCells(sheet As ExcelDocument.XSheet, row As Integer, column As Integer, dateCount As Integer)
        Dim dc As ExcelDocument.Coordinates
        dc = New ExcelDocument.Coordinates(column, row)
        For i = 0 To dateCount - 1
            For j = 1 To _emptyCellCount
                WriteCell(sheet, dc, "", "String", "", Nothing).StyleId = "sGANTsSUM"
                dc.x += 1
            Next
        Next

    End Sub


End Class
''' <summary>
''' Adds no members to ResTimescaledValue; only its type differs.
''' </summary>
Public Class ResTurnoverValue
    Inherits ResTimescaledValue

End Class
''' <summary>
''' Adds no members to ResTimescaledValue; only its type differs.
''' </summary>
Public Class ResBalanceValue
    Inherits ResTimescaledValue

End Class

''' <summary>
''' Adds no members to ResTimescaledValue; only its type differs.
''' </summary>
Public Class ResTurnoverFactValue
    Inherits ResTimescaledValue

End Class
''' <summary>
''' Adds no members to ResTimescaledValue; only its type differs.
''' </summary>
Public Class ResBalanceFactValue
    Inherits ResTimescaledValue

End Class
