' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the host's native file format, MSPDI XML (namespace http://schemas.microsoft.com/project),
' read and written whatever the file's extension. Durations and work are kept in minutes, as
' the object model gives them; the file holds them as ISO 8601 durations (PT8H0M0S), a link's
' lag in tenths of a minute and the default work units as WorkFormat (1 minutes ... 5 months).
' A link to a task of another file (a master's and its subprojects') is written, in the file of
' its successor, as the host writes it: CrossProject 1 and CrossProjectName (file\UID).
Imports System.Xml.Linq

Namespace Microsoft.Office.Interop.MSProject

    Friend NotInheritable Class Mspdi
        Private Shared ReadOnly ns As XNamespace = "http://schemas.microsoft.com/project"

        ' Elements of the file that map to a field of the same name, by kind of value.
        Private Shared ReadOnly projectFields As String() = {"Title", "Author", "Manager", "Company", "CurrencySymbol"}
        Private Shared ReadOnly projectDates As String() = {"StartDate:ProjectStart", "FinishDate:ProjectFinish", "CurrentDate:CurrentDate"}
        Private Shared ReadOnly taskText As String() = {"Name", "GUID:Guid", "WBS", "Notes", "Hyperlink", "Contact", "SubprojectName:Subproject"}
        Private Shared ReadOnly taskDates As String() = {"Start", "Finish", "ActualStart", "ActualFinish", "Deadline", "ConstraintDate"}
        Private Shared ReadOnly taskDurations As String() = {"Duration", "Work", "ActualDuration", "ActualWork", "RemainingDuration", "RemainingWork"}
        Private Shared ReadOnly taskNumbers As String() = {"PercentComplete", "PercentWorkComplete", "Cost", "FixedCost", "Priority", "ConstraintType", "Type"}
        Private Shared ReadOnly taskFlags As String() = {"Milestone", "Manual", "Estimated", "EffortDriven", "Active"}
        Private Shared ReadOnly resourceText As String() = {"Name", "GUID:Guid", "Code", "Group", "MaterialLabel", "Initials", "EmailAddress:EMailAddress", "Notes"}
        Private Shared ReadOnly resourceNumbers As String() = {"StandardRate", "OvertimeRate", "CostPerUse", "MaxUnits", "Cost"}
        Private Shared ReadOnly assignmentText As String() = {"Notes"}
        Private Shared ReadOnly assignmentDates As String() = {"Start", "Finish", "ActualStart", "ActualFinish"}
        Private Shared ReadOnly assignmentNumbers As String() = {"Units", "Cost", "ActualCost"}
        Private Shared ReadOnly assignmentDurations As String() = {"Work", "ActualWork", "RemainingWork"}

        Private Shared Function Pair(spec As String) As (Xml As String, Field As String)
            Dim parts = spec.Split(":"c)
            Return (parts(0), parts(parts.Length - 1))
        End Function

#Region "Read"
        ''' <summary>Fills an empty project from the file; a file that is not MSPDI XML throws.</summary>
        Friend Shared Sub Read(p As Project, path As String)
            Dim doc As XDocument
            Try
                doc = XDocument.Load(path)
            Catch ex As Xml.XmlException
                Throw New IO.InvalidDataException(path & " is not a project file (MSPDI XML): " & ex.Message, ex)
            End Try
            Dim root = doc.Root
            If root Is Nothing OrElse root.Name <> ns + "Project" Then
                Throw New IO.InvalidDataException(path & " is not a project file (MSPDI XML).")
            End If
            For Each f In projectFields
                ReadText(root, f, f, p)
            Next
            For Each f In projectDates
                ReadDate(root, Pair(f).Xml, Pair(f).Field, p)
            Next
            If root.Element(ns + "ScheduleFromStart") IsNot Nothing Then p.Values("ScheduleFromStart") = root.Element(ns + "ScheduleFromStart").Value <> "0"
            Dim minutesPerDay = Num(root.Element(ns + "MinutesPerDay"), 480)
            p.HoursPerDay = minutesPerDay / 60
            p.MinutesPerDay = minutesPerDay
            p.MinutesPerWeek = Num(root.Element(ns + "MinutesPerWeek"), 2400)
            p.DaysPerMonth = Num(root.Element(ns + "DaysPerMonth"), 20)
            If root.Element(ns + "WorkFormat") IsNot Nothing Then p.DefaultWorkUnits = CInt(Num(root.Element(ns + "WorkFormat"), 2)) * 2 + 1

            Dim fieldIds As New Dictionary(Of String, Integer)
            For Each ea In root.Elements(ns + "ExtendedAttributes").Elements(ns + "ExtendedAttribute")
                Dim id = CInt(Num(ea.Element(ns + "FieldID"), 0))
                Dim name = CStr(ea.Element(ns + "FieldName"))
                Dim [alias] = CStr(ea.Element(ns + "Alias"))
                Dim entity = If(id >= 205520896 AndAlso id < 255852544, PjFieldType.pjResource, PjFieldType.pjTask)
                If id = 0 OrElse Not FieldTable.Known(id) Then id = FieldTable.DeclareField(id, entity, If(name, [alias]))
                ' A field the file names (Text2, Number1...) keeps its alias and list under the object model's own constant.
                If name IsNot Nothing AndAlso FieldTable.ConstantOrZero(name, entity) <> 0 Then id = FieldTable.ConstantOrZero(name, entity)
                If Not String.IsNullOrEmpty([alias]) Then p.Aliases(id) = [alias]
                Dim values = ea.Elements(ns + "ValueList").Elements(ns + "Value").ToList()
                If values.Count > 0 Then
                    p.ValueLists(id) = values.Select(Function(v) New KeyValuePair(Of String, String)(CStr(v.Element(ns + "Value")), If(CStr(v.Element(ns + "Description")), ""))).ToList()
                End If
            Next

            ' The outline codes with their code masks and lookup tables (each entry under its
            ' parent's ValueID).
            For Each x In root.Elements(ns + "OutlineCodes").Elements(ns + "OutlineCode")
                Dim code = p.OutlineCodes.Add(CType(CInt(Num(x.Element(ns + "FieldID"), 0)), PjCustomField),
                                              CStr(x.Element(ns + "Alias")))
                For Each m In x.Elements(ns + "Masks").Elements(ns + "Mask")
                    Dim length = CInt(Num(m.Element(ns + "Length"), 0))
                    code.CodeMask.Add(CType(CInt(Num(m.Element(ns + "Type"), 3)), PjCustomOutlineCodeSequence),
                                      If(length = 0, Nothing, CObj(length)), If(CStr(m.Element(ns + "Separator")), "."))
                Next
                For Each v In x.Elements(ns + "Values").Elements(ns + "Value")
                    Dim entry = code.LookupTable.AddChild(CStr(v.Element(ns + "Value")),
                                                          CInt(Num(v.Element(ns + "ParentValueID"), 0)))
                    entry.UniqueID = CInt(Num(v.Element(ns + "ValueID"), entry.UniqueID))
                    entry.Description = If(CStr(v.Element(ns + "Description")), "")
                Next
                code.OnlyLookUpTableCodes = Num(x.Element(ns + "OnlyTableValuesAllowed"), 0) = 1
            Next

            For Each x In root.Elements(ns + "Tasks").Elements(ns + "Task")
                Dim uid = CInt(Num(x.Element(ns + "UID"), 0))
                Dim t As Task
                If uid = 0 AndAlso CInt(Num(x.Element(ns + "OutlineLevel"), 1)) = 0 Then
                    t = p.ProjectSummaryTask
                Else
                    t = New Task(p) With {.UniqueID = uid}
                    p.Tasks.Insert(t)
                End If
                t.OutlineLevel = CShort(Num(x.Element(ns + "OutlineLevel"), 1))
                ReadItem(x, t, taskText, taskDates, taskDurations, taskNumbers, taskFlags)
                For Each link In x.Elements(ns + "PredecessorLink")
                    ' A link to another file's task (CrossProject) is kept as it is, by that file and task, until that file is shown with it (Project.JoinExternalLinks).
                    Dim key = If(Num(link.Element(ns + "CrossProject"), 0) = 1, "~ext" & CStr(link.Element(ns + "CrossProjectName")), "~pred" & CStr(link.Element(ns + "PredecessorUID")))
                    t.Values(key) = {CInt(Num(link.Element(ns + "Type"), 1)), Num(link.Element(ns + "LinkLag"), 0) / 10}
                Next
            Next
            p.Tasks.Renumber()
            For Each t In p.Tasks.Items.Where(Function(o) CStr(o.Subproject) <> "")
                p.AddSubproject(t)
            Next
            For Each t In p.Tasks.Items
                For Each k In t.Values.Keys.Where(Function(key) key.StartsWith("~pred")).ToList()
                    Dim from = p.Tasks.Items.FirstOrDefault(Function(o) o.UniqueID = CInt(k.Substring(5)))
                    If from IsNot Nothing Then t.TaskDependencies.Items.Add(New TaskDependency With {.From = from, .[To] = t, .Type = CType(t.Values(k)(0), PjTaskLinkType), .Lag = t.Values(k)(1)})
                    t.Values.Remove(k)
                Next
            Next

            ' As % complete set through the object model gives it, a task (not a summary, whose progress is
            ' its subtasks') the file gives % complete and no actual start has its start as its actual start
            ' and, all done, its finish as its actual finish.
            For Each t In p.Tasks.Items.Where(Function(o) Project.Amount(o.PercentComplete) > 0 AndAlso Not TypeOf o.ActualStart Is Date AndAlso Not o.Summary)
                t.SetActualDates(Project.Amount(t.PercentComplete) / 100, t.Start, t.Finish)
            Next

            For Each x In root.Elements(ns + "Resources").Elements(ns + "Resource")
                Dim uid = CInt(Num(x.Element(ns + "UID"), 0))
                If uid = 0 AndAlso x.Element(ns + "Name") Is Nothing Then Continue For
                Dim r As New Resource(p) With {.UniqueID = uid}
                ' MSPDI: 0 material, 1 work, 2 cost.
                Select Case CInt(Num(x.Element(ns + "Type"), 1))
                    Case 0 : r.Type = PjResourceTypes.pjResourceTypeMaterial
                    Case 2 : r.Type = PjResourceTypes.pjResourceTypeCost
                    Case Else : r.Type = PjResourceTypes.pjResourceTypeWork
                End Select
                ReadItem(x, r, resourceText, {}, {}, resourceNumbers, {})
                p.Resources.Insert(r)
            Next
            p.Resources.Renumber()

            For Each x In root.Elements(ns + "Assignments").Elements(ns + "Assignment")
                Dim taskUid = CInt(Num(x.Element(ns + "TaskUID"), -1))
                Dim resUid = CInt(Num(x.Element(ns + "ResourceUID"), -1))
                Dim t = p.Tasks.Items.FirstOrDefault(Function(o) o.UniqueID = taskUid)
                Dim r = p.Resources.Items.FirstOrDefault(Function(o) o.UniqueID = resUid)
                If t Is Nothing OrElse r Is Nothing Then Continue For
                Dim a As New Assignment(t, r) With {.UniqueID = CInt(Num(x.Element(ns + "UID"), 0)) + 1048576}
                ReadItem(x, a, assignmentText, assignmentDates, assignmentDurations, assignmentNumbers, {})
                ' As the host keeps them, a material's work is its units (its quantity) ×60.
                If r.Type = PjResourceTypes.pjResourceTypeMaterial AndAlso a.Values.ContainsKey("Units") Then a.Values("Work") = CDbl(a.Values("Units")) * 60
                ' As the host takes a task's % complete, an assignment the file gives no actual work does that share of its work.
                Dim share = Project.Amount(t.PercentComplete) / 100
                If x.Element(ns + "ActualWork") Is Nothing AndAlso share > 0 Then a.Values("ActualWork") = Project.Amount(a.Work) * share : a.SetActualDates(share, a.Start, a.Finish)
                t.Assignments.Items.Add(a)
                If a.UniqueID >= p.nextAssignmentUid Then p.nextAssignmentUid = a.UniqueID + 1
            Next
        End Sub

        Private Shared Sub ReadItem(x As XElement, item As _FieldStore, text As String(), dates As String(), durations As String(), numbers As String(), flags As String())
            For Each f In text
                ReadText(x, Pair(f).Xml, Pair(f).Field, item)
            Next
            For Each f In dates
                ReadDate(x, f, f, item)
            Next
            For Each f In durations
                Dim e = x.Element(ns + f)
                If e IsNot Nothing Then item.Values(f) = Minutes(e.Value)
            Next
            For Each f In numbers
                Dim e = x.Element(ns + f)
                If e IsNot Nothing Then item.Values(f) = Num(e, 0)
            Next
            For Each f In flags
                Dim e = x.Element(ns + f)
                If e IsNot Nothing Then item.Values(f) = (e.Value = "1" OrElse e.Value.Equals("true", StringComparison.OrdinalIgnoreCase))
            Next
            For Each ea In x.Elements(ns + "ExtendedAttribute")
                Dim id = CInt(Num(ea.Element(ns + "FieldID"), 0))
                If Not FieldTable.Known(id) Then Continue For
                Dim name = FieldTable.FieldName(id, PjFieldType.pjTask), value = CStr(ea.Element(ns + "Value"))
                ' The host writes a duration field (Duration1-10) as it writes durations: PT8H0M0S.
                item.Values(name) = If(FieldTable.Kind(name) = "Duration" AndAlso value Like "P*", Minutes(value), FieldTable.Convert(name, value))
            Next
        End Sub

        Private Shared Sub ReadText(x As XElement, xmlName As String, field As String, item As _FieldStore)
            Dim e = x.Element(ns + xmlName)
            If e IsNot Nothing Then item.Values(field) = e.Value
        End Sub

        Private Shared Sub ReadDate(x As XElement, xmlName As String, field As String, item As _FieldStore)
            Dim e = x.Element(ns + xmlName)
            If e IsNot Nothing AndAlso e.Value <> "" Then item.Values(field) = DateTime.Parse(e.Value, Globalization.CultureInfo.InvariantCulture)
        End Sub

        Private Shared Function Num(e As XElement, fallback As Double) As Double
            If e Is Nothing Then Return fallback
            Dim d As Double
            If Double.TryParse(e.Value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then Return d
            Return fallback
        End Function

        ''' <summary>Minutes of an ISO 8601 duration such as PT8H30M0S or P2DT4H0M0S.</summary>
        Friend Shared Function Minutes(iso As String) As Double
            If String.IsNullOrEmpty(iso) Then Return 0
            Return Xml.XmlConvert.ToTimeSpan(iso).TotalMinutes
        End Function
#End Region

#Region "Write"
        ''' <summary>Writes the project without the subprojects' tasks shown in it, and then each
        ''' subproject it holds into the subproject's own file (Subproject.Save).</summary>
        Friend Shared Sub Write(p As Project, path As String)
            Dim own = p.Tasks.Own()
            Dim ownSet As New HashSet(Of Task)(own)
            Dim root As New XElement(ns + "Project",
                New XElement(ns + "SaveVersion", 14),
                New XElement(ns + "Name", p.Name))
            For Each f In projectFields
                AddText(root, f, p.GetValue(f))
            Next
            For Each f In projectDates
                AddDate(root, Pair(f).Xml, p.GetValue(Pair(f).Field))
            Next
            root.Add(New XElement(ns + "MinutesPerDay", CInt(If(IsNumeric(p.MinutesPerDay) AndAlso CDbl(p.MinutesPerDay) > 0, p.MinutesPerDay, 480))),
                     New XElement(ns + "MinutesPerWeek", CInt(If(IsNumeric(p.MinutesPerWeek) AndAlso CDbl(p.MinutesPerWeek) > 0, p.MinutesPerWeek, 2400))),
                     New XElement(ns + "DaysPerMonth", CInt(If(IsNumeric(p.DaysPerMonth) AndAlso CDbl(p.DaysPerMonth) > 0, p.DaysPerMonth, 20))),
                     New XElement(ns + "WorkFormat", (CInt(p.DefaultWorkUnits) - 1) \ 2), New XElement(ns + "ScheduleFromStart", If(CBool(p.ScheduleFromStart), 1, 0)))

            Dim used As New SortedSet(Of Integer)
            Dim items As New List(Of _FieldStore)(own)
            items.AddRange(p.Resources.Items)
            items.AddRange(own.SelectMany(Function(t) t.Assignments.Items))
            For Each it In items
                For Each k In it.Values.Keys
                    Dim id = CustomId(k, it.Entity)
                    If id <> 0 Then used.Add(id)
                Next
            Next
            Dim eas As New XElement(ns + "ExtendedAttributes")
            For Each id In used.Union(p.Aliases.Keys).Union(p.ValueLists.Keys).Distinct()
                Dim [alias] As String = Nothing
                p.Aliases.TryGetValue(id, [alias])
                Dim list As List(Of KeyValuePair(Of String, String)) = Nothing
                p.ValueLists.TryGetValue(id, list)
                eas.Add(New XElement(ns + "ExtendedAttribute",
                    New XElement(ns + "FieldID", id),
                    New XElement(ns + "FieldName", FieldTable.FieldName(id, PjFieldType.pjTask)),
                    If([alias] Is Nothing, Nothing, New XElement(ns + "Alias", [alias])),
                    If(list Is Nothing, Nothing, New XElement(ns + "ValueList",
                        list.Select(Function(v, i) New XElement(ns + "Value", New XElement(ns + "ID", i + 1), New XElement(ns + "Value", v.Key), New XElement(ns + "Description", v.Value)))))))
            Next
            ' As the host writes them, before the extended attributes: each outline code, its lookup
            ' table's entries (ParentValueID 0 at the top level) and its code mask (Length 0 for any).
            root.Add(New XElement(ns + "OutlineCodes", p.OutlineCodes.Items.Select(Function(c) New XElement(ns + "OutlineCode",
                New XElement(ns + "FieldID", CInt(c.FieldID)), New XElement(ns + "Alias", c.Name),
                New XElement(ns + "Values", c.LookupTable.Items.Select(Function(e) New XElement(ns + "Value",
                    New XElement(ns + "ValueID", e.UniqueID),
                    New XElement(ns + "ParentValueID", If(e.ParentEntry Is Nothing, 0, e.ParentEntry.UniqueID)),
                    New XElement(ns + "Value", e.Name), New XElement(ns + "Description", e.Description)))),
                New XElement(ns + "OnlyTableValuesAllowed", If(c.OnlyLookUpTableCodes, 1, 0)),
                New XElement(ns + "Masks", c.CodeMask.Items.Select(Function(l) New XElement(ns + "Mask",
                    New XElement(ns + "Level", l.Level), New XElement(ns + "Type", CInt(l.Sequence)),
                    New XElement(ns + "Length", If(IsNumeric(l.Length), l.Length, 0)), New XElement(ns + "Separator", l.Separator))))))))
            root.Add(eas)

            Dim tasks As New XElement(ns + "Tasks")
            For Each t In {p.ProjectSummaryTask}.Concat(own)
                Dim x As New XElement(ns + "Task",
                    New XElement(ns + "UID", t.Uid),
                    New XElement(ns + "ID", t.ID),
                    New XElement(ns + "OutlineLevel", t.OutlineLevel),
                    New XElement(ns + "Summary", If(t.Summary, 1, 0)))
                WriteItem(x, t, taskText, taskDates, taskDurations, taskNumbers, taskFlags)
                For Each d In t.TaskDependencies.Items
                    If ownSet.Contains(d.From) Then
                        x.Add(New XElement(ns + "PredecessorLink", New XElement(ns + "PredecessorUID", d.From.Uid), New XElement(ns + "Type", CInt(d.Type)),
                                             New XElement(ns + "LinkLag", CDbl(If(IsNumeric(d.Lag), d.Lag, 0)) * 10)))
                    Else
                        AddExternalLink(x, d.From.Parent.FileTask(d.From), d.Type, d.Lag)
                    End If
                Next
                For Each kv In t.Values.Where(Function(v) v.Key.StartsWith("~ext"))
                    AddExternalLink(x, kv.Key.Substring(4), kv.Value(0), kv.Value(1))
                Next
                tasks.Add(x)
            Next
            root.Add(tasks)

            Dim resources As New XElement(ns + "Resources")
            For Each r In p.Resources.Items
                Dim type = If(r.Type = PjResourceTypes.pjResourceTypeMaterial, 0, If(r.Type = PjResourceTypes.pjResourceTypeCost, 2, 1))
                Dim x As New XElement(ns + "Resource",
                    New XElement(ns + "UID", r.UniqueID),
                    New XElement(ns + "ID", r.ID),
                    New XElement(ns + "Type", type))
                WriteItem(x, r, resourceText, {}, {}, resourceNumbers, {})
                resources.Add(x)
            Next
            root.Add(resources)

            Dim assignments As New XElement(ns + "Assignments")
            For Each a In own.SelectMany(Function(t) t.Assignments.Items)
                Dim x As New XElement(ns + "Assignment",
                    New XElement(ns + "UID", a.UniqueID - 1048576),
                    New XElement(ns + "TaskUID", a.Task.Uid),
                    New XElement(ns + "ResourceUID", a.Resource.UniqueID))
                WriteItem(x, a, assignmentText, assignmentDates, assignmentDurations, assignmentNumbers, {})
                assignments.Add(x)
            Next
            root.Add(assignments)

            Dim dir = IO.Path.GetDirectoryName(IO.Path.GetFullPath(path))
            If Not IO.Directory.Exists(dir) Then IO.Directory.CreateDirectory(dir)
            Call New XDocument(New XDeclaration("1.0", "UTF-8", "yes"), root).Save(path)
            For Each s In p.Subprojects.Items
                s.Save()
            Next
        End Sub

        ''' <summary>The constant of a custom field (Text1, Number5, an enterprise field...) by its
        ''' stored name; 0 for the fields the file holds as elements of their own.</summary>
        Private Shared Function CustomId(name As String, entity As PjFieldType) As Integer
            If name.StartsWith("~") Then Return 0
            If Not System.Text.RegularExpressions.Regex.IsMatch(name, "^(Text|Number|Flag|OutlineCode|Cost|Date|Duration|Start|Finish)\d+$") Then Return 0
            Try
                Return FieldTable.ConstantOf(name, entity, Nothing)
            Catch ex As ArgumentException
                Return 0
            End Try
        End Function

        Private Shared Sub WriteItem(x As XElement, item As _FieldStore, text As String(), dates As String(), durations As String(), numbers As String(), flags As String())
            For Each f In text
                AddText(x, Pair(f).Xml, item.GetValue(Pair(f).Field))
            Next
            For Each f In dates
                AddDate(x, f, item.GetValue(f))
            Next
            For Each f In durations
                Dim v = item.GetValue(f)
                If IsNumeric(v) Then x.Add(New XElement(ns + f, Xml.XmlConvert.ToString(TimeSpan.FromMinutes(CDbl(v)))))
            Next
            For Each f In numbers
                Dim v = item.GetValue(f)
                If IsNumeric(v) Then x.Add(New XElement(ns + f, Digits(CDbl(v))))
            Next
            For Each f In flags
                x.Add(New XElement(ns + f, If(CBool(item.GetValue(f)), 1, 0)))
            Next
            For Each kv In item.Values
                Dim id = CustomId(kv.Key, item.Entity)
                If id = 0 OrElse kv.Value Is Nothing Then Continue For
                Dim v = kv.Value
                Dim s = If(TypeOf v Is Date, CDate(v).ToString("s"), If(TypeOf v Is Boolean, If(CBool(v), "1", "0"), If(TypeOf v Is Double, Digits(CDbl(v)), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
                x.Add(New XElement(ns + "ExtendedAttribute", New XElement(ns + "FieldID", id), New XElement(ns + "Value", s)))
            Next
        End Sub

        ''' <summary>A link to a task of another file, as the host writes it: CrossProject 1 and
        ''' CrossProjectName the file and the task's unique ID there (file\UID).</summary>
        Private Shared Sub AddExternalLink(x As XElement, name As String, type As Object, lag As Object)
            x.Add(New XElement(ns + "PredecessorLink", New XElement(ns + "PredecessorUID", name.Substring(name.LastIndexOf("\"c) + 1)), New XElement(ns + "Type", CInt(type)),
                               New XElement(ns + "CrossProject", 1), New XElement(ns + "CrossProjectName", name), New XElement(ns + "LinkLag", CDbl(If(IsNumeric(lag), lag, 0)) * 10)))
        End Sub

        ''' <summary>A number as the file keeps it: the fewest digits that read back the same Double
        ''' (Mono's round-trip format does not always give such digits; 17 always do).</summary>
        Private Shared Function Digits(v As Double) As String
            Dim s = v.ToString("R", Globalization.CultureInfo.InvariantCulture)
            Return If(Double.Parse(s, Globalization.CultureInfo.InvariantCulture) = v, s, v.ToString("G17", Globalization.CultureInfo.InvariantCulture))
        End Function

        Private Shared Sub AddText(x As XElement, name As String, v As Object)
            If v IsNot Nothing AndAlso CStr(v) <> "" Then x.Add(New XElement(ns + name, CStr(v)))
        End Sub

        Private Shared Sub AddDate(x As XElement, name As String, v As Object)
            If TypeOf v Is Date Then x.Add(New XElement(ns + name, CDate(v).ToString("s")))
        End Sub
#End Region
    End Class

End Namespace
