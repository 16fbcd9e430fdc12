' Stand-in for MPXJ's MSPDI reader and writer (net.sf.mpxj.mspdi): the host's XML project format
' (namespace http://schemas.microsoft.com/project). Reads and writes the project header, the base
' calendar's working week, tasks, resources and assignments with the fields of FieldKinds, their
' baselines, custom fields (ExtendedAttribute, matched by the FieldName of the project's
' definitions; the FieldIDs written are this writer's own), tasks' predecessor links with their
' type and lag (PredecessorLink) and assignments' timephased data.
Imports System.Globalization
Imports System.Xml

Namespace net.sf.mpxj.mspdi

    Public Class MSPDIReader
        Private Shared ReadOnly Ns As XNamespace = "http://schemas.microsoft.com/project"

        Public Function read(fileName As String) As ProjectFile
            Using stream = IO.File.OpenRead(fileName)
                Return read(XDocument.Load(stream), fileName)
            End Using
        End Function

        Friend Function read(doc As XDocument, fileName As String) As ProjectFile
            Dim root = doc.Root
            If root Is Nothing OrElse root.Name.LocalName <> "Project" Then Throw New MPXJException("Not an MSPDI file: " & fileName)
            Dim ns = root.Name.Namespace
            Dim file As New ProjectFile
            Dim props = file.getProjectProperties
            props.Fields("FilePath") = fileName
            props.Fields("Name") = If(root.Element(ns + "Name")?.Value, IO.Path.GetFileName(fileName))
            Dim title = root.Element(ns + "Title")?.Value
            If Not String.IsNullOrEmpty(title) Then props.Fields("Title") = title
            ' As MPXJ's ScheduleFrom: START, or FINISH for a project scheduled from its finish.
            Dim fromStart = root.Element(ns + "ScheduleFromStart")?.Value
            If fromStart IsNot Nothing Then props.Fields("ScheduleFrom") = If(fromStart = "0", "FINISH", "START")
            Dim startDate = FromXml(net.sf.mpxj.Kind.Date, root.Element(ns + "StartDate")?.Value, props)
            If startDate IsNot Nothing Then props.Fields("StartDate") = startDate
            For Each name In {"MinutesPerDay", "MinutesPerWeek"}
                Dim v = root.Element(ns + name)?.Value
                If Not String.IsNullOrEmpty(v) Then props.Fields(name) = New java.lang.Integer(CInt(v))
            Next
            Dim daysPerMonth = root.Element(ns + "DaysPerMonth")?.Value
            If Not String.IsNullOrEmpty(daysPerMonth) Then props.Fields("MinutesPerMonth") = New java.lang.Integer(CInt(daysPerMonth) * props.getMinutesPerDay.intValue)
            ReadCalendar(root, ns, file)

            ' Custom field definitions: FieldID to FieldName (Text1, Outline Code1, ...).
            Dim customNames As New Dictionary(Of String, String)
            For Each def In root.Elements(ns + "ExtendedAttributes").Elements(ns + "ExtendedAttribute")
                Dim id = def.Element(ns + "FieldID")?.Value, name = def.Element(ns + "FieldName")?.Value?.Replace(" ", "")
                If id IsNot Nothing AndAlso name IsNot Nothing AndAlso CustomKind(name).HasValue Then customNames(id) = name
            Next

            ' Outline codes' lookup tables.
            For Each oc In root.Elements(ns + "OutlineCodes").Elements(ns + "OutlineCode")
                Dim name = oc.Element(ns + "FieldName")?.Value?.Replace(" ", "")
                If name Is Nothing OrElse Not name.StartsWith("OutlineCode", StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim table = file.AddCustomField(New FieldType(FieldClassOf(oc.Element(ns + "FieldID")?.Value), name)).getLookupTable
                For Each v In oc.Elements(ns + "Values").Elements(ns + "Value")
                    Dim guid = v.Element(ns + "FieldGUID")?.Value
                    table.add(New mpp.CustomFieldValueItem(CInt(If(v.Element(ns + "ValueID")?.Value, "0")), CInt(If(v.Element(ns + "ParentValueID")?.Value, "0")),
                        v.Element(ns + "Value")?.Value, v.Element(ns + "Description")?.Value, If(String.IsNullOrEmpty(guid), java.util.UUID.randomUUID, New java.util.UUID(System.Guid.Parse(guid)))))
                Next
            Next

            Dim links As New List(Of (Task As Task, Link As XElement))
            For Each e In root.Elements(ns + "Tasks").Elements(ns + "Task")
                Dim t = file.AddTask
                ReadFields(e, ns, t, TaskFields, customNames, FieldTypeClass.TASK)
                links.AddRange(e.Elements(ns + "PredecessorLink").Select(Function(l) (t, l)))
                Dim subProject = e.Element(ns + "SubprojectName")?.Value
                If Not String.IsNullOrEmpty(subProject) Then file.AddSubProject(t, subProject)
            Next
            For Each e In root.Elements(ns + "Resources").Elements(ns + "Resource")
                ReadFields(e, ns, file.AddResource, ResourceFields, customNames, FieldTypeClass.RESOURCE)
            Next
            Dim tasksByUid = file.getTasks.Cast(Of Task).Where(Function(t) t.getUniqueID IsNot Nothing).ToDictionary(Function(t) t.getUniqueID.intValue)
            ' Links: the predecessor by its UID, the lag in tenths of a minute shown in the unit of LagFormat;
            ' a link to another file's task (CrossProject 1) names no task of this file.
            For Each link In links
                Dim target As Task = Nothing
                If link.Link.Element(ns + "CrossProject")?.Value = "1" Then Continue For
                If Not tasksByUid.TryGetValue(CInt(If(link.Link.Element(ns + "PredecessorUID")?.Value, "-1")), target) Then Continue For
                Dim type = NamedValue.ByValue(RelationType.All, CInt(If(link.Link.Element(ns + "Type")?.Value, "1")))
                Dim lag = Duration.getInstance(Double.Parse(If(link.Link.Element(ns + "LinkLag")?.Value, "0"), CultureInfo.InvariantCulture) / 10, TimeUnit.MINUTES)
                link.Task.addPredecessor(target, type, lag.ConvertTo(LagUnits(CInt(If(link.Link.Element(ns + "LagFormat")?.Value, "7"))), props))
            Next
            For Each e In root.Elements(ns + "Assignments").Elements(ns + "Assignment")
                Dim task As Task = Nothing
                If Not tasksByUid.TryGetValue(CInt(e.Element(ns + "TaskUID").Value), task) Then Continue For
                Dim resource = file.ResourceByUniqueID(CInt(If(e.Element(ns + "ResourceUID")?.Value, "-1")))
                Dim a = file.AddAssignment(task, resource)
                ReadFields(e, ns, a, AssignmentFields, customNames, FieldTypeClass.ASSIGNMENT)
                For Each td In e.Elements(ns + "TimephasedData")
                    ReadTimephased(td, ns, a)
                Next
            Next
            file.Complete()
            Return file
        End Function

        ''' <summary>The unit of a link's lag format: 3 (and 4, elapsed) minutes, 5 hours, 7 days, 9 weeks, 11 months.</summary>
        Friend Shared Function LagUnits(format As Integer) As TimeUnit
            Return If(format >= 3 AndAlso format <= 12, TimeUnit.All((format - 3) \ 2), TimeUnit.DAYS)
        End Function

        ''' <summary>Resource fields' IDs start at 205520896 and assignment fields' at 255852544; task fields' below.</summary>
        Friend Shared Function FieldClassOf(fieldID As String) As FieldTypeClass
            Dim id As Long
            Long.TryParse(fieldID, id)
            Return If(id >= 255852544, FieldTypeClass.ASSIGNMENT, If(id >= 205520896, FieldTypeClass.RESOURCE, FieldTypeClass.TASK))
        End Function

        Private Shared Sub ReadFields(e As XElement, ns As XNamespace, entity As FieldContainer, fields As Dictionary(Of String, Kind),
                                      customNames As Dictionary(Of String, String), fieldClass As FieldTypeClass)
            Dim props = entity.getParentFile.getProjectProperties
            For Each c In e.Elements
                Dim kind As Kind
                If c.Name.Namespace = ns AndAlso Not c.HasElements AndAlso fields.TryGetValue(c.Name.LocalName, kind) Then
                    entity.SetValue(c.Name.LocalName, FromXml(kind, c.Value, props))
                End If
            Next
            For Each ea In e.Elements(ns + "ExtendedAttribute")
                Dim name As String = Nothing
                If customNames.TryGetValue(If(ea.Element(ns + "FieldID")?.Value, ""), name) Then
                    entity.SetValue(name, FromXml(CustomKind(name).Value, ea.Element(ns + "Value")?.Value, props))
                    entity.getParentFile.AddCustomField(New FieldType(fieldClass, name))
                End If
            Next
            For Each b In e.Elements(ns + "Baseline")
                Dim n = CInt(If(b.Element(ns + "Number")?.Value, "0"))
                For Each c In b.Elements
                    Dim kind As Kind
                    If BaselineFields.TryGetValue(c.Name.LocalName, kind) Then
                        entity.SetValue(FieldContainer.BaselineName(c.Name.LocalName, n), FromXml(kind, c.Value, props))
                    End If
                Next
            Next
            ' Units are fractions in the file (1 is full time), percentages in the model.
            For Each name In {"Units", "MaxUnits"}
                Dim v = entity.NumOrNothing(name)
                If v IsNot Nothing AndAlso fields.ContainsKey(name) Then entity.SetValue(name, New java.lang.Double(v.doubleValue * 100))
            Next
        End Sub

        Private Shared Sub ReadTimephased(td As XElement, ns As XNamespace, a As ResourceAssignment)
            Dim kind = TimephasedKind(CInt(td.Element(ns + "Type").Value))
            If kind Is Nothing Then Return
            Dim file = a.getParentFile
            Dim start = DirectCast(FromXml(net.sf.mpxj.Kind.Date, td.Element(ns + "Start")?.Value, Nothing), java.util.Date)
            Dim finish = DirectCast(FromXml(net.sf.mpxj.Kind.Date, td.Element(ns + "Finish")?.Value, Nothing), java.util.Date)
            Dim value = td.Element(ns + "Value")?.Value
            If start Is Nothing OrElse finish Is Nothing OrElse String.IsNullOrEmpty(value) Then Return
            Dim item As TimephasedItem
            If kind.EndsWith("Cost", StringComparison.Ordinal) Then
                Dim work = TimephasedItem.Spread(start, finish, Duration.getInstance(Double.Parse(value, CultureInfo.InvariantCulture), TimeUnit.HOURS), file)
                item = work.Priced(1)
            Else
                item = TimephasedItem.Spread(start, finish, DirectCast(FromXml(net.sf.mpxj.Kind.Work, value, file.getProjectProperties), Duration), file)
            End If
            Dim list As java.util.ArrayList = Nothing
            If Not a.Timephased.TryGetValue(kind, list) Then
                list = New java.util.ArrayList
                a.Timephased(kind) = list
            End If
            list.add(item)
        End Sub

        ''' <summary>The store's name for a timephased data type of an assignment, or Nothing.</summary>
        Friend Shared Function TimephasedKind(type As Integer) As String
            Select Case type
                Case 1 : Return "Work"
                Case 2 : Return "ActualWork"
                Case 4 : Return "BaselineWork"
                Case 5 : Return "BaselineCost"
                Case 6 : Return "ActualCost"
            End Select
            If type >= 16 AndAlso type < 16 + 6 * 10 AndAlso (type - 16) Mod 6 < 2 Then
                Return FieldContainer.BaselineName(If((type - 16) Mod 6 = 0, "Work", "Cost"), (type - 16) \ 6 + 1)
            End If
            Return Nothing
        End Function

        Private Shared Sub ReadCalendar(root As XElement, ns As XNamespace, file As ProjectFile)
            Dim uid = root.Element(ns + "CalendarUID")?.Value
            Dim calendars = root.Elements(ns + "Calendars").Elements(ns + "Calendar")
            Dim cal = If(calendars.FirstOrDefault(Function(c) c.Element(ns + "UID")?.Value = uid), calendars.FirstOrDefault)
            If cal Is Nothing Then Return
            For Each wd In cal.Elements(ns + "WeekDays").Elements(ns + "WeekDay")
                Dim dayType = CInt(If(wd.Element(ns + "DayType")?.Value, "0"))
                If dayType < 1 OrElse dayType > 7 Then Continue For ' 0 marks an exception, not a day of the week
                Dim times As New List(Of TimeSpan())
                If wd.Element(ns + "DayWorking")?.Value = "1" Then
                    For Each wt In wd.Elements(ns + "WorkingTimes").Elements(ns + "WorkingTime")
                        Dim from = TimeSpan.Parse(wt.Element(ns + "FromTime").Value, CultureInfo.InvariantCulture)
                        Dim [to] = TimeSpan.Parse(wt.Element(ns + "ToTime").Value, CultureInfo.InvariantCulture)
                        times.Add({from, If([to] = TimeSpan.Zero, TimeSpan.FromDays(1), [to])})
                    Next
                End If
                file.Calendar.WorkingTimes(dayType - 1) = times
            Next
        End Sub
    End Class

    Public Class MSPDIWriter
        Private Shared ReadOnly Ns As XNamespace = "http://schemas.microsoft.com/project"
        Private _writeTimephasedData As Boolean

        ''' <summary>Whether assignments' timephased work and cost are written.</summary>
        Public Sub setWriteTimephasedData(value As Boolean)
            _writeTimephasedData = value
        End Sub

        Public Sub write(file As ProjectFile, fileName As String)
            Dim settings As New XmlWriterSettings With {.Indent = True, .Encoding = New Text.UTF8Encoding(False)}
            Using w = XmlWriter.Create(fileName, settings)
                ToXml(file).Save(w)
            End Using
        End Sub

        Friend Function ToXml(file As ProjectFile) As XDocument
            Dim props = file.getProjectProperties
            Dim start = StartDate(file)
            Dim root = New XElement(Ns + "Project",
                New XElement(Ns + "SaveVersion", 14),
                New XElement(Ns + "Name", If(props.getName, "")),
                New XElement(Ns + "Title", If(props.getProjectTitle, "")),
                New XElement(Ns + "ScheduleFromStart", If(props.Fields.ContainsKey("ScheduleFrom") AndAlso Equals(props.Fields("ScheduleFrom"), "FINISH"), 0, 1)),
                If(start Is Nothing, Nothing, New XElement(Ns + "StartDate", FieldKinds.ToXml(start, props))),
                New XElement(Ns + "CalendarUID", 1),
                New XElement(Ns + "MinutesPerDay", props.getMinutesPerDay.intValue),
                New XElement(Ns + "MinutesPerWeek", props.getMinutesPerWeek.intValue),
                New XElement(Ns + "DaysPerMonth", props.getMinutesPerMonth.intValue \ Math.Max(1, props.getMinutesPerDay.intValue)))

            Dim tasks = file.getTasks.Cast(Of Task).ToList
            Dim resources = file.getResources.Cast(Of Resource).ToList
            Dim assignments = tasks.SelectMany(Function(t) t.Assignments.Cast(Of ResourceAssignment)).ToList

            ' Definitions of the custom fields in use.
            Dim defs As New XElement(Ns + "ExtendedAttributes")
            For Each entry In {(FieldTypeClass.TASK, tasks.Cast(Of FieldContainer)), (FieldTypeClass.RESOURCE, resources.Cast(Of FieldContainer)), (FieldTypeClass.ASSIGNMENT, assignments.Cast(Of FieldContainer))}
                For Each name In entry.Item2.SelectMany(Function(x) x.Fields.Keys).Where(Function(k) CustomKind(k).HasValue).Distinct(StringComparer.OrdinalIgnoreCase)
                    defs.Add(New XElement(Ns + "ExtendedAttribute", New XElement(Ns + "FieldID", FieldID(entry.Item1, name)), New XElement(Ns + "FieldName", New FieldType(entry.Item1, name).getName(Nothing))))
                Next
            Next
            Dim codes As New XElement(Ns + "OutlineCodes")
            For Each cf In file.getCustomFields.Items.Where(Function(c) c.getLookupTable.size > 0)
                codes.Add(New XElement(Ns + "OutlineCode",
                    New XElement(Ns + "FieldID", FieldID(cf.getFieldType.getFieldTypeClass, cf.getFieldType.InternalName)),
                    New XElement(Ns + "FieldName", cf.getFieldType.getName(Nothing)),
                    New XElement(Ns + "Values", cf.getLookupTable.Cast(Of mpp.CustomFieldValueItem).Select(Function(v) New XElement(Ns + "Value",
                        New XElement(Ns + "ValueID", v.getUniqueID.intValue), New XElement(Ns + "ParentValueID", v.getParent.intValue),
                        New XElement(Ns + "Value", v.getValue), New XElement(Ns + "Description", v.getDescription),
                        New XElement(Ns + "FieldGUID", v.getGUID.toString.ToUpperInvariant))))))
            Next
            If codes.HasElements Then root.Add(codes)
            If defs.HasElements Then root.Add(defs)
            root.Add(New XElement(Ns + "Calendars", CalendarXml(file)))

            root.Add(New XElement(Ns + "Tasks", tasks.Select(Function(t)
                                                                 Dim e = EntityXml("Task", t, TaskFields, FieldTypeClass.TASK)
                                                                 If t.SubProjectValue IsNot Nothing Then e.Add(New XElement(Ns + "SubprojectName", t.SubProjectValue.getFullPath))
                                                                 For Each r As Relation In t.Predecessors
                                                                     e.Add(New XElement(Ns + "PredecessorLink", New XElement(Ns + "PredecessorUID", r.getTargetTask.getUniqueID.intValue),
                                                                         New XElement(Ns + "Type", r.getType.getValue), New XElement(Ns + "CrossProject", 0),
                                                                         New XElement(Ns + "LinkLag", Math.Round(r.getLag.ConvertTo(TimeUnit.MINUTES, props).getDuration * 10)),
                                                                         New XElement(Ns + "LagFormat", 3 + 2 * r.getLag.getUnits.getValue)))
                                                                 Next
                                                                 Return e
                                                             End Function)))
            root.Add(New XElement(Ns + "Resources", resources.Select(Function(r) EntityXml("Resource", r, ResourceFields, FieldTypeClass.RESOURCE))))
            root.Add(New XElement(Ns + "Assignments", assignments.Select(Function(a) AssignmentXml(a))))
            Return New XDocument(root)
        End Function

        ''' <summary>The project's start: the one its source names, else its earliest task's start (as MPXJ's getStartDate); Nothing without either.</summary>
        Private Shared Function StartDate(file As ProjectFile) As java.util.Date
            Dim named As Object = Nothing
            If file.getProjectProperties.Fields.TryGetValue("StartDate", named) Then Return DirectCast(named, java.util.Date)
            Return file.getTasks.Cast(Of Task).Where(Function(t) If(t.getUniqueID?.intValue, -1) <> 0).Select(Function(t) If(t.getActualStart, t.getStart)).Where(Function(d) d IsNot Nothing).DefaultIfEmpty.Min
        End Function

        Private Shared Function FieldID(fieldClass As FieldTypeClass, name As String) As Integer
            Dim base = {188743680, 205520896, 255852544}(fieldClass.getValue)
            Return base + &H8000 + CustomIndex(name)
        End Function

        Private Function EntityXml(elementName As String, entity As FieldContainer, fields As Dictionary(Of String, Kind), fieldClass As FieldTypeClass) As XElement
            Dim props = entity.getParentFile.getProjectProperties
            Dim e As New XElement(Ns + elementName)
            For Each name In fields.Keys
                Dim value = entity.GetValue(name)
                If value Is Nothing Then Continue For
                If (name = "Units" OrElse name = "MaxUnits") AndAlso TypeOf value Is java.lang.Number Then value = New java.lang.Double(DirectCast(value, java.lang.Number).doubleValue / 100)
                e.Add(New XElement(Ns + name, FieldKinds.ToXml(value, props)))
            Next
            For Each kv In entity.Fields.Where(Function(f) CustomKind(f.Key).HasValue)
                e.Add(New XElement(Ns + "ExtendedAttribute", New XElement(Ns + "FieldID", FieldID(fieldClass, kv.Key)), New XElement(Ns + "Value", FieldKinds.ToXml(kv.Value, props))))
            Next
            For n = 0 To 10
                Dim baseline As New XElement(Ns + "Baseline", New XElement(Ns + "Number", n))
                For Each name In BaselineFields.Keys
                    Dim value = entity.GetValue(FieldContainer.BaselineName(name, n))
                    If value IsNot Nothing Then baseline.Add(New XElement(Ns + name, FieldKinds.ToXml(value, props)))
                Next
                If baseline.Elements.Count > 1 Then e.Add(baseline)
            Next
            Return e
        End Function

        Private Function AssignmentXml(a As ResourceAssignment) As XElement
            Dim e = EntityXml("Assignment", a, AssignmentFields, FieldTypeClass.ASSIGNMENT)
            e.Element(Ns + "UID").AddAfterSelf(New XElement(Ns + "TaskUID", a.getTask.getUniqueID.intValue),
                                               New XElement(Ns + "ResourceUID", If(a.getResourceUniqueID?.intValue, -65535)))
            If Not _writeTimephasedData Then Return e
            Dim props = a.getParentFile.getProjectProperties
            Dim kinds As New List(Of (Type As Integer, Items As java.util.List)) From {(1, a.getTimephasedWork), (2, a.getTimephasedActualWork)}
            For type = 4 To 76
                Dim name = MSPDIReader.TimephasedKind(type)
                If name IsNot Nothing AndAlso type > 2 AndAlso a.Timephased.ContainsKey(name) Then kinds.Add((type, a.Timephased(name)))
            Next
            For Each k In kinds
                For Each item As TimephasedItem In k.Items
                    Dim total = item.getTotalAmount
                    e.Add(New XElement(Ns + "TimephasedData",
                        New XElement(Ns + "Type", k.Type), New XElement(Ns + "UID", a.getUniqueID.intValue),
                        New XElement(Ns + "Start", FieldKinds.ToXml(item.getStart, props)), New XElement(Ns + "Finish", FieldKinds.ToXml(item.getFinish, props)),
                        New XElement(Ns + "Unit", 2), New XElement(Ns + "Value", If(TypeOf total Is Duration, FieldKinds.ToXml(total, props), FieldKinds.ToXml(New java.lang.Double(TimephasedItem.Amount(total)), props)))))
                Next
            Next
            Return e
        End Function

        Private Function CalendarXml(file As ProjectFile) As XElement
            Dim weekDays As New XElement(Ns + "WeekDays")
            For d = 0 To 6
                Dim times = file.Calendar.WorkingTimes(d)
                weekDays.Add(New XElement(Ns + "WeekDay", New XElement(Ns + "DayType", d + 1), New XElement(Ns + "DayWorking", If(times.Count > 0, 1, 0)),
                    If(times.Count = 0, Nothing, New XElement(Ns + "WorkingTimes", times.Select(Function(r) New XElement(Ns + "WorkingTime",
                        New XElement(Ns + "FromTime", r(0).ToString("hh\:mm\:ss")), New XElement(Ns + "ToTime", If(r(1) >= TimeSpan.FromDays(1), "00:00:00", r(1).ToString("hh\:mm\:ss")))))))))
            Next
            Return New XElement(Ns + "Calendar", New XElement(Ns + "UID", 1), New XElement(Ns + "Name", "Standard"), New XElement(Ns + "IsBaseCalendar", 1), weekDays)
        End Function
    End Class
End Namespace
