' Links configured task columns to the resource assignments of the active MS Project project, in
' both directions. Write paths push a number typed into a task field down to a matching
' assignment, either as one field value or spread over working days in timescaled slices. Read
' paths sum assignment values back into the task field. The constructor splits the project's total
' period once into joined year, month and day periods, and every period-based read and write
' reuses that cached list. InitVC, UpdateManually and UpdateTimescaledColumns are entry points
' that choose per column and task whether to write or read.
Imports ConstructionProject.Modules
Imports Microsoft.Office.Interop

Public Class VCAdapter
    ''' <summary>
    ''' Column definitions this adapter works on; read by every public method and exposed unchanged
    ''' through SettingsPool.
    ''' </summary>
    Private visColPool As VCSettingsPool
    ''' <summary>
    ''' Project start and finish taken in the constructor; period-based columns are refused while it
    ''' is not set.
    ''' </summary>
    Private period As TotalPeriod
    ''' <summary>
    ''' Joined periods built once in the constructor, so later changes to the project dates are not
    ''' seen until a new adapter is made.
    ''' </summary>
    Private timescaledPeriods As List(Of TimescaledPeriod)

    Private logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
    Private modName As String = My.Resources.strings.GL_mod_vc

    Public ReadOnly Property SettingsPool As VCSettingsPool
        Get
            Return visColPool
        End Get
    End Property

    Public Sub New(ByVal visColPool As VCSettingsPool)
        Me.visColPool = visColPool
        ' Order matters: the period must exist before its dates are split into timescaled periods
        ' on the next line.
        period = New TotalPeriod(PPInterop.application.ActiveProject)
        timescaledPeriods = getTimescaledPeriods(period.StartDate, period.EndDate)
    End Sub

