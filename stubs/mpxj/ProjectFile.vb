' Stand-in for MPXJ's project model (net.sf.mpxj): ProjectFile with its tasks, resources,
' assignments, sub-projects, custom fields and filters; ProjectProperties; ProjectCalendar;
' TimephasedItem; and the helpers the callers reach (common.DateHelper, common.FieldTypeHelper,
' utility.TimephasedUtility, MpxjUtilities).
Imports System.Runtime.CompilerServices
Imports java.util

Namespace net.sf.mpxj

    Public Class ProjectFile
        Private ReadOnly _properties As New ProjectProperties
        Private ReadOnly _tasks As New TaskContainer
        Private ReadOnly _resources As New ResourceContainer
        Private ReadOnly _subProjects As New ArrayList
        Private ReadOnly _customFields As New CustomFieldContainer
        Private ReadOnly _filters As New FilterContainer
        Friend ReadOnly Calendar As New ProjectCalendar

        Public Function getProjectProperties() As ProjectProperties
            Return _properties
        End Function

        Public Function getTasks() As TaskContainer
            Return _tasks
        End Function

        Public Function getTaskByID(id As java.lang.Integer) As Task
            Return _tasks.getByID(id)
        End Function

        Public Function getResources() As ResourceContainer
            Return _resources
        End Function

        Public Function getSubProjects() As List
            Return _subProjects
        End Function

        Public Function getCustomFields() As CustomFieldContainer
            Return _customFields
        End Function

        Public Function getFilters() As FilterContainer
            Return _filters
        End Function

        Public Function getBaselineCalendar() As ProjectCalendar
            Return Calendar
        End Function

        Friend Function AddTask() As Task
            Dim t As New Task(Me)
            _tasks.add(t)
            Return t
        End Function

        Friend Function AddResource() As Resource
            Dim r As New Resource(Me)
            _resources.add(r)
            Return r
        End Function

        Friend Function AddAssignment(task As Task, resource As Resource) As ResourceAssignment
            Dim a As New ResourceAssignment(Me) With {.TaskValue = task, .ResourceValue = resource}
            task.Assignments.add(a)
            Return a
        End Function

        Friend Function ResourceByUniqueID(uid As Integer) As Resource
            Return _resources.Cast(Of Resource).FirstOrDefault(Function(r) r.getUniqueID IsNot Nothing AndAlso r.getUniqueID.intValue = uid)
        End Function

        Friend Sub AddSubProject(task As Task, path As String)
            task.SubProjectValue = New SubProject(path)
            _subProjects.add(task.SubProjectValue)
        End Sub

        Friend Function AddCustomField(field As FieldType) As CustomField
            Dim existing = _customFields.Items.FirstOrDefault(Function(c) c.getFieldType.InternalName = field.InternalName AndAlso c.getFieldType.getFieldTypeClass Is field.getFieldTypeClass)
            If existing IsNot Nothing Then Return existing
            existing = New CustomField(field)
            _customFields.Items.Add(existing)
            Return existing
        End Function

        ''' <summary>
        ''' Completes a read: gives every task, resource and assignment a unique ID and a GUID, adds the
        ''' project summary task (ID 0) where the file has none, and builds the outline from the
        ''' tasks' order and outline levels.
        ''' </summary>
        Friend Sub Complete()
            Dim tasks = _tasks.Cast(Of Task).ToList
            Dim summary = tasks.FirstOrDefault(Function(t) t.getID IsNot Nothing AndAlso t.getID.intValue = 0)
            If summary Is Nothing Then
                summary = New Task(Me)
                summary.SetValue("ID", New java.lang.Integer(0))
                summary.SetValue("UID", New java.lang.Integer(0))
                summary.SetValue("Name", If(_properties.getProjectTitle, _properties.getName))
                summary.SetValue("Summary", New java.lang.Boolean(True))
                Dim starts = tasks.Select(Function(t) t.getStart).Where(Function(d) d IsNot Nothing).ToList
                Dim finishes = tasks.Select(Function(t) t.getFinish).Where(Function(d) d IsNot Nothing).ToList
                If starts.Any Then summary.SetValue("Start", starts.Min)
                If finishes.Any Then summary.SetValue("Finish", finishes.Max)
                tasks.Insert(0, summary)
                _tasks.Reset(tasks)
            End If
            summary.SetValue("OutlineLevel", New java.lang.Integer(0))
            Dim nextUid = tasks.Select(Function(t) If(t.getUniqueID?.intValue, 0)).DefaultIfEmpty(0).Max + 1
            Dim nextId = tasks.Select(Function(t) If(t.getID?.intValue, 0)).DefaultIfEmpty(0).Max + 1
            Dim stack As New Generic.List(Of Task) From {summary}
            For Each t In tasks
                If t.getUniqueID Is Nothing Then t.SetValue("UID", New java.lang.Integer(nextUid)) : nextUid += 1
                If t.getID Is Nothing Then t.SetValue("ID", New java.lang.Integer(nextId)) : nextId += 1
                If t.getGUID Is Nothing Then t.SetValue("GUID", UUID.randomUUID)
                If t Is summary Then Continue For
                Dim level = Math.Max(1, t.getOutlineLevel.intValue)
                t.SetValue("OutlineLevel", New java.lang.Integer(level))
                While stack.Count > level
                    stack.RemoveAt(stack.Count - 1)
                End While
                t.Parent = stack(stack.Count - 1)
                t.Parent.Children.add(t)
                stack.Add(t)
            Next
            Dim nextRes = _resources.Cast(Of Resource).Select(Function(r) If(r.getUniqueID?.intValue, 0)).DefaultIfEmpty(0).Max + 1
            For Each r As Resource In _resources
                If r.getUniqueID Is Nothing Then r.SetValue("UID", New java.lang.Integer(nextRes)) : nextRes += 1
                If r.getID Is Nothing Then r.SetValue("ID", r.getUniqueID)
                If r.getGUID Is Nothing Then r.SetValue("GUID", UUID.randomUUID)
            Next
            Dim nextAsg = 1
            For Each t In tasks
                For Each a As ResourceAssignment In t.Assignments
                    If a.getUniqueID Is Nothing Then a.SetValue("UID", New java.lang.Integer(nextAsg))
                    nextAsg = Math.Max(nextAsg, a.getUniqueID.intValue) + 1
                    If a.getGUID Is Nothing Then a.SetValue("GUID", UUID.randomUUID)
                Next
            Next
        End Sub
    End Class

    Public Class TaskContainer
        Inherits ArrayList

        Public Function getByID(id As java.lang.Integer) As Task
            If id Is Nothing Then Return Nothing
            Return Items.Cast(Of Task).FirstOrDefault(Function(t) t.getID IsNot Nothing AndAlso t.getID.intValue = id.intValue)
        End Function

        Friend Sub Reset(tasks As IEnumerable(Of Task))
            Items.Clear()
            Items.AddRange(tasks)
        End Sub
    End Class

    Public Class ResourceContainer
        Inherits ArrayList
    End Class

    Public Class ProjectProperties
        Friend ReadOnly Fields As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Private Function Value(name As String) As Object
            Dim v As Object = Nothing
            Fields.TryGetValue(name, v)
            Return v
        End Function

        Private Function Minutes(name As String, [default] As Integer) As java.lang.Number
            Return New java.lang.Integer(If(TryCast(Value(name), java.lang.Number)?.intValue, [default]))
        End Function

        Public Function getName() As String
            Return TryCast(Value("Name"), String)
        End Function

        Public Function getProjectTitle() As String
            Return If(TryCast(Value("Title"), String), getName)
        End Function

        Public Function getProjectFilePath() As String
            Return TryCast(Value("FilePath"), String)
        End Function

        Public Function getShowProjectSummaryTask() As Boolean
            Dim b = TryCast(Value("ShowProjectSummaryTask"), java.lang.Boolean)
            Return b IsNot Nothing AndAlso b.booleanValue
        End Function

        Public Function getMinutesPerDay() As java.lang.Number
            Return Minutes("MinutesPerDay", 480)
        End Function

        Public Function getMinutesPerWeek() As java.lang.Number
            Return Minutes("MinutesPerWeek", 2400)
        End Function

        Public Function getMinutesPerMonth() As java.lang.Number
            Return Minutes("MinutesPerMonth", 9600)
        End Function

        Public Function getBaselineForEarnedValue() As java.lang.Number
            Return Minutes("BaselineForEarnedValue", 0)
        End Function
    End Class

    ''' <summary>Working hours of each day of the week (by default Monday to Friday, 8-12 and 13-17).</summary>
    Public Class ProjectCalendar
        Friend ReadOnly WorkingTimes As New Dictionary(Of Integer, Generic.List(Of TimeSpan()))

        Public Sub New()
            For d = 1 To 5
                WorkingTimes(d) = New Generic.List(Of TimeSpan()) From {
                    New TimeSpan() {TimeSpan.FromHours(8), TimeSpan.FromHours(12)}, New TimeSpan() {TimeSpan.FromHours(13), TimeSpan.FromHours(17)}}
            Next
            WorkingTimes(0) = New Generic.List(Of TimeSpan())
            WorkingTimes(6) = New Generic.List(Of TimeSpan())
        End Sub

        Public Function getCalendarHours(day As Day) As ProjectCalendarHours
            Dim hours As New ProjectCalendarHours
            For Each range In WorkingTimes(day.getValue)
                hours.add(New DateRange(java.util.Date.FromLocal(New DateTime(1970, 1, 1) + range(0)), java.util.Date.FromLocal(New DateTime(1970, 1, 1) + range(1))))
            Next
            Return hours
        End Function

        ''' <summary>Working minutes from start to finish (negative when finish is earlier).</summary>
        Friend Function WorkingMinutes(start As DateTime, finish As DateTime) As Double
            If finish < start Then Return -WorkingMinutes(finish, start)
            Dim total As Double = 0
            Dim day = start.Date
            While day <= finish
                For Each range In WorkingTimes(CInt(day.DayOfWeek))
                    Dim from = If(day + range(0) > start, day + range(0), start)
                    Dim [to] = If(day + range(1) < finish, day + range(1), finish)
                    If [to] > from Then total += ([to] - from).TotalMinutes
                Next
                day = day.AddDays(1)
            End While
            Return total
        End Function

        Friend Function WorkingDays(start As DateTime, finish As DateTime) As Integer
            Dim count = 0
            Dim day = start.Date
            While day <= finish
                If WorkingTimes(CInt(day.DayOfWeek)).Any(Function(r) day + r(1) > start AndAlso day + r(0) < finish) Then count += 1
                day = day.AddDays(1)
            End While
            Return count
        End Function
    End Class

    ''' <summary>The working periods of one day, as DateRanges of times of day.</summary>
    Public Class ProjectCalendarHours
        Inherits ArrayList
    End Class

    ''' <summary>An amount of work or cost spread over a span of time.</summary>
    Public Class TimephasedItem
        Private _start As java.util.Date
        Private _finish As java.util.Date
        Private _totalAmount As Object
        Private _amountPerDay As Object

        Public Function getStart() As java.util.Date
            Return _start
        End Function

        Public Sub setStart(value As java.util.Date)
            _start = value
        End Sub

        Public Function getFinish() As java.util.Date
            Return _finish
        End Function

        Public Sub setFinish(value As java.util.Date)
            _finish = value
        End Sub

        ''' <summary>A Duration for work, a java.lang.Double for cost.</summary>
        Public Function getTotalAmount() As Object
            Return _totalAmount
        End Function

        Public Sub setTotalAmount(value As Object)
            _totalAmount = value
        End Sub

        Public Function getAmountPerDay() As Object
            Return _amountPerDay
        End Function

        Public Sub setAmountPerDay(value As Object)
            _amountPerDay = value
        End Sub

        ' Start, Finish and TotalAmount as properties, for callers that reach them late-bound.
        Public ReadOnly Property Start As java.util.Date
            Get
                Return _start
            End Get
        End Property

        Public ReadOnly Property Finish As java.util.Date
            Get
                Return _finish
            End Get
        End Property

        Public ReadOnly Property TotalAmount As Object
            Get
                Return _totalAmount
            End Get
        End Property

        ''' <summary>An item of work from start to finish, its amount per day over the working days between.</summary>
        Friend Shared Function Spread(start As java.util.Date, finish As java.util.Date, total As Duration, file As ProjectFile) As TimephasedItem
            Dim days = Math.Max(1, file.Calendar.WorkingDays(start.ToLocal, finish.ToLocal))
            Return New TimephasedItem With {._start = start, ._finish = finish, ._totalAmount = total,
                ._amountPerDay = Duration.getInstance(total.getDuration / days, total.getUnits)}
        End Function

        ''' <summary>This item of work as cost at the given price per unit of work.</summary>
        Friend Function Priced(rate As Double) As TimephasedItem
            Return New TimephasedItem With {._start = _start, ._finish = _finish,
                ._totalAmount = New java.lang.Double(Amount(_totalAmount) * rate),
                ._amountPerDay = New java.lang.Double(Amount(_amountPerDay) * rate)}
        End Function

        Friend Shared Function Amount(value As Object) As Double
            If TypeOf value Is Duration Then Return DirectCast(value, Duration).getDuration
            If TypeOf value Is java.lang.Number Then Return DirectCast(value, java.lang.Number).doubleValue
            Return 0
        End Function
    End Class

    ''' <summary>One field of a kind of entity, by its name in the host's XML format.</summary>
    Public Class FieldType
        Friend ReadOnly InternalName As String
        Private ReadOnly _class As FieldTypeClass

        Friend Sub New(fieldClass As FieldTypeClass, name As String)
            _class = fieldClass
            InternalName = name
        End Sub

        ''' <summary>The field's display name ("Text1", "Outline Code1", ...).</summary>
        Public Function getName(locale As Locale) As String
            Return System.Text.RegularExpressions.Regex.Replace(InternalName, "^OutlineCode", "Outline Code")
        End Function

        Public Function getFieldTypeClass() As FieldTypeClass
            Return _class
        End Function
    End Class

    Public Class CustomField
        Private ReadOnly _fieldType As FieldType
        Private ReadOnly _lookupTable As New CustomFieldLookupTable

        Friend Sub New(fieldType As FieldType)
            _fieldType = fieldType
        End Sub

        Public Function getFieldType() As FieldType
            Return _fieldType
        End Function

        Public Function getLookupTable() As CustomFieldLookupTable
            Return _lookupTable
        End Function
    End Class

    Public Class CustomFieldLookupTable
        Inherits ArrayList
    End Class

    Public Class CustomFieldContainer
        Implements IEnumerable
        Friend ReadOnly Items As New Generic.List(Of CustomField)

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator
        End Function
    End Class

    ''' <summary>A named filter saved with a project. None of the formats read here carry filters.</summary>
    Public Class Filter
        Private ReadOnly _isTaskFilter As Boolean
        Private ReadOnly _criteria As Func(Of FieldContainer, Boolean)

        Friend Sub New(isTaskFilter As Boolean, criteria As Func(Of FieldContainer, Boolean))
            _isTaskFilter = isTaskFilter
            _criteria = criteria
        End Sub

        Public Function isTaskFilter() As Boolean
            Return _isTaskFilter
        End Function

        Public Function evaluate(container As FieldContainer, promptValues As Object) As Boolean
            Return _criteria(container)
        End Function
    End Class

    Public Class FilterContainer
        Friend ReadOnly Filters As New Dictionary(Of String, Filter)(StringComparer.OrdinalIgnoreCase)

        Public Function getFilterByName(name As String) As Filter
            Dim f As Filter = Nothing
            If name IsNot Nothing Then Filters.TryGetValue(name, f)
            Return f
        End Function
    End Class

    ''' <summary>Extension methods that turn MPXJ's Java values into .NET ones.</summary>
    Public Module MpxjUtilities
        <Extension>
        Public Function ToIEnumerable(Of T)(list As IEnumerable) As IEnumerable(Of T)
            Return list.Cast(Of T)
        End Function

        <Extension>
        Public Function ToDateTime(value As java.util.Date) As DateTime
            Return value.ToLocal
        End Function

        <Extension>
        Public Function ToNullableDateTime(value As java.util.Date) As DateTime?
            If value Is Nothing Then Return Nothing
            Return value.ToLocal
        End Function

        <Extension>
        Public Function ToNullableDouble(value As java.lang.Number) As Double?
            If value Is Nothing Then Return Nothing
            Return value.doubleValue
        End Function
    End Module
