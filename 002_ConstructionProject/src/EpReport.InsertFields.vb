' Writes one Microsoft Project task's exported fields into an EPPlus worksheet as a block of
' cells: one column per valid field, or two when the field also shows a running total, and one row
' per reporting period. In assignment reports there is one row per period and per resource. Values
' come from the task through reflection, from assignment and resource fields, from time-scaled
' data, or from the distribution helpers GetValByDestribFo, GetValByDestribNormal and
' GetValByPeriod. The shared cursor _coors is moved as cells are written, so it must point at the
' task's first cell before the call. Empty replicated values are taken from earlier summary tasks
' in _exportedTasks, which is read by index below tIndex.
Imports OfficeOpenXml
Imports ConstructionProject.ExcelDocument
Imports System.Reflection
Imports Microsoft.Office.Interop.MSProject
Imports System.ComponentModel
Imports ConstructionProject.PPInterop

Partial Public Class EpReport
    ''' <summary>
    ''' Fills the cells for task t, where tIndex is t's position in _exportedTasks and gp supplies
    ''' the periods as start/finish pairs. Per-field running totals are carried from period to
    ''' period. After the field columns, the leading hierarchy columns of the extra rows are filled
    ''' from the row above.
    ''' </summary>
    Private Sub InsertFields(t As Task, tIndex As Integer, gp As GanttPeriod)
        Dim reportType As String = _exportSchema.ReportType
        Dim res As Resources = t.Resources 'assignments
        Dim r As Resource = Nothing
        Dim isTaskMaterial As Boolean
        Dim resourcesTypeList As New List(Of Resource)
        ' In task reports, the first assigned resource whose assignment has Flag20 set marks the
        ' task as material, and only that resource is kept in r. In other report types, every
        ' assigned resource that appears in _resourceList is kept for per-resource rows.
        If res.Count > 0 Then
            For Each _res As Resource In res
                If reportType = ReportTypeStruc.Task Then
                    Dim assn As Assignment = AssignmentHelper.GetAssnByRes(t, _res)
                    If (assn IsNot Nothing AndAlso AssignmentHelper.GetAssnField(assn, "Flag20")) Then
                        isTaskMaterial = True
                        r = _res
                        Exit For
                    End If
                Else
                    ' Matching uses Is, so a resource counts only when it is the same object held
                    ' in _resourceList.
                    If _resourceList.Any(Function(res_type) _res Is res_type) Then
                        resourcesTypeList.Add(_res)
                    End If
                End If
            Next
        End If
        ' A single Nothing entry makes the assignment loop run once per period, writing a
        ' task-level row with no resource name, when no resource matched.
        If resourcesTypeList.Count = 0 Then resourcesTypeList.Add(Nothing)

        Dim coors As Coordinates = CType(_coors, Coordinates)

        ''''' property loop
        For propsIndex As Integer = 0 To _fields.Count - 1
            Dim newField As FieldDesc = _fields(propsIndex)
            ' Spaces are removed so the name can be used directly as a Task property name with
            ' InvokeMember and TypeDescriptor.
            Dim fieldName As String = newField.Name.Replace(" ", "")
            Dim fieldItem As Integer = GetNumField(fieldName)
            ' This holds running totals keyed by resource UniqueID for the current field. It is
            ' recreated per field, so totals never mix between columns.
            Dim dicResDur As New Dictionary(Of Integer, Double)

            If newField.IsValid Then
                ' Every field column starts writing at the same row, coors.y, so the rows of all
                ' fields line up.
                _coors.y = coors.y
                Dim value As Object = Nothing
                Dim totalValue As Double = 0
                'property's value
                Dim clmnOutlineLevel As Integer = t.OutlineLevel

                ' A replicated field is read once from the task. When it is empty, the loop walks
                ' backwards through the already exported tasks and accepts only summary tasks with
                ' a lower outline level than the last one checked. For example, a level 3 task
                ' with an empty value skips level 3 rows, checks an empty level 2 summary (the
                ' bound becomes 2), then takes "A" from a level 1 summary.
                If newField.Replicate Then
                    value = t.GetType().InvokeMember(fieldName, BindingFlags.GetProperty, Nothing, t, Nothing)

                    If String.IsNullOrEmpty(value) Then
                        For taskIndex As Integer = tIndex - 1 To 0 Step -1
                            Dim parentTask As Task = _exportedTasks(taskIndex)
                            If parentTask IsNot Nothing Then
                                If parentTask.Summary AndAlso clmnOutlineLevel > parentTask.OutlineLevel Then
                                    clmnOutlineLevel = parentTask.OutlineLevel
                                    Dim pval As Object = parentTask.GetType().InvokeMember(fieldName, BindingFlags.GetProperty, Nothing, parentTask, Nothing)
                                    If Not String.IsNullOrEmpty(pval) Then
                                        value = pval
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If

                ''''''''''''''' time distributed data enumeration 
                Dim start As Object = t.Start
                Dim finish As Object = t.Finish
                ' Each period pair holds a start (Key) and finish (Value). A period is skipped
                ' when its start is set, the task's start/finish span does not overlap it, and
                ' IsBaselinesInReportingPeriod is False. A period whose start is the default Date
                ' is never skipped.
                For Each kvp As KeyValuePair(Of Date, Date) In gp.Items
                    Dim periodFinish As Date = kvp.Value
                    Dim textFinishInRange As Boolean = IsBaselinesInReportingPeriod(t, kvp)
                    If (kvp.Key <> Nothing) Then
                        If Not ((finish >= kvp.Key) AndAlso (start <= periodFinish)) AndAlso Not textFinishInRange Then
                            Continue For
                        End If
                    End If

                    ' True only for an accumulative field in the first Gantt period, when that
                    ' period does not begin at the project start. In that case the running total
                    ' is first fed with everything from the project start up to the day before the
                    ' period.
                    Dim lastDate As Object = (newField.Accumulative And kvp.Key = gp.GanttStart) And kvp.Key <> application.ActiveProject.ProjectStart

                    ''''''              T A S K  I N S E R T I O N S 
                    If reportType = ReportTypeStruc.Task Then
                        If Not newField.Replicate Then

                            ' Material, non-summary tasks with the byFO distribution use
                            ' GetValByDestribFo. The priming call over project start to the day
                            ' before the period discards its result and is made only for what it
                            ' does with totalValue.
                            If isTaskMaterial And newField.Distribution = DistribMetod.byFO And Not t.Summary Then
                                If lastDate Then 'distr. linear or on str date
                                    GetValByDestribFo(fieldName, r, t, New KeyValuePair(Of Date, Date)(pj.ProjectStart, kvp.Key.AddDays(-1)), totalValue)
                                End If
                                'data from mtask table inserting
                                value = GetValByDestribFo(fieldName, r, t, kvp, totalValue)
                            ElseIf newField.Distribution = DistribMetod.Linear Or (Not isTaskMaterial And newField.Distribution = DistribMetod.byFO) Then
                                value = GetValByDestribNormal(kvp, newField, t, gp)
                                totalValue = totalValue + value
                            ElseIf newField.Distribution = DistribMetod.WithLag Then
                                value = t.GetType().InvokeMember(fieldName, BindingFlags.GetProperty, Nothing, t, Nothing)
                                ' Boolean property values are replaced by localized True/False
                                ' text.
                                If value.GetType().Name = "Boolean" Then value = IIf(CBool(value), My.Resources.strings.EXCEL_EpReport_True, My.Resources.strings.EXCEL_EpReport_False)
                            End If

                        End If
                        ''''''Task's  WPAC, CPAC, EV - special values''''''
                        Try
                            ' For earned-value fields, the last numeric entry of the period's
                            ' time-scaled data is taken as the reading. The running total is
                            ' subtracted from it, so the cell holds the increase. For example,
                            ' readings of 500 then 800 give cells of 500 and 300, with the total
                            ' ending at 800. Any exception leaves the value as already set.
                            If (fieldName.Equals("BCWS") OrElse fieldName.Equals("ACWP") OrElse fieldName.Equals("BCWP")) Then
                                value = 0.0
                                Dim tsds As TimeScaleValues = t.TimeScaleData(kvp.Key, kvp.Value, GetTaskTsdCode(fieldName), TsUnits)
                                For i As Integer = tsds.Count To 1 Step -1
                                    If IsNumeric(tsds(i).Value) Then
                                        value = DVal(tsds(i).Value)
                                        Exit For
                                    End If
                                Next
                                If value <> 0 Then
                                    value = value - totalValue
                                    totalValue = totalValue + value
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        ' general work with data enumeration
                        If newField.Style = "sPCT" And IsNumeric(value) Then
                            ' Percent-styled fields are stored as fractions, so 75 becomes 0.75
                            ' for Excel percent formatting.
                            value = value / 100
                        End If

                        ' Date-named fields that come back as text rather than a date are written
                        ' as empty strings.
                        If fieldName.IndexOf("Start", StringComparison.Ordinal) >= 0 OrElse fieldName.IndexOf("Finish", StringComparison.Ordinal) >= 0 Then
                            If (value.GetType().Name = "String") Then
                                value = String.Empty
                            End If
                        End If

                        _worksheet.Cells(_coors.y, _coors.x).Value = value
                        If newField.Accumulative Then
                            ' An accumulative field occupies two columns: the period value, then
                            ' the running total.
                            _worksheet.Cells(_coors.y, _coors.x + 1).Value = totalValue
                        End If

                        ' period's date begin and end columns processing
                        If _insertPeriod Then
                            ' Period start and finish always go to the two fixed columns just past
                            ' all field columns, counted from the block's starting column.
                            _worksheet.Cells(_coors.y, coors.x + _fieldsCount).Value = kvp.Key
                            _worksheet.Cells(_coors.y, coors.x + _fieldsCount + 1).Value = kvp.Value
                        End If

                        ' shift one row down
                        _coors.y += 1

                        ''''  end of TASK's insert 
                    End If
                    ' ''''''''''''''' Work only with assignments, loop by resources '''''''''''''''
                    Dim unq As Integer = t.ID
                    ' Assignment reports write one row per period and per kept resource, or a
                    ' single resource-less row. The cursor row advances once per written row.
                    If reportType = ReportTypeStruc.Assignment Then
                        Dim resPath As String = ""

                        For Each _res As Resource In resourcesTypeList
                            ' Replicated fields keep the value inherited above for every resource
                            ' row. Other fields start each resource from Nothing.
                            If Not newField.Replicate Then value = Nothing 'Else value missed
                            Try
                                If _res IsNot Nothing Then  ' resource and assignment data inserting
                                    '' find an assignment due to resource
                                    If Not newField.Replicate Then
                                        Dim assignment As Assignment = Nothing
                                        ' The assignment is matched to the resource by GUID. If
                                        ' none matches, later uses of assignment throw inside the
                                        ' Try, and the row gets whatever value had been set
                                        ' before.
                                        For Each asg As Assignment In t.Assignments
                                            If asg.ResourceGuid = _res.Guid Then
                                                assignment = asg
                                                Exit For
                                            End If
                                        Next
                                        ' Resource-level fields: a work resource's MaterialLabel
                                        ' gets the localized hours label, and Type is spelled out
                                        ' from the resource type. Any other field is read by
                                        ' FieldId from the resource, with the localized yes/no
                                        ' flag text mapped to True/False text.
                                        If newField.ForResource Then
                                            If newField.Name = "MaterialLabel" AndAlso _res.Type = PjResourceTypes.pjResourceTypeWork Then
                                                value = My.Resources.DALREBEXLoc_strings.ML_hours
                                            ElseIf newField.Name = "Type" Then
                                                Select Case _res.Type
                                                    Case PjResourceTypes.pjResourceTypeMaterial
                                                        value = "Material"
                                                    Case PjResourceTypes.pjResourceTypeWork
                                                        value = "Work"
                                                    Case PjResourceTypes.pjResourceTypeCost
                                                        value = "Cost"
                                                    Case Else
                                                        value = ""
                                                End Select
                                            Else
                                                value = assignment.Resource.GetField(newField.FieldId)
                                                If value.GetType.Name = "String" Then
                                                    If value.Equals(My.Resources.strings.EXCEL_EpReport_Flag_No) Then
                                                        value = My.Resources.strings.EXCEL_EpReport_False
                                                    ElseIf value.Equals(My.Resources.strings.EXCEL_EpReport_Flag_Yes) Then
                                                        value = My.Resources.strings.EXCEL_EpReport_True
                                                    End If
                                                End If
                                            End If
                                        ElseIf fieldName.IndexOf("OutlineCode", StringComparison.Ordinal) >= 0 Then
                                            ' The outline code is looked up as a task property
                                            ' through TypeDescriptor by its exact name. If no
                                            ' property has that name, resPath keeps its previous
                                            ' value.
                                            Dim col = From fld In TypeDescriptor.GetProperties(t).Cast(Of Object)() _
                                                Select prop = CType(fld, PropertyDescriptor) _
                                                Where prop.Name = fieldName
                                            If col.Count > 0 Then
                                                resPath = col.First.GetValue(t)
                                            End If
                                            value = resPath
                                        ElseIf fieldName.Equals("BCWS") OrElse fieldName.Equals("BCWP") OrElse fieldName.Equals("ACWP") Then
                                            ' Each resource's earned-value total is restored from
                                            ' dicResDur, updated through GetValByDestribFo, and
                                            ' stored back, so every resource keeps its own running
                                            ' total for this field.
                                            If dicResDur.ContainsKey(_res.UniqueID) Then
                                                totalValue = dicResDur.Item(_res.UniqueID)
                                            Else
                                                dicResDur.Add(_res.UniqueID, 0)
                                                totalValue = 0
                                            End If
                                            value = GetValByDestribFo(fieldName, _res, t, kvp, totalValue)
                                            dicResDur(_res.UniqueID) = totalValue
                                        Else
                                            If dicResDur.ContainsKey(_res.UniqueID) Then
                                                totalValue = dicResDur.Item(_res.UniqueID)
                                            Else
                                                dicResDur.Add(_res.UniqueID, 0)
                                                totalValue = 0
                                            End If
                                            ' For byFO fields, a period with no start date is
                                            ' computed over the whole task span, from start to
                                            ' finish.
                                            If newField.Distribution = DistribMetod.byFO Then
                                                If (kvp.Key <> Nothing) Then
                                                    If lastDate Then 'distr. linear or on str date
                                                        GetValByDestribFo(fieldName, _res, t, New KeyValuePair(Of Date, Date)(pj.ProjectStart, kvp.Key.AddDays(-1)), totalValue)
                                                    End If
                                                    'data from mtask table inserting
                                                    value = GetValByDestribFo(fieldName, _res, t, kvp, totalValue)
                                                Else
                                                    value = GetValByDestribFo(fieldName, _res, t, New KeyValuePair(Of Date, Date)(start, finish), totalValue)
                                                End If
                                            Else
                                                ' When the assignment has no value for the field,
                                                ' the listed fields fall back to task values.
                                                ' Durations are converted from DateDifference
                                                ' minutes to days, so 960 minutes with 8 hours per
                                                ' day gives 960 / 480 = 2 days. Any other field name
                                                ' leaves the Try at once, so the row is written with
                                                ' Nothing and the running total is not stored.
                                                value = AssignmentHelper.GetAssnField(assignment, fieldName)

                                                If value Is Nothing AndAlso Not assignment Is Nothing Then
                                                    Select Case fieldName
                                                        Case "PercentComplete"
                                                            value = t.PercentComplete
                                                        Case "PhysicalPercentComplete"
                                                            value = t.PhysicalPercentComplete
                                                        Case "SVPercent"
                                                            value = t.SVPercent
                                                        Case "CVPercent"
                                                            value = t.CVPercent
                                                        Case "SPI"
                                                            value = t.SPI
                                                        Case "CPI"
                                                            value = t.CPI
                                                        Case "SV"
                                                            value = t.SV
                                                        Case "CV"
                                                            value = t.CV
                                                        Case "ID"
                                                            value = t.ID
                                                        Case "Duration"
                                                            value = application.DateDifference(assignment.Start, assignment.Finish) / (60 * application.ActiveProject.HoursPerDay)
                                                        Case "BaselineDuration"
                                                            ' Baseline durations are computed only when the
                                                            ' baseline start is a Date. A failing calculation
                                                            ' leaves value as Nothing.
                                                            If TypeOf assignment.BaselineStart Is Date Then
                                                                Try
                                                                    value = application.DateDifference(assignment.BaselineStart, assignment.BaselineFinish) / (60 * application.ActiveProject.HoursPerDay)
                                                                Catch
                                                                    Exit Select
                                                                End Try
                                                            End If
                                                        Case "DurationVariance"
                                                            If TypeOf assignment.BaselineStart Is Date Then
                                                                Try
                                                                    ' The variance is baseline days minus current days:
                                                                    ' a 3-day baseline against a 2-day current duration
                                                                    ' gives 1.
                                                                    value = application.DateDifference(assignment.BaselineStart, assignment.BaselineFinish) / (60 * application.ActiveProject.HoursPerDay) _
                                                                           - application.DateDifference(assignment.Start, assignment.Finish) / (60 * application.ActiveProject.HoursPerDay)
                                                                Catch
                                                                    Exit Select
                                                                End Try
                                                            End If
                                                        Case Else
                                                            Exit Try
                                                    End Select
                                                End If
                                                If value IsNot Nothing Then
                                                    Try
                                                        ' After conversion, a positive numeric Linear value
                                                        ' is spread over this period by GetValByPeriod using
                                                        ' the task's start and finish. Other values only get
                                                        ' Boolean-to-text mapping. Numeric results are added
                                                        ' to the resource's running total.
                                                        AssignmentHelper.ConvertWorkData(value, fieldName, assignment.ResourceType)
                                                        If newField.Distribution = DistribMetod.Linear Then
                                                            If IsNumeric(value) And value > 0 Then
                                                                value = GetValByPeriod(value, gp, kvp, t.Start, t.Finish)
                                                            End If
                                                        Else
                                                            If value.GetType.Name = "Boolean" Then value = IIf(CBool(value), My.Resources.strings.EXCEL_EpReport_True, My.Resources.strings.EXCEL_EpReport_False)
                                                        End If
                                                        If IsNumeric(value) Then totalValue += value
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            End If
                                            ' Work fields of work resources, except
                                            ' PercentWorkComplete, are divided by 60 (480 becomes
                                            ' 8). The running total stored on the next line was
                                            ' summed before this division.
                                            If assignment.ResourceType = PjResourceTypes.pjResourceTypeWork AndAlso fieldName.IndexOf("Work", StringComparison.Ordinal) >= 0 AndAlso IsNumeric(value) AndAlso Not fieldName.Equals("PercentWorkComplete") Then
                                                value = value / 60
                                            End If
                                            dicResDur(_res.UniqueID) = totalValue
                                        End If
                                    End If
                                Else
                                    ' For resource-less rows, GetDurFieldValues is tried first,
                                    ' and when it returns True the rest of this block is skipped.
                                    ' Otherwise PeakUnits is 0, the resource Type field is blank,
                                    ' and other non-replicated fields are distributed with
                                    ' GetValByDestribNormal.
                                    If GetDurFieldValues(fieldName, t, value) Then
                                        Exit Try
                                    End If
                                    If (fieldName = "PeakUnits") Then
                                        value = 0.0
                                    Else
                                        If Not newField.Replicate Then
                                            If newField.ForResource AndAlso fieldName = "Type" Then
                                                value = ""
                                            Else
                                                value = GetValByDestribNormal(kvp, newField, t, gp)
                                            End If
                                        End If
                                    End If
                                    If value IsNot Nothing AndAlso value.GetType().Name = "Boolean" Then value = IIf(CBool(value), My.Resources.strings.EXCEL_EpReport_True, My.Resources.strings.EXCEL_EpReport_False)
                                End If
                            Catch ex As Exception
                            End Try
                            ' The running total written next to an accumulative field is the
                            ' resource's stored total, or 0 for a resource-less row.
                            Dim resTotalValue As Double = 0
                            ' ''''''Work only for measure type inserting'''''''
                            If _res IsNot Nothing AndAlso dicResDur.ContainsKey(_res.UniqueID) Then
                                resTotalValue = dicResDur.Item(_res.UniqueID)
                            End If

                            If newField.Style = "sPCT" And IsNumeric(value) Then
                                value = value / 100
                                resTotalValue = resTotalValue / 100
                            End If

                            ' Unlike the task branch, date-named fields returned as text become
                            ' Nothing here.
                            If fieldName.IndexOf("Start", StringComparison.Ordinal) >= 0 OrElse fieldName.IndexOf("Finish", StringComparison.Ordinal) >= 0 Then
                                If (value.GetType.Name = "String") Then
                                    value = Nothing
                                End If
                            End If
                            ' OutlineNumber always shows the task's own outline number, whatever
                            ' value was produced above.
                            If fieldName = "OutlineNumber" Then
                                value = t.OutlineNumber
                            End If
                            _worksheet.Cells(_coors.y, _coors.x).Value = value
                            If newField.Accumulative Then
                                _worksheet.Cells(_coors.y, _coors.x + 1).Value = resTotalValue
                            End If
                            If _res IsNot Nothing Then
                                ' The resource name is written both at the first column past the
                                ' fields and at _resourceInsertX. The period dates therefore move
                                ' one column right compared with task reports.
                                _worksheet.Cells(_coors.y, coors.x + _fieldsCount).Value = _res.Name
                                _worksheet.Cells(_coors.y, _resourceInsertX).Value = _res.Name
                            End If
                            If _insertPeriod Then
                                _worksheet.Cells(_coors.y, coors.x + _fieldsCount + 1).Value = kvp.Key
                                _worksheet.Cells(_coors.y, coors.x + _fieldsCount + 2).Value = kvp.Value
                            End If

                            ' shift one row down
                            _coors.y += 1
                        Next
                    End If
                Next

                ' shift 
                _coors.x += IIf(newField.Accumulative, 2, 1)
            End If
        Next

        ' columns cleanup
        For col = coors.y + 1 To _coors.y - 1
            ' The outer variable walks rows and the inner one walks columns. For each row after
            ' the first in this task's block, the hierarchy columns are copied from the row above,
            ' from _coorsStart.x + _levelHierarchy * 2 + 1 (one more when _isResInsert is set)
            ' down to _coorsStart.x. Rows are visited top-down, so the first row's labels cascade
            ' to every later row.
            For row = (_coorsStart.x + (_levelHierarchy * 2) + 1) + IIf(_isResInsert, 1, 0) To _coorsStart.x Step -1
                _worksheet.Cells(col, row).Value = _worksheet.Cells(col - 1, row).Value
            Next
        Next
    End Sub

End Class
