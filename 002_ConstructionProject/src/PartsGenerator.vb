' Lays out two blocks of an Excel exchange sheet from Microsoft Project data: per-resource value
' columns for exported tasks, and a project information header. ResColumnsPart must have Init
' called first. Init fills the column descriptors and per-task values that InsertHeaderInto and
' InsertInto then write as one row per task and one column per resource, followed by a row of SUM
' formulas over each column's named data range. HeaderPart reads the project dates and name in its
' constructor and, on InsertInto, writes label and value rows downward, adding named ranges and
' formulas for dates, finance figures and a ready flag. Both parts take coordinates ByRef so the
' caller continues from where each part stopped.
Imports Microsoft.Office.Interop

Partial Public Class ResColumnsPart
    Inherits ExchangeFormPart

    ''' <summary>
    ''' Tasks whose rows are produced; Nothing when built with the parameterless constructor, in
    ''' which case Init does nothing.
    ''' </summary>
    Private _exportedTasks As List(Of Microsoft.Office.Interop.MSProject.Task)
    ''' <summary>
    ''' Candidate columns; only resources assigned to at least one exported task become columns.
    ''' </summary>
    Private _exportedResources As List(Of MSProject.Resource)
    Private _resColumnsSettings As ExchangeSchema.ResColumns

    ''' <summary>
    ''' Per task, the value for each column, filled by Init in the same resource order as _resCols
    ''' so every row lines up with the header.
    ''' </summary>
    Private _resColsValues As New Dictionary(Of MSProject.Task, Dictionary(Of ResColDesc, Object))
    ''' <summary>
    ''' One descriptor per resource column, keyed by the resource object; insertion order is the
    ''' column order.
    ''' </summary>
    Private _resCols As New Dictionary(Of MSProject.Resource, ResColDesc)

    ''' <summary>
    ''' One resource column: header text, cell data type and style, and its resource. Init is the
    ''' only place these are created, and it sets DataType to Number and Style to sDBL.
    ''' </summary>
    Private Class ResColDesc
        Friend Header As String
        Friend DataType As String
        Friend Style As String
        Friend Resource As MSProject.Resource

        Friend Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' A single named range shared by all instances; InsertHeaderReportInto adds this same object
    ''' to each sheet it is given.
    ''' </summary>
    Public Shared ResNameRange As New ExcelDocument.NamedRange("Resource")

    ''' <summary>
    ''' Zero until Init has run.
    ''' </summary>
    Public ReadOnly Property ResColsCnt As Integer
        Get
            Return _resCols.Values.Count
        End Get
    End Property

    ''' <summary>
    ''' Adds the shared Resource named range to the sheet and writes a Resource header cell, which
    ''' is passed no range itself.
    ''' </summary>
    Public Sub InsertHeaderReportInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        sheet.NamedRanges.Add(ResNameRange)
        WriteHeaderCell(sheet, coors, "Resource", Nothing, "sHDR", "String")
    End Sub
    ''' <summary>
    ''' Writes one header cell per column in a ResColumn&lt;UniqueID&gt; range, moving right between
    ''' cells but not after the last, so coors ends on the last column; that last cell gets the
    ''' outline call.
    ''' </summary>
    Public Sub InsertHeaderInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        Dim colCnt As Integer = 1
        Dim allColCnt As Integer = _resCols.Values.Count
        For Each resCol In _resCols.Values
            Dim resColNamedRange As New ExcelDocument.NamedRange("ResColumn" & resCol.Resource.UniqueID.ToString)
            sheet.NamedRanges.Add(resColNamedRange)

            ' Unit suffix: work resources get the localized hours string, others their material
            ' label, and an empty suffix adds no parentheses. For example, a material Sand
            ' labelled t gives "Sand (t)", and with no label just "Sand".
            Dim resAddition As String = IIf(resCol.Resource.Type = MSProject.PjResourceTypes.pjResourceTypeWork,
                              My.Resources.DALREBEXLoc_strings.ML_hours,
                                resCol.Resource.MaterialLabel)
            Dim cell As ExcelDocument.XCell = WriteHeaderCell(sheet, coors, resCol.Header + IIf(resAddition = "", "", " (" & resAddition & ")"),
                        resColNamedRange,
                        "sHDR", "String")
            If colcnt < allColCnt Then
                coors.x += 1
                colCnt += 1
            Else
                SetColumnOutline(cell, 0, True, False)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each task from Init becomes a row and each resource column a cell, then one SUM formula per
    ''' column's data range. Init must run first, and SetDetalisation, if used, before this.
    ''' </summary>
    Public Sub InsertInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, showTsd As Boolean)
        Dim initCoors = coors
        ' Keyed by resource UniqueID so each cell can find its column's data range.
        Dim resNamedRanges As New Dictionary(Of Integer, ExcelDocument.NamedRange)
        For Each resCol In _resCols.Values
            Dim resColNamedRange As New ExcelDocument.NamedRange("ResColumnData" & resCol.Resource.UniqueID.ToString)
            sheet.NamedRanges.Add(resColNamedRange)
            resNamedRanges.Add(resCol.Resource.UniqueID, resColNamedRange)
        Next

        For Each taskColValues In _resColsValues
            coors.x = initCoors.x
            Dim curCoors = coors
            Dim exportingTask As MSProject.Task = taskColValues.Key

            Dim colCnt As Integer = 1
            Dim allColCnt As Integer = taskColValues.Value.Count
            For Each resColValue In taskColValues.Value
                ' Each column restarts at the row's top, because InsertDet moves coors.y down
                ' below the cell it follows.
                coors.y = curCoors.y
                Dim resCol As ResColDesc = resColValue.Key
                Dim value As Object = resColValue.Value

                Dim resColNamedRange As ExcelDocument.NamedRange = resNamedRanges(resCol.Resource.UniqueID)
                ' Summary task rows get the style with sSUM appended, so sDBL becomes sDBLsSUM.
                WriteCell(sheet, coors, value, resCol.DataType, resCol.Style & IIf(exportingTask.Summary, "sSUM", "").ToString, resColNamedRange)
                ' Only for the task chosen by SetDetalisation: blank rows go under every column
                ' cell of that row.
                If _fixedDet And exportingTask.UniqueID = _detTaskUid Then
                    InsertDet(sheet, coors, resCol, resColNamedRange)
                End If
                If colCnt < allColCnt Then
                    coors.x += 1
                    colCnt += 1
                End If
            Next

            ' After a detailed task this lands below its extra rows, because the last column left
            ' coors.y at their bottom. With the row at 5 and _detSize 3, y reaches 8, so the next
            ' task goes to row 9.
            coors.y += 1
        Next
        coors.x = initCoors.x
        ' With showTsd the totals go on the row just above the first data row; otherwise on the
        ' row after the last task.
        If showTsd Then coors.y = initCoors.y - 1
        For Each resNamedRange In resNamedRanges.Values
            resNamedRange.SolidRange()
            ' Each total sums its column's named data range by name.
            WriteCell(sheet, coors, Nothing, "String", "", Nothing).Formula = "SUM(" & resNamedRange.Name & ")"
            coors.x += 1
        Next
        ' Undoes the last step right so coors ends on the last total column.
        coors.x -= 1
    End Sub

    ''' <summary>
    ''' Writes _detSize empty cells below the current cell, in the column's style and data range,
    ''' leaving coors.y on the last of them.
    ''' </summary>
    Private Sub InsertDet(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, resCol As ResColDesc, resColNamedRange As ExcelDocument.NamedRange)
        For i As Integer = 1 To _detSize
            coors.y += 1
            WriteCell(sheet, coors, Nothing, "String", resCol.Style, resColNamedRange)
        Next
    End Sub

    Public Sub New(exportedTasks As List(Of MSProject.Task), exportedResources As List(Of MSProject.Resource), resColumnsSettings As ExchangeSchema.ResColumns)
        _exportedTasks = exportedTasks
        _exportedResources = exportedResources
        _resColumnsSettings = resColumnsSettings
    End Sub

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Call once before the insert methods; each task is added as a key to _resColsValues, so a
    ''' task cannot be added twice.
    ''' </summary>
    Public Sub Init(Optional openPeriod As TimesheetPeriod = Nothing)
        If _exportedTasks Is Nothing Then Return
        ' First pass: UniqueIDs of every resource assigned to any exported task, without
        ' duplicates.
        Dim uids As New List(Of Integer)
        For Each task As MSProject.Task In _exportedTasks
            For Each assn As MSProject.Assignment In task.Assignments
                If Not uids.Contains(assn.ResourceUniqueID) Then
                    uids.Add(assn.ResourceUniqueID)
                End If
            Next
        Next
        ' Second pass gives every task a value for every kept resource, so all rows have the same
        ' columns, with Nothing where the task has no assignment for that resource.
        For Each task As MSProject.Task In _exportedTasks
            Dim resValues As New Dictionary(Of ResColDesc, Object)
            For Each res As MSProject.Resource In _exportedResources
                If Not uids.Contains(res.UniqueID) Then Continue For
                ' When a resource group is set, resources of other groups are skipped.
                If _resColumnsSettings.ResGroup IsNot Nothing And (res.Group <> _resColumnsSettings.ResGroup) Then Continue For
                Dim colDesc As ResColDesc = Nothing
                ' A column descriptor is built once, while processing the first task, and later
                ' tasks reuse it. The sSUM style suffix is added per task row when writing.
                If Not _resCols.TryGetValue(res, colDesc) Then
                    colDesc = New ResColDesc
                    colDesc.Resource = res
                    _resCols.Add(res, colDesc)
                    ' The header comes from the resource name or code per settings; any other
                    ' header type leaves it Nothing.
                    Select Case _resColumnsSettings.HeaderType
                        Case ExchangeSchema.ResColumnHeaderTypes.ResName
                            colDesc.Header = res.Name
                        Case ExchangeSchema.ResColumnHeaderTypes.ResCode
                            colDesc.Header = res.Code
                    End Select
                    colDesc.DataType = "Number"
                    colDesc.Style = "sDBL"
                End If
                Dim value As Object = Nothing
                Dim assn As MSProject.Assignment = AssignmentHelper.GetAssnByRes(task, res)
                If assn IsNot Nothing Then
                    If _resColumnsSettings.FieldType = ExchangeSchema.ResColumnFieldTypes.ActualWork Then
                        ' Resources with UniqueID 0 or less keep a Nothing value.
                        If res.UniqueID > 0 Then
                            Dim assnStart As Date
                            Dim assnFinish As Date
                            If openPeriod Is Nothing Then
                                assnStart = task.Start
                                assnFinish = task.Finish
                            Else
                                assnStart = openPeriod.StartDate
                                ' The period's end date is its last day; the day after is passed so
                                ' that the last day is part of the range.
                                assnFinish = openPeriod.EndDate.AddDays(1)
                            End If
                            ' Daily actual work comes in minutes, so 480 and 240 sum to 720 and
                            ' the division below gives 12. Non-numeric entries are skipped; if
                            ' none is numeric, value stays Nothing.
                            Dim tsv As MSProject.TimeScaleValues = assn.TimeScaleData(assnStart, assnFinish,
                                      MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork,
                                        MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                            For Each tstv As MSProject.TimeScaleValue In tsv
                                If IsNumeric(tstv.Value) Then value += tstv.Value
                            Next
                            ' In hours for a work resource, a material's volume for a material.
                            If value IsNot Nothing Then value /= 60
                        End If
                    Else
                        ' Other field types read the assignment field named by the enum value and
                        ' pass it to ConvertWorkData with the resource type.
                        value = AssignmentHelper.GetAssnField(assn, _resColumnsSettings.FieldType.ToString)
                        AssignmentHelper.ConvertWorkData(value, _resColumnsSettings.FieldType.ToString, assn.ResourceType)
                    End If
                End If
                resValues.Add(colDesc, value)
            Next
            _resColsValues.Add(task, resValues)
        Next
    End Sub

    ''' <summary>
    ''' Set by SetDetalisation; until then InsertInto adds no extra rows.
    ''' </summary>
    Private _fixedDet As Boolean = False
    Private _detSize As Integer = -1
    Private _detTaskUid As Integer = -1
    ''' <summary>
    ''' Marks one task by UniqueID whose row in InsertInto gets size blank rows beneath it in every
    ''' column.
    ''' </summary>
    Public Sub SetDetalisation(taskUid As Integer, size As Integer)
        _fixedDet = True
        _detSize = size
        _detTaskUid = taskUid
    End Sub