End Namespace

Namespace net.sf.mpxj.mpp
    ''' <summary>One value of an outline code's lookup table.</summary>
    Public Class CustomFieldValueItem
        Private ReadOnly _uniqueID As Integer
        Private ReadOnly _parent As Integer
        Private ReadOnly _value As Object
        Private ReadOnly _description As String
        Private ReadOnly _guid As java.util.UUID

        Friend Sub New(uniqueID As Integer, parent As Integer, value As Object, description As String, guid As java.util.UUID)
            _uniqueID = uniqueID
            _parent = parent
            _value = value
            _description = description
            _guid = guid
        End Sub

        Public Function getUniqueID() As java.lang.Integer
            Return New java.lang.Integer(_uniqueID)
        End Function

        Public Function getParent() As java.lang.Integer
            Return New java.lang.Integer(_parent)
        End Function

        Public Function getValue() As Object
            Return _value
        End Function

        Public Function getDescription() As String
            Return _description
        End Function

        Public Function getGUID() As java.util.UUID
            Return _guid
        End Function
    End Class
End Namespace

Namespace net.sf.mpxj.common
    Public Class DateHelper
        ''' <summary>The working time between two dates on the project calendar, in the given unit.</summary>
        Public Shared Function getVariance(task As Task, start As java.util.Date, finish As java.util.Date, units As TimeUnit) As Duration
            Dim file = task.getParentFile
            Dim minutes = file.Calendar.WorkingMinutes(start.ToLocal, finish.ToLocal)
            Return Duration.getInstance(minutes, TimeUnit.MINUTES).ConvertTo(units, file.getProjectProperties)
        End Function
    End Class

    Public Class FieldTypeHelper
        ''' <summary>
        ''' The field that a host field constant names (pjTaskText1, pjResourceGroup, pjAssignmentWork, ...),
        ''' or Nothing for a constant of no task, resource or assignment.
        ''' </summary>
        Public Shared Function getInstance(file As ProjectFile, field As [Enum]) As FieldType
            Dim m = System.Text.RegularExpressions.Regex.Match(field.ToString, "^pj(Task|Resource|Assignment)(\w+)$")
            If Not m.Success Then Return Nothing
            Dim fieldClass = If(m.Groups(1).Value = "Task", FieldTypeClass.TASK, If(m.Groups(1).Value = "Resource", FieldTypeClass.RESOURCE, FieldTypeClass.ASSIGNMENT))
            Dim name = m.Groups(2).Value
            If name.Equals("UniqueID", StringComparison.OrdinalIgnoreCase) Then name = "UID"
            Return New FieldType(fieldClass, name)
        End Function
    End Class
End Namespace

Namespace net.sf.mpxj.utility
    ''' <summary>Holder of MPXJ's timephased helpers; the callers only create it.</summary>
    Public Class TimephasedUtility
    End Class
End Namespace
