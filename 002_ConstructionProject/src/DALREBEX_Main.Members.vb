Imports System.Globalization
Imports Microsoft.Office.Interop.MSProject

Partial Public NotInheritable Class DALREBEX_Main

    ''' <summary>The project the solution's commands and grids work on.</summary>
    Public Shared Property CurPj As Project

    ''' <summary>Culture in which dates and numbers typed by the user are read.</summary>
    Public Shared ReadOnly Property CurCulture As CultureInfo
        Get
            Return CultureInfo.CurrentCulture
        End Get
    End Property

    ''' <summary>Path of the help file; set at start from DALREBEX_Help.GetHelpPath.</summary>
    Public Shared HelpPathStr As String

    ''' <summary>Minutes in one unit of work as the user types it (60 for hours, 60 × hours a day for days); set by IsWorkUnitsCorrect.</summary>
    Public Shared WorkScaler As Double = 60
    ''' <summary>Name of that unit of work; set by IsWorkUnitsCorrect.</summary>
    Public Shared WorkUnits As String = DALREBEX_Constants.WorkUnitsHours

    ''' <summary>Summary tasks of the subprojects met during a calculation, totalled at its end.</summary>
    Private Shared SubPrjSumTasksList As List(Of Task)

    ''' <summary>Longest project span, in years, that the time-phased calculation accepts.</summary>
    Private Const MaxProjectYears As Integer = 30

    ''' <summary>
    ''' True when the value is one of the comma-separated items of the list, ignoring case and
    ''' surrounding spaces: CheckInStr("CON,СМР,БМР", "смр") is True. An empty value is never in it.
    ''' </summary>
    Public Shared Function CheckInStr(list As String, value As Object) As Boolean
        Dim s = If(value Is Nothing OrElse IsDBNull(value), String.Empty, value.ToString().Trim())
        If s = String.Empty Then Return False
        For Each item In list.Split(","c)
            If String.Equals(item.Trim(), s, StringComparison.CurrentCultureIgnoreCase) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Makes sure the unit of measure is in the project's value list of Text30, adding it when it
    ''' is missing. False for an empty unit or one with a character a value list refuses.
    ''' </summary>
    Public Shared Function CheckAndAddMeasure(measure As String, pj As Project) As Boolean
        If String.IsNullOrWhiteSpace(measure) OrElse pj Is Nothing Then Return False
        Dim wrongChar As Char
        If Not SpellingIsCorrectEasy(measure, wrongChar) Then Return False
        Dim app = pj.Application
        Dim index = 1
        Do
            Dim value As String
            Try
                value = app.CustomFieldValueListGetItem(PjCustomField.pjCustomTaskText30, PjValueListItem.pjValueListValue, index)
            Catch ex As Exception
                Exit Do
            End Try
            If String.Equals(value, measure, StringComparison.CurrentCultureIgnoreCase) Then Return True
            index += 1
        Loop
        Try
            app.CustomFieldValueListAdd(PjCustomField.pjCustomTaskText30, measure, measure)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Recalculates the project (and its inserted subprojects) with CP_Calculate under the
    ''' progress window, which can cancel it.
    ''' </summary>
    Public Shared Sub FACT_calc_V2(pj As Project)
        If pj Is Nothing Then Exit Sub
        CurPj = pj
        Dim withSubprojects = pj.Subprojects.Count > 0
        Using progress As New ShowProgress(pj, AddressOf CP_Calculate, pj.Name, withSubprojects)
            If withSubprojects Then
                progress.PjArray = New List(Of KeyValuePair(Of Integer, Integer)) From {New KeyValuePair(Of Integer, Integer)(pj.ID, pj.Tasks.Count)}
                For Each sp As Subproject In pj.Subprojects
                    If sp.SourceProject IsNot Nothing Then progress.PjArray.Add(New KeyValuePair(Of Integer, Integer)(sp.SourceProject.ID, sp.SourceProject.Tasks.Count))
                Next
            End If
            progress.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' True when the project can be calculated: it has its summary task and every task row can be
    ''' read. Otherwise the user is told and False is returned.
    ''' </summary>
    Private Shared Function CheckPjIsNotBroken(pj As Project) As Boolean
        Try
            If pj Is Nothing OrElse pj.ProjectSummaryTask Is Nothing Then Throw New InvalidOperationException()
            For Each t As Task In pj.Tasks
                If t IsNot Nothing Then
                    Dim probe = t.Start
                End If
            Next
            Return True
        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_messages.Handle_PrjOpened, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>True (and the user is told) when the project spans more than MaxProjectYears.</summary>
    Private Shared Function CheckPjIsTooLong(pj As Project) As Boolean
        Dim span = CDate(pj.ProjectFinish) - CDate(pj.ProjectStart)
        If span.TotalDays <= MaxProjectYears * 365.25 Then Return False
        MsgBox(String.Format("{0}: {1:d} – {2:d}", pj.Name, CDate(pj.ProjectStart), CDate(pj.ProjectFinish)), MsgBoxStyle.Exclamation)
        Return True
    End Function

    ''' <summary>
    ''' Checks the value list of the task types (Text29) that the calculation reads: the values of
    ''' DALREBEX_PS_SetUp.Text29_DefaultValues that are missing are added again. False when the
    ''' list cannot be read or repaired (with a message unless silent).
    ''' </summary>
    Public Shared Function CheckIfSMRLookUpTableBroken(pj As Project, silent As Boolean) As Boolean
        Try
            Dim app = pj.Application
            Dim present As New List(Of String)
            Dim index = 1
            Do
                Try
                    present.Add(app.CustomFieldValueListGetItem(PjCustomField.pjCustomTaskText29, PjValueListItem.pjValueListValue, index))
                Catch ex As Exception
                    Exit Do
                End Try
                index += 1
            Loop
            For Each pair In DALREBEX_PS_SetUp.Text29_DefaultValues
                If Not present.Contains(pair(0)) Then app.CustomFieldValueListAdd(PjCustomField.pjCustomTaskText29, pair(0), pair(1))
            Next
            Return True
        Catch ex As Exception
            If Not silent Then MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The value of each outline code of the task that has a lookup table and is not one of its
    ''' entries (left behind when the table was changed) is cleared.
    ''' </summary>
    Friend Shared Function FixTaskOutlineCodesBugs(task As Task) As Threading.Tasks.Task
        FixOutlineCodes(task.Parent, Function(f) task.GetField(f), Sub(f) task.SetField(f, String.Empty), PjCustomField.pjCustomTaskOutlineCode1, PjCustomField.pjCustomTaskOutlineCode10)
        Return Threading.Tasks.Task.CompletedTask
    End Function

    ''' <summary>As FixTaskOutlineCodesBugs, for the outline codes of a resource.</summary>
    Friend Shared Sub FixResourceOutlineCodesBugs(res As Resource)
        FixOutlineCodes(res.Parent, Function(f) res.GetField(f), Sub(f) res.SetField(f, String.Empty), PjCustomField.pjCustomResourceOutlineCode1, PjCustomField.pjCustomResourceOutlineCode10)
    End Sub

    Private Shared Sub FixOutlineCodes(pj As Project, read As Func(Of PjField, String), clear As Action(Of PjField), first As PjCustomField, last As PjCustomField)
        If pj Is Nothing Then Exit Sub
        For Each oc As OutlineCode In pj.OutlineCodes
            If oc.FieldID < first OrElse oc.FieldID > last OrElse oc.LookupTable.Count = 0 Then Continue For
            Dim value = read(CType(oc.FieldID, PjField))
            If String.IsNullOrEmpty(value) Then Continue For
            Dim found = False
            For Each entry As LookupTableEntry In oc.LookupTable
                If entry.FullName = value Then found = True : Exit For
            Next
            If Not found Then clear(CType(oc.FieldID, PjField))
        Next
    End Sub

    ''' <summary>
    ''' Brings the price IN (Cost2) of each non-procured assignment of a construction task up to
    ''' date with the cost rate table named in its Number12 (1 to 5 for A to E), at the rate
    ''' effective on the task's start: a work resource's hourly rate times the hours in a unit of
    ''' work, a material's rate per unit.
    ''' </summary>
    Friend Shared Function RateTableChangesCheckAndUpdate(task As Task) As Threading.Tasks.Task
        If task IsNot Nothing AndAlso Not task.Summary AndAlso CheckInStr("CON,СМР,БМР", task.Text29) Then
            For Each asg As Assignment In task.Assignments
                If asg Is Nothing OrElse asg.Flag14 OrElse asg.Resource Is Nothing Then Continue For
                Dim table = CInt(Val(asg.Number12))
                If table < 1 OrElse table > 5 Then Continue For
                Dim rate As Double = 0
                Dim effective As Date = Date.MinValue
                For Each pr As PayRate In asg.Resource.CostRateTables(table).PayRates
                    Dim prDate = If(IsDate(pr.EffectiveDate), CDate(pr.EffectiveDate), Date.MinValue)
                    If prDate <= CDate(task.Start) AndAlso prDate >= effective AndAlso PPInterop.ParseNumber(pr.StandardRate, rate) Then effective = prDate
                Next
                Dim price = If(asg.ResourceType = PjResourceTypes.pjResourceTypeWork, rate * WorkScaler / 60, rate)
                If Math.Abs(CDbl(asg.Cost2) - price) > 0.000001 Then asg.Cost2 = price
            Next
        End If
        Return Threading.Tasks.Task.CompletedTask
    End Function

    ''' <summary>
    ''' A procured assignment (Flag14) takes its price IN (Cost2) from the procurement tasks that
    ''' supply its task: Text24 of the task lists them as "ID, volume|…", and a procurement task
    ''' supplies the resource named in its Text25 at its price Cost2. The price is the
    ''' volume-weighted mean. With none found the price is left and, when asked, the user is told.
    ''' </summary>
    Friend Shared Sub ResProcureValueCorrect(asg As Assignment, showMessage As Boolean)
        If asg Is Nothing OrElse Not asg.Flag14 Then Exit Sub
        Dim task = asg.Task
        Dim pj As Project = task.Parent
        Dim money As Double = 0, volume As Double = 0
        For Each entry In CStr(If(task.Text24, String.Empty)).Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts = entry.Split({", "}, StringSplitOptions.None)
            Dim id As Long, fv As Double
            If parts.Length < 2 OrElse Not Long.TryParse(parts(0), id) OrElse Not PPInterop.ParseNumber(parts(1), fv) Then Continue For
            Dim proc As Task = Nothing
            Try
                proc = pj.Tasks(id)
            Catch ex As Exception
            End Try
            If proc Is Nothing OrElse Not CheckInStr("PRC,Закупки,Закупівлі", proc.Text29) OrElse proc.Text25 <> asg.ResourceName Then Continue For
            money += CDbl(proc.Cost2) * fv
            volume += fv
        Next
        If volume > 0 Then
            Dim price = money / volume
            If Math.Abs(CDbl(asg.Cost2) - price) > 0.000001 Then asg.Cost2 = price
        ElseIf showMessage Then
            MsgBox(String.Format("{0}: {1}", asg.ResourceName, My.Resources.DALREBEXLoc_messages.SMR_ResProcure), MsgBoxStyle.Information, My.Resources.DALREBEXLoc_messages.SMR_ResProcure_title)
        End If
    End Sub

    ''' <summary>
    ''' After a project is saved under a new summary-task GUID, its STS roll-up links
    ''' ("pID{GUID}_smID{…}.xml" beside the estimate settings) are renamed to the new GUID.
    ''' </summary>
    Public Shared Sub UpdateSmetaRollUpDSreference(oldPjGuid As String, newPjGuid As String)
        If String.IsNullOrEmpty(oldPjGuid) OrElse String.Equals(oldPjGuid, newPjGuid, StringComparison.OrdinalIgnoreCase) Then Exit Sub
        Dim folder = IO.Path.GetDirectoryName(SM.SmetaXmlPath)
        If Not IO.Directory.Exists(folder) Then Exit Sub
        Dim oldPrefix = String.Format("pID{{{0}}}_", oldPjGuid.ToUpper())
        For Each f In IO.Directory.GetFiles(folder, oldPrefix & "*.xml")
            Dim target = IO.Path.Combine(folder, String.Format("pID{{{0}}}_", newPjGuid.ToUpper()) & IO.Path.GetFileName(f).Substring(oldPrefix.Length))
            If IO.File.Exists(target) Then IO.File.Delete(target)
            IO.File.Move(f, target)
        Next
    End Sub
    ''' <summary>Largest amount a cost field of the host holds.</summary>
    Private Const MaxCostValue As Double = 999999999999.99

    ''' <summary>
    ''' A value for cost field CostN of the assignment that the field cannot hold (out of range,
    ''' or not a number after a division by zero) is set to 0, and the status bar names the task,
    ''' the resource and the field.
    ''' </summary>
    Private Shared Sub CheckOverFlow(costField As String, asg As Assignment, ByRef value As Double)
        If Double.IsNaN(value) OrElse Double.IsInfinity(value) OrElse Math.Abs(value) > MaxCostValue Then
            ShowProgress(String.Format("{0} / {1}: Cost{2} = 0", asg.TaskName, asg.ResourceName, costField))
            value = 0
        End If
    End Sub

    ''' <summary>
    ''' Makes the project a construction project (Процедура добавления доп.полей): each custom field
    ''' named by a resource "tmpl_CF_&lt;Field&gt;" (a resource field when it ends in "_Res") gets that
    ''' name, the value lists of the task type (Text29) and of the units (Text30) get their default
    ''' values, the summary task's Flag18 marks the project and its new tasks are not estimated.
    ''' False (with the reason) when a step fails.
    ''' </summary>
    Public Shared Function CopySMRprjFieldsAndViewsIntoTargetProject(pj As Project) As Boolean
        If pj Is Nothing Then Return False
        Try
            Dim app = pj.Application
            Dim names = My.Resources.DALREBEXLoc_strings.ResourceManager.GetResourceSet(CultureInfo.CurrentUICulture, True, True)
            For Each entry As DictionaryEntry In names
                Dim key = CStr(entry.Key)
                If Not key.StartsWith("tmpl_CF_") Then Continue For
                Dim token = key.Substring("tmpl_CF_".Length)
                Dim prefix = "pjCustomTask"
                If token.EndsWith("_Res") Then prefix = "pjCustomResource" : token = token.Substring(0, token.Length - 4)
                Dim field As PjCustomField
                If [Enum].TryParse(prefix & token, field) Then app.CustomFieldRename(field, CStr(entry.Value))
            Next
            If Not CheckIfSMRLookUpTableBroken(pj, False) Then Return False
            For Each pair In DALREBEX_PS_SetUp.Text30_DefaultValues
                If Not CheckAndAddMeasure(pair(0), pj) Then Return False
            Next
            pj.ProjectSummaryTask.Flag18 = True
            pj.NewTasksEstimated = False
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function
End Class