End Class


Partial Public Class HeaderPart
    Inherits ExchangeFormPart

    Private _sheet As ExcelDocument.XSheet

    ''' <summary>
    ''' _coors is the moving write position; _leftTop keeps the block's left column so each row
    ''' starts there.
    ''' </summary>
    Private _coors As ExcelDocument.Coordinates
    Private _leftTop As ExcelDocument.Coordinates

    ''' <summary>
    ''' Captured from the active project when the part is constructed, not when it is inserted.
    ''' </summary>
    Private _projStart As Date
    Private _projEnd As Date
    Private _projCurDate As Date
    Private _projName As String
    Private _desc As String = ""
    Private _showFin As Boolean
    ''' <summary>
    ''' Stored as Double, so a fractional rate passed to the constructor is kept as given.
    ''' </summary>
    Private _discountRate As Double
    Private _currentPeriod As TimesheetPeriod
    ''' <summary>
    ''' Stays empty, and adds no row, unless SetBalanceRepTitle is called before InsertInto.
    ''' </summary>
    Private _balRepTitle As String = ""
    Private _readyFlag As Boolean = False

    ''' <summary>
    ''' Writes the block from coors downward and hands back the position of the last row written, at
    ''' the column of its last cell.
    ''' </summary>
    Public Sub InsertInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        _sheet = sheet
        _leftTop = coors
        _coors = coors
        ProjInfo(_desc, _showFin, _discountRate, _readyFlag)
        coors = _coors
    End Sub

    ''' <summary>
    ''' Reads start, finish, current date and name of the active project here, at construction.
    ''' </summary>
    Public Sub New(Optional desc As String = "", Optional showFin As Boolean = False, Optional discountRate As Double = 10, Optional readyFlag As Boolean = False, Optional currentPeriod As TimesheetPeriod = Nothing)
        _desc = desc
        _showFin = showFin
        _discountRate = discountRate
        _readyFlag = readyFlag
        Dim p As MSProject.Project = PPInterop.application.ActiveProject
        _projStart = p.ProjectStart
        _projEnd = p.ProjectFinish
        _projCurDate = p.CurrentDate
        _projName = p.Name
        _currentPeriod = currentPeriod
    End Sub

    Public Sub SetBalanceRepTitle(resGroupName As String)
        _balRepTitle = My.Resources.strings.EXCEL_BALANCEREPORT & " " & resGroupName
    End Sub

    ''' <summary>
    ''' Rows go in this order: title, start, finish and current date, then the current period,
    ''' finance figures and ready flag when set. Description lines and the balance report title come
    ''' last. Each later row advances y before writing, so _coors.y ends on the last written row.
    ''' </summary>
    Private Sub ProjInfo(Optional descr As String = "", Optional showFin As Boolean = False, Optional discountRate As Double = 10, Optional readyFlag As Boolean = False)
        AddProjInfoRow(My.Resources.strings.EXCEL_PROJINFO & " " & System.IO.Path.GetFileNameWithoutExtension(_projName), , , "sPRJINFO")
        _coors.y += 1
        AddProjInfoRow(My.Resources.strings.EXCEL_START, _projStart.ToShortDateString, "DateTime", "sDATEyyyy")
        _coors.y += 1
        AddProjInfoRow(My.Resources.strings.EXCEL_FINISH, _projEnd.ToShortDateString, "DateTime", "sDATEyyyy")
        _coors.y += 1

        Dim currentDateRange As New ExcelDocument.NamedRange("Info_CurrentDate")
        _sheet.NamedRanges.Add(currentDateRange)
        ' The cell joins Info_CurrentDate, and the =NOW() formula is set on it after the UTC time
        ' value.
        AddProjInfoRow(My.Resources.strings.EXCEL_CURDATE, Now.ToUniversalTime.ToString, "DateTime", "sDATEyyyy", currentDateRange, "=NOW()")

        If _currentPeriod IsNot Nothing Then
            Dim currentPeriodStartRange As New ExcelDocument.NamedRange("CurPerStart")
            _sheet.NamedRanges.Add(currentPeriodStartRange)
            _coors.y += 1
            AddProjInfoRow(My.Resources.strings.EXCEL_CURPERIODSTART, _currentPeriod.StartDate, "DateTime", "sDATE", currentPeriodStartRange)
            _coors.y += 1
            AddProjInfoRow(My.Resources.strings.EXCEL_CURPERIODFINISH, _currentPeriod.EndDate, "DateTime", "sDATE")
        End If

        If showFin Then
            Dim discountRateCell As New ExcelDocument.NamedRange("DiscountRate")
            _sheet.NamedRanges.Add(discountRateCell)
            _coors.y += 1
            AddProjInfoRow(My.Resources.strings.EXCEL_DISCOUNTRATE, discountRate, "Number", "sPCT", discountRateCell)
            ' XNPV and XIRR refer by name to DiscountRate and to ResourceRevenue_Calc and
            ' TimephasedData_Dates_Calc, which this class does not define; the formulas resolve
            ' only once the workbook has them.
            Dim npvFormula As String = "=XNPV(" & discountRateCell.Name & ",ResourceRevenue_Calc,TimephasedData_Dates_Calc)"
            _coors.y += 1
            ' A non-Nothing value is needed for AddProjInfoRow to write the value cell at all; the
            ' formula then sets the cell's content.
            AddProjInfoRow(My.Resources.strings.EXCEL_NPV, 0, "Number", "sNUM", Nothing, npvFormula)
            Dim irrFormula As String = "=XIRR(ResourceRevenue_Calc,TimephasedData_Dates_Calc)"
            _coors.y += 1
            AddProjInfoRow(My.Resources.strings.EXCEL_IRR, 0, "Number", "sPCT", Nothing, irrFormula)
        End If
        If readyFlag Then
            Dim readyFlagCell As New ExcelDocument.NamedRange("Ready")
            _sheet.NamedRanges.Add(readyFlagCell)
            _coors.y += 1
            AddProjInfoRow(My.Resources.strings.EXCEL_READYFLAG, "No", , , readyFlagCell)
        End If
        ' Each line of the description becomes its own row; an empty description still gives one
        ' empty row, since splitting an empty string yields one element.
        Dim descParts As String() = descr.Split(vbLf)
        For Each part In descParts
            _coors.y += 1
            AddProjInfoRow(part)
        Next

        If _balRepTitle <> "" Then
            _coors.y += 1
            AddProjInfoRow(_balRepTitle, , , "sPRJINFO")
        End If

    End Sub

    ''' <summary>
    ''' Writes a label at the block's left column and, only when infoValue is not Nothing, the value
    ''' one column right. The style applies to both cells, and a non-empty formula is set on the
    ''' value cell.
    ''' </summary>
    Private Sub AddProjInfoRow(infoDesc As String,
                               Optional infoValue As Object = Nothing, Optional infoValueType As String = "String",
                               Optional infoValueStyle As String = "",
                               Optional infoValueRange As ExcelDocument.NamedRange = Nothing, Optional infoValueFormula As String = "",
                               Optional Hide As Boolean = False)
        _coors.x = _leftTop.x
        Dim cell As ExcelDocument.XCell = WriteCell(_sheet, New ExcelDocument.Coordinates(_coors.x, _coors.y), infoDesc, "String", infoValueStyle, Nothing)
        If Hide Then
            cell.Row.Hidden = True
        End If
        If infoValue IsNot Nothing Then
            _coors.x += 1
            cell = WriteCell(_sheet, New ExcelDocument.Coordinates(_coors.x, _coors.y), infoValue, infoValueType, infoValueStyle, infoValueRange)
            If Not infoValueFormula = "" Then
                cell.Formula = infoValueFormula
            End If
        End If
    End Sub

End Class