#Region "periods"
    ''' <summary>
    ''' Get joint timescaledPeridos from start to end Date
    ''' </summary>
    ''' <param name="startDate"></param>
    ''' <param name="endDate"></param>
    ''' <returns>List of TimescaledPeriod</returns>
    ''' <remarks></remarks>
    Private Function getTimescaledPeriods(startDate As Date?, endDate As Date?) As List(Of TimescaledPeriod)
        ' Either date missing leaves the list empty, so period-based reads add nothing and writes
        ' find no slices.
        Dim periodsList As New List(Of TimescaledPeriod)
        If startDate.HasValue And endDate.HasValue Then
            ' Starts at year granularity; fillPeriodsList drops to months and then days only where
            ' a year or month is not fully covered.
            fillPeriodsList(startDate.Value, endDate.Value, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleYears, periodsList)
        End If
        Return getJointPeriods(periodsList)
    End Function


    ''' <summary>
    ''' Counts calendar days from start to end, both ends included, whose day entry in the given MS
    ''' Project calendar is marked working; start later than end gives 0.
    ''' </summary>
    Private Function countWorkingDays(startDate As Date, endDate As Date, calendar As MSProject.Calendar) As Integer
        Dim workingDays As Integer = 0
        While startDate.Date <= endDate.Date
            If Not calendar.Years(startDate.Year).Months(startDate.Month).Days(startDate.Day).Working Then
            Else
                workingDays += 1
            End If
            ' Works on a by-value copy of the start date, so the caller's date is not moved.
            startDate = startDate.AddDays(1)
        End While
        Return workingDays
    End Function


    ''' <summary>
    ''' Fills the List of periods according to start and end date multiply filtered by timescaleUnit
    ''' </summary>
    ''' <param name="startDate"></param>
    ''' <param name="endDate"></param>
    ''' <param name="units"></param>
    ''' <param name="periodsList"></param>
    ''' <remarks></remarks>
    Private Sub fillPeriodsList(startDate As Date, endDate As Date, units As Microsoft.Office.Interop.MSProject.PjTimescaleUnit, periodsList As List(Of TimescaledPeriod))
        Dim firstDate As Date
        Dim lastDate As Date
        Dim nextUnits As Microsoft.Office.Interop.MSProject.PjTimescaleUnit
        While startDate <= endDate
            firstDate = getFirstDateOfPeriod(startDate, units)
            lastDate = getLastDateOfPeriod(startDate, units)
            ' For day units first and last date equal the start date, so a day is always added and
            ' the day branch of the recursion is not reached.
            If startDate = firstDate And lastDate <= endDate Then
                periodsList.Add(New TimescaledPeriod(firstDate, lastDate, units))
            Else
                Select Case units
                    Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleYears
                        nextUnits = Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleMonths
                    Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleMonths
                        nextUnits = Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays
                    Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays
                        nextUnits = Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays
                End Select
                ' The recursive range is clipped to whichever comes first, the end of the current
                ' unit or the overall end date, so no period extends past endDate.
                fillPeriodsList(startDate, IIf(lastDate < endDate, lastDate, endDate), nextUnits, periodsList)
            End If
            ' Jumps to the day after the current unit, whether it was added whole or split by the
            ' recursion.
            startDate = lastDate.AddDays(1)
        End While
    End Sub


    ''' <summary>
    ''' Start of the year or month holding d; for any other unit, including days, d is returned
    ''' unchanged.
    ''' </summary>
    Private Function getFirstDateOfPeriod(d As Date, units As Microsoft.Office.Interop.MSProject.PjTimescaleUnit) As Date
        Dim temp As Date = d
        Select Case units
            Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleYears
                temp = New Date(d.Year, 1, 1)
            Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleMonths
                temp = New Date(d.Year, d.Month, 1)
        End Select
        Return temp
    End Function


    ''' <summary>
    ''' Last day of the year or month holding d, found as the first day of the next unit minus one
    ''' day; other units return d.
    ''' </summary>
    Private Function getLastDateOfPeriod(d As Date, units As Microsoft.Office.Interop.MSProject.PjTimescaleUnit) As Date
        Dim temp As Date = d
        Select Case units
            Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleYears
                temp = New Date(d.Year, 1, 1)
                temp = temp.AddYears(1)
                temp = temp.AddDays(-1)
            Case Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleMonths
                temp = New Date(d.Year, d.Month, 1)
                temp = temp.AddMonths(1)
                temp = temp.AddDays(-1)
        End Select
        Return temp
    End Function


    ''' <summary>
    ''' Merges runs of neighbouring periods with the same unit into one entry, so the example above
    ''' collapses to three periods: days, months, days. The input order from fillPeriodsList is
    ''' chronological, which is why only the previous entry is compared. An empty list gives an
    ''' empty result.
    ''' </summary>
    Private Function getJointPeriods(periods As List(Of TimescaledPeriod)) As List(Of TimescaledPeriod)
        Dim _res As New List(Of TimescaledPeriod)

        Dim prevUnit As Microsoft.Office.Interop.MSProject.PjTimescaleUnit
        Dim prevPeriod As TimescaledPeriod = Nothing
        If periods.Count > 0 Then
            ' The first period is kept as is and becomes the target that later same-unit periods
            ' are combined into.
            prevPeriod = periods(0)
            prevUnit = prevPeriod.Units
            _res.Add(prevPeriod)
        End If
        For i As Integer = 1 To periods.Count - 1
            ' Getting the next period.
            Dim nextPeriod As TimescaledPeriod = periods(i)
            ' If the unit does not match the previous period, then we save it.
            ' Otherwise, we combine the periods.
            If Not nextPeriod.Units = prevUnit Then
                _res.Add(nextPeriod)
                prevPeriod = nextPeriod
                prevUnit = nextPeriod.Units
            Else
                ' Extending the previous period.
                prevPeriod.Combine(nextPeriod)
            End If
        Next

        Return _res
    End Function
#End Region


    ''' <summary>
    ''' Chooses per column linked to the assignment whether the task field drives the assignment or
    ''' the other way round. A positive task value is written only when no other assignment on the
    ''' task shares the resource name, or the group for group columns; otherwise the field is
    ''' refreshed from the assignments.
    ''' </summary>
    Public Sub InitVC(assn As MSProject.Assignment)
        Dim workVar As Double = 0
        If Not assn Is Nothing Then
            Dim t As MSProject.Task = assn.Task
            For Each vc As VisualColumn In visColPool.GetColumns(assn)
                Try
                    ' A field that cannot be read counts as 0, which sends the column down the
                    ' read path.
                    workVar = t.GetField(vc.VisColumnField)
                Catch ex As Exception
                    workVar = 0
                End Try
                'Проверка на наличие уже подставленных значений
                Dim isExist As Boolean = False
                For Each tAssn As MSProject.Assignment In t.Assignments
                    ' The assignment being initialised is skipped, so only other assignments can
                    ' block the write.
                    If tAssn.UniqueID = assn.UniqueID Then Continue For
                    If vc.IsGroup Then
                        If tAssn.Resource.Group = assn.Resource.Group Then isExist = True
                    Else
                        If tAssn.Resource.Name = assn.Resource.Name Then
                            isExist = True
                        End If
                    End If
                Next
                If workVar > 0 And Not isExist Then
                    WriteVC(vc, t)
                Else
                    ReadVC(vc, t)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes one column's value for task t into the matching assignment. Only columns with the WO
    ''' update action are written. When no value is passed, the task field itself is used. Period
    ''' columns spread the value over working days of the cached periods; other columns set the
    ''' linked assignment field directly. Each successful write ends by refreshing the
    ''' percent-complete field.
    ''' </summary>
    Public Sub WriteVC(vc As VisualColumn, t As MSProject.Task, Optional valueTowrite As Object = Nothing)
        If vc.UpdateAction = VisualColumn.ELinkWithAssn.WO Then
            If Not t Is Nothing Then
                Dim isRefreshActuals As Boolean = False
                ' Name columns whose resource is virtual are skipped entirely; group columns are
                ' written whatever the resource.
                If vc.IsGroup OrElse Not Modules.ResourceBudget.ResIsVirtual(vc.LinkParam) Then 'Если ресурс не "виртуальный", то обновляем VC
                    If vc.OnPeriod And Not period.IsSet() Then
                        Dim mesg As String = String.Format(My.Resources.messages.VC_period, PPInterop.application.FieldConstantToFieldName(vc.VisColumnField), t.Name)
                        logger.Log(New ErrorEntry(My.Resources.messages.VC_refresh, mesg), modName)
                        Return
                    End If

                    Dim res As MSProject.Resource = Nothing
                    Dim isGroup As Boolean = True
                    Dim wAssn As MSProject.Assignment = Nothing

                    ' Callers like InitVC and UpdateManually pass nothing, so the current task
                    ' field value becomes the value to write.
                    If valueTowrite = Nothing Then
                        Try
                            valueTowrite = t.GetField(vc.VisColumnField)
                        Catch ex As Exception
                            valueTowrite = 0
                        End Try
                    End If

                    ' Non-numeric text is cut down to its leading number using the culture's
                    ' decimal separator. For example with separator "," the text "12,5 m" becomes
                    ' "12,5"; text without a leading digit is logged and nothing is written.
                    If Not IsNumeric(valueTowrite) Then
                        Dim decimalSeparator As String = PPInterop.PpCulture.NumberFormat.NumberDecimalSeparator
                        Dim pattern As String = "^[0-9]+(\" & decimalSeparator & "[0-9]+)?"
                        Dim validWorkVar As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(CStr(valueTowrite), pattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                        If validWorkVar.Value <> "" Then
                            valueTowrite = validWorkVar.Value
                        Else
                            Dim mesg As String = String.Format(My.Resources.messages.VC_number, valueTowrite)
                            logger.Log(New ErrorEntry(My.Resources.messages.VC_refresh, mesg), modName)
                            Return
                        End If
                    End If

                    ' Group columns look only among resources already on the task; name columns
                    ' search the whole project. isGroup is cleared on the group path, so new
                    ' assignments are created only for name columns.
                    If vc.IsGroup Then
                        res = ResourceHelper.GetFirstResByFieldValue(MSProject.PjField.pjResourceGroup, vc.LinkParam, t.Resources)
                        isGroup = False
                    Else
                        res = ResourceHelper.GetFirstResByFieldValue(MSProject.PjField.pjResourceName, vc.LinkParam, PPInterop.application.ActiveProject.Resources)
                    End If
                    If Not res Is Nothing Then
                        wAssn = AssignmentHelper.GetAssnByRes(t, res)
                        ' A zero value never creates an assignment, so clearing a column does not
                        ' add an empty one.
                        If isGroup And wAssn Is Nothing And valueTowrite <> 0 Then
                            '"Если ресурс является спецификацией"
                            wAssn = AssignmentHelper.CreateAssnByRes(t, res, True)
                        End If
                    End If
                    If Not wAssn Is Nothing Then
                        If vc.OnPeriod Then
                            Dim _dVal As Double = CDbl(valueTowrite)
                            Dim _value As Object = _dVal
                            ' The value is converted back into the assignment's stored units for
                            ' the linked data before it is split.
                            AssignmentHelper.ConvertWorkDataRev(_value, vc.LinkedData, wAssn.Resource.Type)
                            _dVal = CDbl(_value)

                            Dim _cal As MSProject.Calendar = Nothing
                            ' Work resources use the task calendar only when the task ignores
                            ' resource calendars, otherwise the resource calendar. Material and
                            ' cost resources use the task calendar, falling back to the project
                            ' calendar.
                            Select Case wAssn.ResourceType
                                Case MSProject.PjResourceTypes.pjResourceTypeWork
                                    If Not t.CalendarObject Is Nothing And t.IgnoreResourceCalendar Then
                                        _cal = t.CalendarObject
                                    Else
                                        _cal = wAssn.Resource.Calendar
                                    End If
                                Case MSProject.PjResourceTypes.pjResourceTypeMaterial
                                    If Not t.CalendarObject Is Nothing Then
                                        _cal = t.CalendarObject
                                    Else
                                        _cal = PPInterop.application.ActiveProject.Calendar
                                    End If
                                Case MSProject.PjResourceTypes.pjResourceTypeCost
                                    If Not t.CalendarObject Is Nothing Then
                                        _cal = t.CalendarObject
                                    Else
                                        _cal = PPInterop.application.ActiveProject.Calendar
                                    End If
                            End Select

                            ' Spreads the value evenly per working day. Example: 100 over periods
                            ' holding 20 working days gives 5 per day. A monthly slice with 8
                            ' working days then receives 40.
                            Dim _workingCount As Integer = 0
                            For Each _tsPeriod As TimescaledPeriod In timescaledPeriods
                                _workingCount += countWorkingDays(_tsPeriod.BeginDate, _tsPeriod.EndDate, _cal)
                            Next
                            Dim _corrVal As Double = _dVal / _workingCount
                            For Each _tsPeriod As TimescaledPeriod In timescaledPeriods
                                ' The end is pushed one day on because the timescale range ends at
                                ' the start of that day; using each period's own unit keeps whole
                                ' months as single slices.
                                Dim _tsValues As MSProject.TimeScaleValues = wAssn.TimeScaleData(_tsPeriod.BeginDate, _tsPeriod.EndDate.AddDays(1), PPInterop.GetTsdCode(vc.LinkedData), _tsPeriod.Units, 1)
                                For Each _tsValue As MSProject.TimeScaleValue In _tsValues
                                    Dim _start As Date = _tsValue.StartDate
                                    Dim _finish As Date = _tsValue.EndDate
                                    ' A slice's end date is the start of the next slice, so one
                                    ' day is taken off to count only days inside it.
                                    Dim _workingPeriod As Integer = countWorkingDays(_start, _finish.AddDays(-1), _cal)
                                    ' Slices without working days keep their existing value.
                                    If _workingPeriod <> 0 Then
                                        _tsValue.Value = _corrVal * _workingPeriod
                                        If vc.LinkedData = "ActualWork" Then isRefreshActuals = True
                                    End If
                                    GC.Collect()
                                    GC.WaitForPendingFinalizers()
                                Next
                            Next
                        Else
                            ' Non-period columns hand the value, as text, to the helper that sets
                            ' the linked assignment field.
                            AssignmentHelper.SetAssnField(wAssn, vc.LinkedData, valueTowrite.ToString(), Nothing)
                            If vc.LinkedData = "ActualWork" Then isRefreshActuals = True
                        End If
                        ' After actual work is written, automatic actual calculation is switched
                        ' off for the assignment.
                        If isRefreshActuals Then Modules.ResourceBudget.DisableActualCalculation(wAssn)
                        calcPercentWorkComplete(t)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes one column on every task of the active project.
    ''' </summary>
    Public Sub ReadVC(vc As VisualColumn)
        For Each t As MSProject.Task In PPInterop.application.ActiveProject.Tasks
            ReadVC(vc, t)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds task field t from the assignments matching the column: by resource group for group
    ''' columns, by resource name otherwise. Values are summed over the cached periods for period
    ''' columns, or read from the linked field, and converted before adding. Application state is
    ''' disabled around the work and restored on both the normal and the failing path; failures are
    ''' rethrown wrapped as ReadVCException.
    ''' </summary>
    Public Sub ReadVC(vc As VisualColumn, t As MSProject.Task)
        If vc.UpdateAction = VisualColumn.ELinkWithAssn.RO Or vc.UpdateAction = VisualColumn.ELinkWithAssn.WO Then
            If Not t Is Nothing Then
                If vc.IsGroup OrElse Not Modules.ResourceBudget.ResIsVirtual(vc.LinkParam) Then
                    If vc.OnPeriod And Not period.IsSet() Then
                        Dim mesg As String = String.Format(My.Resources.messages.VC_period, PPInterop.application.FieldConstantToFieldName(vc.VisColumnField), t.Name)
                        logger.Log(New ErrorEntry(My.Resources.messages.VC_refresh, mesg), modName)
                        Return
                    End If

                    Dim resLabel As String = ""
                    Dim res As New List(Of MSProject.Assignment)
                    For Each assn As MSProject.Assignment In t.Assignments
                        If vc.IsGroup Then
                            If assn.Resource.Group = vc.LinkParam Then
                                res.Add(assn)
                                ' With several matches the label of the last matching assignment
                                ' is the one used.
                                resLabel = assn.Resource.MaterialLabel
                            End If
                        Else
                            If assn.Resource.Name = vc.LinkParam Then
                                res.Add(assn)
                                resLabel = assn.Resource.MaterialLabel
                            End If
                        End If
                    Next
                    Dim curState As AppState = AppState.Disable(False, True, True)
                    Try
                        Dim sum As Double = 0
                        For Each assn As MSProject.Assignment In res
                            Dim wVal As Double = 0
                            If vc.OnPeriod Then
                                For Each _tsPeriod As TimescaledPeriod In timescaledPeriods
                                    Dim _tsValues As MSProject.TimeScaleValues = assn.TimeScaleData(_tsPeriod.BeginDate, _tsPeriod.EndDate.AddDays(1), PPInterop.GetTsdCode(vc.LinkedData), _tsPeriod.Units, 1)
                                    For Each _tsValue As MSProject.TimeScaleValue In _tsValues
                                        ' Slices with no data come back as empty values and are
                                        ' left out of the sum.
                                        If _tsValue.Value.ToString <> "" Then wVal += _tsValue.Value
                                        GC.Collect()
                                        GC.WaitForPendingFinalizers()
                                    Next
                                Next
                            Else
                                wVal = AssignmentHelper.GetAssnField(assn, vc.LinkedData)
                            End If
                            AssignmentHelper.ConvertWorkData(wVal, vc.LinkedData, assn.ResourceType)
                            sum += wVal
                        Next
                        Dim nVal = CObj(sum)

                        '"Только для PjTaskField"
                        If resLabel <> "" And vc.VisColumnField.ToString.StartsWith("pjTaskText", StringComparison.InvariantCultureIgnoreCase) Then nVal = sum.ToString + " " + resLabel
                        ' A field that rejects the value is left as it was without stopping the
                        ' read.
                        Try
                            t.SetField(vc.VisColumnField, CStr(nVal))
                        Catch ex As Exception
                        End Try
                    Catch ex As Exception
                        AppState.Revert(curState)
                        Throw New Exception("ReadVCException", ex)
                    End Try
                    AppState.Revert(curState)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes every column for one task, iterating a copy of the pool's values taken before any
    ''' read runs.
    ''' </summary>
    Public Sub ReadAllVC(t As MSProject.Task)
        Dim arr(visColPool.Values.Count - 1) As VisualColumn
        visColPool.Values.CopyTo(arr, 0)

        For Each vc As VisualColumn In arr
            ReadVC(vc, t)
        Next
    End Sub

    ''' <summary>
    ''' Fills columns from virtual assignments passed in rather than from the project. When a period
    ''' is given, period columns linked to ActualWork are filled. Without one, or for non-period
    ''' columns, only Work columns are filled. Only name columns count, matched on the virtual
    ''' assignment's resource name, and their converted Work values are summed.
    ''' </summary>
    Public Sub ReadAllVCVirtual(t As MSProject.Task, ByRef assignments As ResourceBudget.AssignmentValues, Optional ByRef per As TotalPeriod = Nothing)
        If Not t Is Nothing Then
            For Each vc As VisualColumn In visColPool.Values
                If (vc.UpdateAction = VisualColumn.ELinkWithAssn.RO Or vc.UpdateAction = VisualColumn.ELinkWithAssn.WO) Then
                    'Для ресурсов данной таблицы линковки
                    If (((vc.OnPeriod And Not per Is Nothing) And vc.LinkedData = "ActualWork") Or ((Not vc.OnPeriod Or per Is Nothing) And vc.LinkedData = "Work")) Then
                        Dim activeAssignments As New List(Of ResourceBudget.AssignmentInfo)
                        ' Loop through all the assignments.
                        For Each assign As ConstructionProject.ResourceBudget.AssignmentInfo In assignments
                            If (assign.Virtual) Then
                                If (Not vc.IsGroup) Then
                                    ' Проверяем совпадение названий у ресурса и назначения.
                                    If (assign.Resource.Name = vc.LinkParam) Then
                                        activeAssignments.Add(assign)
                                    End If
                                End If
                            End If
                        Next
                        ' With no matching virtual assignment the task field is not touched, so an
                        ' earlier value stays in place.
                        If activeAssignments.Count > 0 Then
                            Dim sumWork As Double = 0
                            For Each interProject As ConstructionProject.ResourceBudget.AssignmentInfo In activeAssignments
                                Dim _value As Double = Convert.ToDouble(interProject.Work)
                                Dim nval As Object = _value
                                AssignmentHelper.ConvertWorkData(nval, vc.LinkedData, interProject.Resource.Type)
                                _value = CDbl(nval)
                                sumWork += _value
                            Next
                            ' State is disabled only around the field write and restored whether
                            ' or not SetField fails.
                            Dim curState As AppState = AppState.Disable(False, True, True)
                            Try
                                t.SetField(vc.VisColumnField, CStr(sumWork))
                            Catch ex As System.Exception
                            End Try
                            AppState.Revert(curState)
                        End If

                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Full refresh triggered by the user. It runs only while the license's task limit is not
    ''' exceeded and a project is open. Settings are reloaded first. Then every WO column is written
    ''' and every RO column read, on every task.
    ''' </summary>
    Public Sub UpdateManually()
        If Not LicenseRestrictions.TaskLimitExceeded(True) Then
            Dim activeProject As MSProject.Project = PPInterop.application.ActiveProject
            If Not activeProject Is Nothing Then
                If Not visColPool Is Nothing Then Modules.VisualColumns.LoadSettings()
                If Not visColPool Is Nothing Then
                    For Each visCol As VisualColumn In visColPool.Values
                        For Each t As MSProject.Task In PPInterop.application.ActiveProject.Tasks
                            If visCol.UpdateAction = VisualColumn.ELinkWithAssn.WO Then
                                WriteVC(visCol, t)
                            ElseIf visCol.UpdateAction = VisualColumn.ELinkWithAssn.RO Then
                                ReadVC(visCol, t)
                            End If
                        Next
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-reads only period columns, whose values come from the timescaled periods, on all tasks;
    ''' nothing is written.
    ''' </summary>
    Public Sub UpdateTimescaledColumns()
        For Each visCol As VisualColumn In visColPool.Values
            If visCol.OnPeriod Then
                For Each t As MSProject.Task In PPInterop.application.ActiveProject.Tasks
                    ReadVC(visCol, t)
                Next
            End If
        Next
    End Sub

    Private Function valueNotValid(valueToWrite As String, dataType As String, assn As MSProject.Assignment) As Boolean
        If dataType = "Work" Or dataType = "Cost" Then
            Dim fieldName As String = "Actual" + dataType
            If CDbl(valueToWrite) <= CDbl(AssignmentHelper.GetAssnField(assn, fieldName)) Then Return True
        End If

        Return False
    End Function


    Private Sub convertWorkDataRev(ByRef value As Object, dataType As String, resType As MSProject.PjResourceTypes)
        Select Case resType
            Case MSProject.PjResourceTypes.pjResourceTypeWork
                For Each row As DataRow In PPInterop.PjTaskFields.Rows
                    If row("Name").ToString.Replace(" ", "") = dataType AndAlso row("Type") = "Work" Then
                        value *= 60
                    End If
                Next
        End Select

    End Sub

    Private Sub convertWorkData(ByRef value As Object, dataType As String)
        For Each row As DataRow In PPInterop.PjTaskFields.Rows
            If row("Name").ToString.Replace(" ", "") = dataType AndAlso row("Type") = "Work" Then
                value /= 60
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the percent work complete of assignments in the group named by SM.workVolGroupName
    ''' into the task field whose id SM holds. With several such assignments, the last one wins.
    ''' </summary>
    Private Sub calcPercentWorkComplete(t As MSProject.Task)
        For Each assn As MSProject.Assignment In t.Assignments
            If assn.Resource.Group = SM.workVolGroupName Then t.SetField(SM.PercentWorkCompleteFieldId, CStr(assn.PercentWorkComplete))
        Next
    End Sub


End Class
