' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the value store behind every task, resource, assignment and project. Each field keeps what
' is set on it and gives it back; GetField/SetField reach the same values by field constant.
Imports System.ComponentModel

Namespace Microsoft.Office.Interop.MSProject

    ''' <summary>
    ''' As the host's objects, whose properties are reached through IDispatch, a property set by its
    ''' descriptor takes a value of another type converted to the property's (the text "12" on a
    ''' number field is 12).
    ''' </summary>
    Friend Class DispatchLikeProvider
        Inherits TypeDescriptionProvider

        Public Sub New()
            MyBase.New(TypeDescriptor.GetProvider(GetType(Object)))
        End Sub

        Public Overrides Function GetTypeDescriptor(objectType As Type, instance As Object) As ICustomTypeDescriptor
            Return New Descriptor(MyBase.GetTypeDescriptor(objectType, instance))
        End Function

        Private Class Descriptor
            Inherits CustomTypeDescriptor

            Public Sub New(parent As ICustomTypeDescriptor)
                MyBase.New(parent)
            End Sub

            Public Overrides Function GetProperties() As PropertyDescriptorCollection
                Return Converting(MyBase.GetProperties())
            End Function

            Public Overrides Function GetProperties(attributes As Attribute()) As PropertyDescriptorCollection
                Return Converting(MyBase.GetProperties(attributes))
            End Function

            Private Shared Function Converting(properties As PropertyDescriptorCollection) As PropertyDescriptorCollection
                Return New PropertyDescriptorCollection(properties.Cast(Of PropertyDescriptor)().Select(Function(p) CType(New ConvertingProperty(p), PropertyDescriptor)).ToArray())
            End Function
        End Class

        Private Class ConvertingProperty
            Inherits PropertyDescriptor
            Private ReadOnly inner As PropertyDescriptor

            Public Sub New(inner As PropertyDescriptor)
                MyBase.New(inner)
                Me.inner = inner
            End Sub

            Public Overrides Sub SetValue(component As Object, value As Object)
                If value IsNot Nothing AndAlso Not PropertyType.IsInstanceOfType(value) Then value = Convert.ChangeType(value, PropertyType)
                inner.SetValue(component, value)
            End Sub

            Public Overrides Function GetValue(component As Object) As Object
                Return inner.GetValue(component)
            End Function

            Public Overrides ReadOnly Property ComponentType As Type
                Get
                    Return inner.ComponentType
                End Get
            End Property

            Public Overrides ReadOnly Property IsReadOnly As Boolean
                Get
                    Return inner.IsReadOnly
                End Get
            End Property

            Public Overrides ReadOnly Property PropertyType As Type
                Get
                    Return inner.PropertyType
                End Get
            End Property

            Public Overrides Function CanResetValue(component As Object) As Boolean
                Return inner.CanResetValue(component)
            End Function

            Public Overrides Sub ResetValue(component As Object)
                inner.ResetValue(component)
            End Sub

            Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
                Return inner.ShouldSerializeValue(component)
            End Function
        End Class
    End Class

    ''' <summary>Values by field name, with the defaults a new item shows.</summary>
    <EditorBrowsable(EditorBrowsableState.Never), TypeDescriptionProvider(GetType(DispatchLikeProvider))>
    Public MustInherit Class _FieldStore
        Friend ReadOnly Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The value kept, else the default; as the host gives them, a cost field (Cost1-10, the
        ''' baseline costs, Cost, FixedCost, ActualCost...) and a percent complete are Doubles, whatever number
        ''' was set, never set or read from a file.</summary>
        Friend Overridable Function GetValue(name As String) As Object
            Dim v As Object = Nothing
            If Not Values.TryGetValue(name, v) Then v = FieldTable.DefaultValue(name)
            If Not TypeOf v Is Double AndAlso Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean AndAlso IsNumeric(v) AndAlso
               {"Cost", "PercentComplete", "PercentWorkComplete", "PhysicalPercentComplete"}.Contains(FieldTable.Kind(name)) Then Return CDbl(v)
            Return v
        End Function

        ''' <summary>Sets a field as the object model does: text on a date, duration, number, cost or
        ''' work field is read as the host reads it ("60" is the number 60); the host's before-change
        ''' events of a task, resource or assignment come first, and a handler may cancel the change.
        ''' (The file reader and the host's own bookkeeping set Values directly.)</summary>
        Friend Sub SetValue(name As String, value As Object)
            If TypeOf value Is String AndAlso ({"Start", "Finish", "Date", "Duration"}.Contains(FieldTable.Kind(name)) OrElse {"ActualStart", "ActualFinish", "ConstraintDate", "Deadline"}.Contains(name)) Then value = FieldTable.FromText(name, CStr(value), MinutesPerDay)
            If TypeOf value Is String AndAlso {"Number", "Cost", "Work", "PercentComplete", "PercentWorkComplete", "PhysicalPercentComplete"}.Contains(FieldTable.Kind(name)) Then value = FieldTable.Convert(name, CStr(value))
            If Owner IsNot Nothing AndAlso Not Owner.OnBeforeChange(Me, name, value) Then Return
            Dim was = GetValue(name)
            Values(name) = value
            Changed(name, was)
        End Sub

        Friend MustOverride ReadOnly Property Entity As PjFieldType

        ''' <summary>The minutes of a working day, in which the host reads a duration typed in days.</summary>
        Friend Overridable ReadOnly Property MinutesPerDay As Double
            Get
                Return 480
            End Get
        End Property

        ''' <summary>The application whose events a change raises; Nothing for a project's own fields.</summary>
        Friend Overridable ReadOnly Property Owner As _MSProject
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>The value of the field, as text (the host's GetField gives text).</summary>
        Public Function GetField(FieldID As PjField) As String
            Dim name = FieldTable.FieldName(CInt(FieldID), Entity)
            Dim p = [GetType]().GetProperty(name, System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
            Dim v = If(p IsNot Nothing AndAlso p.GetIndexParameters().Length = 0, p.GetValue(Me, Nothing), GetValue(name))
            If v Is Nothing Then Return ""
            If TypeOf v Is Boolean Then Return If(CBool(v), "Yes", "No")
            Return CStr(v)
        End Function

        Public Sub SetField(FieldID As PjField, Value As String)
            Dim name = FieldTable.FieldName(CInt(FieldID), Entity)
            Dim p = [GetType]().GetProperty(name, System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
            If p IsNot Nothing AndAlso p.CanWrite AndAlso p.GetIndexParameters().Length = 0 AndAlso p.PropertyType IsNot GetType(Object) Then
                p.SetValue(Me, CTypeDynamic(Value, p.PropertyType), Nothing)
            Else
                SetValue(name, FieldTable.Convert(name, Value))
            End If
        End Sub
    End Class

    ''' <summary>Field constants and names: the enumerations' members, custom-field aliases and
    ''' enterprise fields the code asks for by name.</summary>
    Friend NotInheritable Class FieldTable
        Private Shared ReadOnly byId As New Dictionary(Of Integer, String)
        Private Shared ReadOnly byName As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private Shared nextEnterprise As Integer = 190000000
        Private Shared ReadOnly declared As New HashSet(Of Integer)
        Private Const TaskBase As Integer = 188743680
        Private Const ResourceBase As Integer = 205520896
        Private Const AssignmentBase As Integer = 255852544

        Shared Sub New()
            Add(TaskBase + 94, PjFieldType.pjTask, "Notes")
            Add(TaskBase + 222, PjFieldType.pjTask, "Hyperlink")
            For Each t In {GetType(PjField), GetType(PjCustomField), GetType(PjAssignmentField)}
                For Each n In [Enum].GetNames(t)
                    Dim id = CInt([Enum].Parse(t, n))
                    Dim name = n, entity = PjFieldType.pjTask
                    For Each prefix In {"pjCustomTask", "pjCustomResource", "pjCustomAssignment", "pjTask", "pjResource", "pjAssignment"}
                        If name.StartsWith(prefix, StringComparison.Ordinal) Then
                            If prefix.EndsWith("Resource") Then entity = PjFieldType.pjResource
                            If prefix.EndsWith("Assignment") Then entity = PjFieldType.pjProject + 1
                            name = name.Substring(prefix.Length)
                            Exit For
                        End If
                    Next
                    Add(id, entity, name)
                Next
            Next
            ' Every other field of a task, resource or assignment gets a constant of its own.
            Dim seq = 4000
            For Each e In {(GetType(Task), PjFieldType.pjTask, TaskBase), (GetType(Resource), PjFieldType.pjResource, ResourceBase),
                           (GetType(Assignment), CType(3, PjFieldType), AssignmentBase)}
                For Each p In e.Item1.GetProperties().OrderBy(Function(x) x.Name, StringComparer.Ordinal)
                    If p.GetIndexParameters().Length > 0 OrElse byName.ContainsKey(Key(e.Item2, p.Name)) Then Continue For
                    seq += 1
                    Add(e.Item3 + seq, e.Item2, p.Name)
                Next
            Next
        End Sub

        Private Shared Function Key(entity As PjFieldType, name As String) As String
            Return CInt(entity) & ":" & name
        End Function

        Private Shared Sub Add(id As Integer, entity As PjFieldType, name As String)
            If Not byId.ContainsKey(id) Then byId(id) = name
            If Not byName.ContainsKey(Key(entity, name)) Then byName(Key(entity, name)) = id
        End Sub

        ''' <summary>The field name of a constant; an unknown constant throws, as the host does.</summary>
        Friend Shared Function FieldName(id As Integer, entity As PjFieldType) As String
            Dim n As String = Nothing
            If byId.TryGetValue(id, n) Then Return n
            Throw New ArgumentException("The field constant " & id & " is not valid.")
        End Function

        ''' <summary>The constant of a field by its name ("% Complete" or "PercentComplete") or its alias in the project; an unknown name throws.</summary>
        Friend Shared Function ConstantOf(name As String, entity As PjFieldType, Optional aliases As Dictionary(Of Integer, String) = Nothing) As Integer
            For Each a In If(aliases, New Dictionary(Of Integer, String))
                If String.Equals(a.Value, name, StringComparison.OrdinalIgnoreCase) AndAlso byName.ContainsKey(Key(entity, byId(a.Key))) AndAlso byName(Key(entity, byId(a.Key))) = a.Key Then Return a.Key
            Next
            Dim id As Integer
            If byName.TryGetValue(Key(entity, name.Replace(" ", "").Replace("%", "Percent")), id) Then Return id
            Throw New ArgumentException("The field " & name & " does not exist.")
        End Function

        ''' <summary>Gives a name that the project file declares (an enterprise or file-defined
        ''' field) its constant, so GetField/SetField reach it.</summary>
        Friend Shared Function DeclareField(id As Integer, entity As PjFieldType, name As String) As Integer
            If id = 0 Then
                If byName.TryGetValue(Key(entity, name), id) Then Return id
                nextEnterprise += 1
                id = nextEnterprise
            End If
            Add(id, entity, name)
            declared.Add(id)
            Return id
        End Function

        ''' <summary>True for a custom field: Text1, Number5... or one the project file declares.</summary>
        Friend Shared Function IsCustom(id As Integer) As Boolean
            Return declared.Contains(id) OrElse (Known(id) AndAlso System.Text.RegularExpressions.Regex.IsMatch(byId(id), "^(Text|Number|Flag|OutlineCode|Cost|Date|Duration|Start|Finish)\d+$"))
        End Function

        ''' <summary>The constant of a field by its own name; 0 for a name that has none.</summary>
        Friend Shared Function ConstantOrZero(name As String, entity As PjFieldType) As Integer
            Dim id As Integer
            byName.TryGetValue(Key(entity, name), id)
            Return id
        End Function

        Friend Shared Function Known(id As Integer) As Boolean
            Return byId.ContainsKey(id)
        End Function

        ''' <summary>A new item's value: no date ("NA"), No flags but Active (and a project scheduled from its start), zero amounts, types, cost rate tables (A) and earned value methods (% Complete),
        ''' today as the current date and a new project's start, the user's currency symbol, empty text.</summary>
        Friend Shared Function DefaultValue(name As String) As Object
            Select Case Kind(name)
                Case "Start", "Finish", "Date", "ActualStart", "ActualFinish", "Deadline", "ConstraintDate", "BaselineStart", "BaselineFinish",
                     "EarlyStart", "EarlyFinish", "LateStart", "LateFinish", "DeliverableStart", "DeliverableFinish", "ProjectFinish"
                    Return "NA"
                Case "Flag", "Summary", "Milestone", "Critical", "Estimated", "Manual", "Marked", "ExternalTask", "Overallocated",
                     "EffortDriven", "Enterprise", "EnterpriseGeneric", "CanLevel", "IsTeam", "IgnoreResourceCalendar", "SubProjectReadOnly", "Budget"
                    Return False
                Case "Active", "ScheduleFromStart", "NewTasksEstimated"
                    Return True
                Case "DefaultWorkUnits"
                    Return PjUnit.pjHour
                Case "CurrentDate", "ProjectStart"
                    Return DateTime.Today.AddHours(8)
                Case "Number", "Cost", "Work", "Duration"
                    Return 0
                Case "CurrencySymbol"
                    Return Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol
            End Select
            If System.Text.RegularExpressions.Regex.IsMatch(name, "(Cost|Work|Duration|Units|Percent|Complete|Rate|Slack|Variance|Delay|Priority|PerDay|PerWeek|PerMonth|Digits|Accrual|Type|CostRateTable|EarnedValueMethod|ACWP|BCWP|BCWS|EAC|VAC|CPI|SPI|TCPI|CV|SV)$") Then Return 0
            Return ""
        End Function

        ''' <summary>The kind of a field by its name: Text1 is Text, Baseline3Cost is Cost.</summary>
        Friend Shared Function Kind(name As String) As String
            Dim n = System.Text.RegularExpressions.Regex.Replace(name, "\d+", "")
            If n.StartsWith("Baseline") AndAlso n.Length > 8 Then n = "Baseline" & n.Substring(8)
            For Each k In {"OutlineCode", "Text", "Flag", "Number", "Cost", "Duration", "Work"}
                If n = k OrElse n.EndsWith(k) AndAlso k <> "Text" Then Return k
            Next
            If n = "BaselineStart" OrElse n = "BaselineFinish" Then Return n
            Return n
        End Function

        ''' <summary>Text set on a date or duration field, read as the host reads typed text: a date,
        ''' or a number of minutes, hours ("h"), days ("d", "days", "дн") or weeks; "NA" or nothing
        ''' clears it. Other text the host refuses.</summary>
        Friend Shared Function FromText(name As String, value As String, minutesPerDay As Double) As Object
            If value = "" OrElse value = "NA" Then Return value
            Dim dt As DateTime, n As Double
            If Kind(name) <> "Duration" Then
                If DateTime.TryParse(value, dt) Then Return dt
            Else
                Dim m = System.Text.RegularExpressions.Regex.Match(value, "^\s*([\d.,]+)\s*(\p{L}*)\.?\s*$")
                If m.Success AndAlso (Double.TryParse(m.Groups(1).Value, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, n) OrElse
                                      Double.TryParse(m.Groups(1).Value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, n)) Then
                    Select Case m.Groups(2).Value.ToLowerInvariant()
                        Case "", "m", "min", "mins", "minute", "minutes", "мин" : Return n
                        Case "h", "hr", "hrs", "hour", "hours", "ч" : Return n * 60
                        Case "d", "day", "days", "дн", "день", "дня", "дней" : Return n * minutesPerDay
                        Case "w", "wk", "wks", "week", "weeks", "нед" : Return n * minutesPerDay * 5
                    End Select
                End If
            End If
            Throw New System.Runtime.InteropServices.COMException("The argument value is not valid.")
        End Function

        ''' <summary>Text handed to SetField, as the field keeps it.</summary>
        Friend Shared Function Convert(name As String, value As String) As Object
            Select Case Kind(name)
                Case "Flag"
                    Return value IsNot Nothing AndAlso (value.Equals("Yes", StringComparison.OrdinalIgnoreCase) OrElse value.Equals("True", StringComparison.OrdinalIgnoreCase) OrElse value = "1")
                Case "Number", "Cost", "Work", "Duration"
                    Dim d As Double
                    If Double.TryParse(value, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
                    If Double.TryParse(value, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then Return d
                    Return value
                Case "Start", "Finish", "Date"
                    Dim dt As DateTime
                    If DateTime.TryParse(value, dt) Then Return dt
                    Return value
                Case "PercentComplete", "PercentWorkComplete", "PhysicalPercentComplete"
                    Return Convert("Number", value?.Replace("%", ""))
                Case Else
                    Return value
            End Select
        End Function
    End Class

End Namespace
