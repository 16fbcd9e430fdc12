' Reads and writes fields of MS Project assignments, finds or creates the assignment that links a
' task to a resource, and converts work values between the minutes Project stores and the hours
' the rest of the code uses. A custom field enum value is first turned into a property name
' through the lazily built FieldNames table. The name-based getter and setter then find that
' property on the COM assignment through TypeDescriptor. The timescale helpers read daily values
' for a TotalPeriod, sum them and widen the caller's start and finish dates.
' SetActualWorkForPeriod does the reverse and spreads a total evenly over the days that have
' planned work.
Imports System.ComponentModel
Imports System.Reflection
Imports ConstructionProject.GlobalLogger
Imports ConstructionProject.PPInterop
Imports ConstructionProject.ProjectInteraction.FieldsMapping
Imports EPlanCommon
Imports Microsoft.Office.Interop

Class AssignmentHelper

    ''' <summary>
    ''' Cache behind FieldNames. It stays Nothing until the property is first read, then holds the
    ''' one table that every later call reuses.
    ''' </summary>
    Shared _fieldNames As Dictionary(Of MSProject.PjCustomField, String) = Nothing
    ''' <summary>
    ''' Maps each task custom field enum value to the assignment property name of the same text. An
    ''' enum value not in this table makes the enum-based GetAssnField return Nothing and the
    ''' enum-based SetAssnField do nothing.
    ''' </summary>
    Public Shared ReadOnly Property FieldNames As Dictionary(Of MSProject.PjCustomField, String)
        Get
            If _fieldNames Is Nothing Then
                _fieldNames = New Dictionary(Of MSProject.PjCustomField, String)
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost1, "Cost1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost2, "Cost2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost3, "Cost3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost4, "Cost4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost5, "Cost5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost6, "Cost6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost7, "Cost7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost8, "Cost8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost9, "Cost9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskCost10, "Cost10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate1, "Date1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate2, "Date2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate3, "Date3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate4, "Date4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate5, "Date5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate6, "Date6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate7, "Date7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate8, "Date8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate9, "Date9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDate10, "Date10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration1, "Duration1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration2, "Duration2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration3, "Duration3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration4, "Duration4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration5, "Duration5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration6, "Duration6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration7, "Duration7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration8, "Duration8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration9, "Duration9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskDuration10, "Duration10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish1, "Finish1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish2, "Finish2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish3, "Finish3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish4, "Finish4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish5, "Finish5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish6, "Finish6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish7, "Finish7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish8, "Finish8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish9, "Finish9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFinish10, "Finish10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag1, "Flag1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag2, "Flag2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag3, "Flag3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag4, "Flag4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag5, "Flag5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag6, "Flag6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag7, "Flag7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag8, "Flag8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag9, "Flag9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag10, "Flag10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag11, "Flag11")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag12, "Flag12")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag13, "Flag13")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag14, "Flag14")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag15, "Flag15")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag16, "Flag16")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag17, "Flag17")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag18, "Flag18")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag19, "Flag19")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskFlag20, "Flag20")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber1, "Number1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber2, "Number2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber3, "Number3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber4, "Number4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber5, "Number5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber6, "Number6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber7, "Number7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber8, "Number8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber9, "Number9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber10, "Number10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber11, "Number11")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber12, "Number12")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber13, "Number13")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber14, "Number14")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber15, "Number15")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber16, "Number16")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber17, "Number17")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber18, "Number18")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber19, "Number19")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskNumber20, "Number20")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart1, "Start1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart2, "Start2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart3, "Start3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart4, "Start4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart5, "Start5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart6, "Start6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart7, "Start7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart8, "Start8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart9, "Start9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskStart10, "Start10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText1, "Text1")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText2, "Text2")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText3, "Text3")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText4, "Text4")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText5, "Text5")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText6, "Text6")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText7, "Text7")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText8, "Text8")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText9, "Text9")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText10, "Text10")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText11, "Text11")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText12, "Text12")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText13, "Text13")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText14, "Text14")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText15, "Text15")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText16, "Text16")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText17, "Text17")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText18, "Text18")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText19, "Text19")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText20, "Text20")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText21, "Text21")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText22, "Text22")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText23, "Text23")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText24, "Text24")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText25, "Text25")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText26, "Text26")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText27, "Text27")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText28, "Text28")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText29, "Text29")
                _fieldNames.Add(MSProject.PjCustomField.pjCustomTaskText30, "Text30")
            End If
            Return _fieldNames
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing both for an unmapped field and for whatever the name-based overload returns
    ''' when it cannot read the property, so callers cannot tell those cases apart.
    ''' </summary>
    Public Shared Function GetAssnField(assn As MSProject.Assignment, fieldId As MSProject.PjCustomField) As Object
        If FieldNames.ContainsKey(fieldId) Then
            Return GetAssnField(assn, FieldNames(fieldId))
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Unmapped fields are ignored without any message. The name-based overload, by contrast, shows
    ''' a message box and throws when it cannot write.
    ''' </summary>
    Public Shared Sub SetAssnField(assn As MSProject.Assignment, fieldId As MSProject.PjCustomField, value As Object, Optional assns As MSProject.Assignments = Nothing)
        If FieldNames.ContainsKey(fieldId) Then
            SetAssnField(assn, FieldNames(fieldId), value)
        End If
    End Sub

    ''' <summary>
    ''' Finds the property by comparing each TypeDescriptor property name with the given name and
    ''' reads it from the COM object. A name with no match returns Nothing without logging. Any
    ''' exception is logged at Debug level and swallowed, and the method then returns Nothing.
    ''' </summary>
    Public Shared Function GetAssnField(assn As MSProject.Assignment, name As String) As Object
        ' Still Nothing when the read fails, so the value shown in the log message is normally
        ' empty.
        Dim lastValue = Nothing


        Try
            Dim query = From field As Object
                                    In TypeDescriptor.GetProperties(assn)
                        Where field.Name = name
                        Select CType(field, PropertyDescriptor)
            ' The query is deferred, so Count and First each enumerate the property collection
            ' again.
            If query.Count > 0 Then
                lastValue = query.First().GetValue(assn)
            End If
        Catch ex As Exception
            Log($"Failed to get field '{name}' for assinment '{assn.ResourceName}': '{lastValue}'",
                    $"{MethodInfo.GetCurrentMethod().DeclaringType.ToString()}.{MethodInfo.GetCurrentMethod().Name}",
                    GlobalLogger.Messages.LogLevel.Debug)
            ' Leaves the Catch block so control falls through to the Return below.
            Exit Try
        End Try

        Return lastValue
    End Function

    ''' <summary>
    ''' Writes a property found by name, the same way GetAssnField finds it. Every failure path
    ''' shows a message box and then throws a wrapped SetAssnFieldException, so callers must catch
    ''' it.
    ''' </summary>
    Public Shared Sub SetAssnField(assn As MSProject.Assignment, name As String, value As Object, Optional assns As MSProject.Assignments = Nothing)
        Try
            Dim assnValue As String = TryCast(value, String)
            If assnValue IsNot Nothing Then
                ' Strings are cut to their first 255 characters before the write. For example, a
                ' 300-character text keeps characters 1 to 255 and the rest is dropped silently.
                If assnValue.Length > 255 Then
                    value = assnValue.Substring(0, 255)
                End If
            End If
            Dim query = From field As Object In System.ComponentModel.TypeDescriptor.GetProperties(assn)
                        Where field.Name = name
                        Select CType(field, System.ComponentModel.PropertyDescriptor)
            If query.Count > 0 Then
                query.First().SetValue(assn, value)
            Else
                ' Thrown inside the Try, so the Catch below still shows the message and wraps it.
                ' For a missing name, the inner exception is therefore itself a
                ' SetAssnFieldException.
                Throw New Exception("SetAssnFieldException")
            End If
        Catch ex As Exception
            ' The message box is modal, so the rethrow waits until the user closes it. The
            ' resource format string receives the value first and the field name second.
            MsgBox(String.Format(My.Resources.messages.Set_assg_field_error, value, name))
            Throw New Exception("SetAssnFieldException", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Matches the task's assignments on resource GUID and returns on the first hit, so it behaves
    ''' like FirstOrDefault. When none match, it logs at Debug level and returns Nothing.
    ''' </summary>
    Public Shared Function GetAssnByRes(t As MSProject.Task, r As MSProject.Resource) As MSProject.Assignment
        For Each a In (From a1 As MSProject.Assignment In t.Assignments
                      Where a1.ResourceGuid = r.Guid)
            Return a
        Next
        Log($"Failed to read assigmnet for res '{r.Name}' task '{t.Name}'",
            $"{MethodInfo.GetCurrentMethod().DeclaringType.ToString()}.{MethodInfo.GetCurrentMethod().Name}",
            GlobalLogger.Messages.LogLevel.Debug)
        Return Nothing
    End Function


    ''' <summary>
    ''' Adds an assignment only when GetAssnByRes finds none, so repeated calls for the same task
    ''' and resource reuse the existing assignment. Errors from CreateAssnByRes propagate to the
    ''' caller.
    ''' </summary>
    Public Shared Function GetOrCreateAssnByRes(t As MSProject.Task, r As MSProject.Resource) As MSProject.Assignment
        Dim a As MSProject.Assignment = GetAssnByRes(t, r)
        If a Is Nothing Then
            Log("Добавляю назначение " & r.Name, msgType:=GlobalLogger.Messages.LogLevel.Debug)
            a = CreateAssnByRes(t, r)
        End If
        Return a
    End Function

    ''' <summary>
    ''' Adds the assignment by task ID and resource ID, not by unique IDs. Any failure is logged at
    ''' Debug level and rethrown wrapped as CreateAssnByResException.
    ''' </summary>
    Public Shared Function CreateAssnByRes(t As MSProject.Task,
                                    r As MSProject.Resource,
                                    Optional tryCloneResource As Boolean = True) As MSProject.Assignment

        Log($"Добавляю назначение ресурса '{r.Name}' задаче '{t.Name}'", msgType:=GlobalLogger.Messages.LogLevel.Debug)
        Try
            Return t.Assignments.Add(t.ID, r.ID)
        Catch ex As Exception
            Log("Назначение не добавлено", msgType:=GlobalLogger.Messages.LogLevel.Debug)
            Throw New Exception("CreateAssnByResException", ex)
        End Try
    End Function

    ''' <summary>
    ''' Resolves the resource by UniqueID in the given project's Resources, so p must be the project
    ''' that owns the assignment's resource.
    ''' </summary>
    Public Shared Function GetResource(p As MSProject.Project, a As MSProject.Assignment) As MSProject.Resource
        Return p.Resources.UniqueID(a.ResourceUniqueID)
    End Function


    ''' <summary>
    ''' Inverse of ConvertWorkData: it multiplies by 60 to turn hours into minutes. The value
    ''' changes only for work resources and only when dataType equals a PjTaskFields row Name with
    ''' its spaces removed and that row's Type is "Work". For example, dataType "ActualWork" matches
    ''' a row named "Actual Work", and 8 becomes 480. The value must hold something numeric for the
    ''' multiplication to succeed.
    ''' </summary>
    Public Shared Sub ConvertWorkDataRev(ByRef value As Object, dataType As String, resType As MSProject.PjResourceTypes)
        If resType = MSProject.PjResourceTypes.pjResourceTypeWork Then
            For Each f As DataRow In PPInterop.PjTaskFields.Rows
                If f("Name").ToString().Replace(" ", "") = dataType AndAlso f("Type") = "Work" Then
                    'It is in minutes in data sets 
                    value *= 60
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Divides by 60 to turn stored minutes into hours, under the same matching rule as
    ''' ConvertWorkDataRev. For example, 480 becomes 8. Values for non-work resources and non-Work
    ''' fields are left unchanged.
    ''' </summary>
    Public Shared Sub ConvertWorkData(ByRef value As Object, dataType As String, resType As MSProject.PjResourceTypes)
        If resType = MSProject.PjResourceTypes.pjResourceTypeWork Then
            For Each f As DataRow In PPInterop.PjTaskFields.Rows
                If f("Name").ToString().Replace(" ", "") = dataType AndAlso f("Type") = "Work" Then
                    'It is in minutes but it must be processed in hours
                    value /= 60
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reads daily values of dataType for the assignment and sums the numeric ones. It returns
    ''' False and leaves volume and both dates untouched when the period is not set or no day has a
    ''' number. Otherwise it overwrites volume with the sum and only widens the caller's dates. For
    ''' example, with the caller at day 5 to day 5 and data on days 3 and 7, the result is day 3 to
    ''' day 7. A fresh caller should therefore start with a late start date and an early finish
    ''' date.
    ''' </summary>
    Public Shared Function CollectTimescaleDataForPeriod(dataType As MSProject.PjAssignmentTimescaledData, per As TotalPeriod, ByRef assn As MSProject.Assignment,
                                                     ByRef actualPeriodStart As Date, ByRef actualPeriodFinish As Date, ByRef volume As Decimal,
                                                     Optional useClosedPeriods As Boolean = False) As Boolean

        Dim hasData As Boolean = False
        Dim currentWorkStart As Date
        Dim currentWorkFinish As Date
        Dim currentWorkCounter As Decimal = 0D


        If per.IsSet Then
            Dim timescaleData As MSProject.TimeScaleValues
            ' useClosedPeriods selects the all-periods range instead of the current one.
            ' EndDateAllPeriods or EndDate must have a value when IsSet is true, or .Value throws.
            ' One day is added so that the period's final day is covered as a daily bucket.
            If useClosedPeriods Then
                timescaleData = assn.TimeScaleData(per.StartDateAllPeriods, per.EndDateAllPeriods.Value.AddDays(1), dataType, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
            Else
                timescaleData = assn.TimeScaleData(per.StartDate, per.EndDate.Value.AddDays(1), dataType, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
            End If

            For Each item As MSProject.TimeScaleValue In timescaleData
                ' Days without a value are not numeric and are skipped, so they neither count
                ' toward the sum nor move the start and finish.
                If IsNumeric(item.Value) Then
                    If Not hasData Then
                        hasData = True
                        currentWorkStart = item.StartDate
                    End If
                    ' The finish is the start of the last day that has data, not the end of the
                    ' work on that day.
                    currentWorkFinish = item.StartDate
                    currentWorkCounter += CDec(item.Value)
                End If


            Next

            ' Drops the reference to the COM collection once it has been read.
            timescaleData = Nothing
        End If

        If hasData Then
            volume = currentWorkCounter
            If actualPeriodStart.CompareTo(currentWorkStart) > 0 Then
                actualPeriodStart = currentWorkStart
            End If
            If actualPeriodFinish.CompareTo(currentWorkFinish) < 0 Then
                actualPeriodFinish = currentWorkFinish
            End If
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Uses the ActualWork timescale. Work resources report minutes, so volume is divided by 60;
    ''' for example, 480 becomes 8 hours. Other resource types keep the raw sum. Volume and the
    ''' dates change only when data was found.
    ''' </summary>
    Public Shared Function CollectActualWorkForPeriod(per As TotalPeriod, ByRef assn As MSProject.Assignment,
                                                     ByRef actualPeriodStart As Date, ByRef actualPeriodFinish As Date, ByRef volume As Decimal,
                                                     Optional useClosedPeriods As Boolean = False) As Boolean
        If CollectTimescaleDataForPeriod(MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, per, assn, actualPeriodStart, actualPeriodFinish, volume, useClosedPeriods) Then
            volume = CDec(IIf(assn.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork, volume / 60, volume))
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Spreads a total actual amount evenly across the days in the inclusive range that have
    ''' planned Work. It first counts those days and exits without writing if there are none. For
    ''' example, 12 hours over 3 working days becomes 720 minutes divided by 3, which is 240 minutes
    ''' written to each of those days. Days without planned work keep their actual value.
    ''' </summary>
    Public Shared Sub SetActualWorkForPeriod(assn As MSProject.Assignment, startDate As Date, endDate As Date, work As Decimal)

        ' Makes the caller's end date inclusive for TimeScaleData.
        endDate = endDate.AddDays(1)

        Dim timescaleData = assn.TimeScaleData(startDate, endDate, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
        Dim rowNum As Integer = 0

        For Each item As MSProject.TimeScaleValue In timescaleData
            If IsNumeric(item.Value) Then
                rowNum += 1
            End If
        Next

        ' Avoids dividing by zero when the range holds no planned work.
        If rowNum = 0 Then
            Exit Sub
        End If

        If assn.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork Then
            work *= 60
        End If
        Dim setVol = work / rowNum

        ' Uses the same range and daily unit as the planned Work read above, so both collections
        ' line up day by day.
        Dim actualTimescaleData = assn.TimeScaleData(startDate, endDate, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
        Dim itemNum As Integer = 0

        For Each item As MSProject.TimeScaleValue In actualTimescaleData
            itemNum += 1
            ' The COM collection is indexed from 1, which is why itemNum is increased before it is
            ' used to pick the planned value for the same day.
            If IsNumeric(timescaleData(itemNum).Value) Then
                item.Value = setVol
            End If
        Next

    End Sub


    ''' <summary>
    ''' Work resources return hours (minutes / 60). For other resources, the actual volume is
    ''' ActualWork / 60 (their work is the quantity times 60) but the planned volume is Units.
    ''' </summary>
    Public Shared Function GetResVolume(ByRef assn As MSProject.Assignment, Optional isActual As Boolean = False) As Decimal

        Dim res As Decimal
        If assn.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork Then
            If isActual Then
                res = CDec(assn.ActualWork) / 60
            Else
                res = CDec(assn.Work) / 60
            End If

        Else
            ' For example, a non-work assignment with ActualWork 300 gives an actual volume of 5,
            ' while its planned volume is Units taken as is.
            If isActual Then
                res = CDec(assn.ActualWork) / 60
            Else
                res = CDec(assn.Units)
            End If
        End If

        Return res
    End Function


End Class
