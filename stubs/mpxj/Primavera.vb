' Stand-in for MPXJ's Primavera readers (net.sf.mpxj.primavera): PrimaveraPMFileReader reads a P6
' XML export (PMXML: APIBusinessObjects with Project, WBS, Activity, Relationship, Resource and
' ResourceAssignment elements); PrimaveraDatabaseReader reads the same objects from a P6 database
' through the ADO.NET connection that its caller opens (java.sql.Connection from DriverManager):
' no database server is part of this stand-in. Both build the project as MPXJ does: WBS elements
' become summary tasks, activities their child tasks, with resources and assignments (and, from
' PMXML, the activities' links and primary constraints and the assignments' units per time, a
' material's its planned units).
Imports System.Data
Imports System.Globalization

Namespace net.sf.mpxj.primavera

    ''' <summary>Objects of one P6 project, each a row of PMXML element names and values.</summary>
    Friend Class PrimaveraData
        Public ProjectName As String
        Public Source As String
        Public ReadOnly Wbs As New List(Of Dictionary(Of String, Object))
        Public ReadOnly Activities As New List(Of Dictionary(Of String, Object))
        Public ReadOnly Resources As New List(Of Dictionary(Of String, Object))
        Public ReadOnly Assignments As New List(Of Dictionary(Of String, Object))
        Public ReadOnly Relationships As New List(Of Dictionary(Of String, Object))

        Private Shared Function Value(row As Dictionary(Of String, Object), name As String) As Object
            Dim v As Object = Nothing
            If row.TryGetValue(name, v) AndAlso v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Not (TypeOf v Is String AndAlso CStr(v) = "") Then Return v
            Return Nothing
        End Function

        Private Shared Function Text(row As Dictionary(Of String, Object), name As String) As String
            Dim v = Value(row, name)
            Return If(v Is Nothing, Nothing, Convert.ToString(v, CultureInfo.InvariantCulture))
        End Function

        Private Shared Function Number(row As Dictionary(Of String, Object), name As String) As Double?
            Dim v = Value(row, name)
            If v Is Nothing Then Return Nothing
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function DateOf(row As Dictionary(Of String, Object), ParamArray names As String()) As java.util.Date
            For Each name In names
                Dim v = Value(row, name)
                If TypeOf v Is DateTime Then Return java.util.Date.FromLocal(CDate(v))
                If TypeOf v Is String Then Return java.util.Date.FromLocal(DateTime.Parse(CStr(v), CultureInfo.InvariantCulture))
            Next
            Return Nothing
        End Function

        Private Shared Sub Put(entity As FieldContainer, name As String, value As Object)
            If value IsNot Nothing Then entity.SetValue(name, value)
        End Sub

        Private Shared Function Hours(value As Double?) As Duration
            Return If(value.HasValue, Duration.getInstance(value.Value, TimeUnit.HOURS), Nothing)
        End Function

        Private Shared Function Guid(row As Dictionary(Of String, Object)) As java.util.UUID
            Dim g As System.Guid
            If System.Guid.TryParse(If(Text(row, "GUID"), "").Trim("{"c, "}"c), g) Then Return New java.util.UUID(g)
            Return Nothing
        End Function

        Public Function Build() As ProjectFile
            Dim file As New ProjectFile
            Dim props = file.getProjectProperties
            props.Fields("Name") = ProjectName
            props.Fields("Title") = ProjectName
            props.Fields("FilePath") = Source
            Dim hoursToDays = Function(h As Double?) If(h.HasValue, Duration.getInstance(h.Value * 60 / props.getMinutesPerDay.doubleValue, TimeUnit.DAYS), Nothing)

            Dim wbsIds = New HashSet(Of String)(Wbs.Select(Function(w) Text(w, "ObjectId")))
            Dim children = Wbs.ToLookup(Function(w) If(wbsIds.Contains(Text(w, "ParentObjectId")), Text(w, "ParentObjectId"), ""))
            Dim activitiesByWbs = Activities.ToLookup(Function(a) If(wbsIds.Contains(Text(a, "WBSObjectId")), Text(a, "WBSObjectId"), ""))
            Dim tasksByActivity As New Dictionary(Of String, Task)

            Dim addActivities As Action(Of String, Integer) =
                Sub(wbsId, level)
                    For Each a In activitiesByWbs(wbsId)
                        Dim t = file.AddTask
                        t.SetValue("OutlineLevel", New java.lang.Integer(level))
                        Put(t, "Name", Text(a, "Name"))
                        Put(t, "WBS", Text(a, "Id"))
                        Put(t, "GUID", Guid(a))
                        Put(t, "Start", DateOf(a, "ActualStartDate", "StartDate", "PlannedStartDate"))
                        Put(t, "Finish", DateOf(a, "ActualFinishDate", "FinishDate", "PlannedFinishDate"))
                        Put(t, "ActualStart", DateOf(a, "ActualStartDate"))
                        Put(t, "ActualFinish", DateOf(a, "ActualFinishDate"))
                        Put(t, "Duration", hoursToDays(Number(a, "PlannedDuration")))
                        Put(t, "RemainingDuration", hoursToDays(Number(a, "RemainingDuration")))
                        Put(t, "ActualDuration", hoursToDays(Number(a, "ActualDuration")))
                        Dim pct = Number(a, "PercentComplete")
                        If pct.HasValue Then t.SetValue("PercentComplete", New java.lang.Double(pct.Value))
                        If If(Text(a, "Type"), "").IndexOf("Milestone", StringComparison.OrdinalIgnoreCase) >= 0 Then t.SetValue("Milestone", New java.lang.Boolean(True))
                        ' The primary constraint, as the host's constraint type (P6's mandatory ones are its "must" ones).
                        Dim constraint = Array.IndexOf({"As Soon As Possible", "As Late As Possible", "Start On", "Finish On", "Start On or After", "Start On or Before",
                                                        "Finish On or After", "Finish On or Before", "Mandatory Start", "Mandatory Finish"}, Text(a, "PrimaryConstraintType"))
                        If constraint > 0 Then t.SetValue("ConstraintType", New java.lang.Integer(If(constraint > 7, constraint - 6, constraint)))
                        Put(t, "ConstraintDate", DateOf(a, "PrimaryConstraintDate"))
                        tasksByActivity(Text(a, "ObjectId")) = t
                    Next
                End Sub
            Dim addWbs As Action(Of String, Integer, String) = Nothing
            addWbs =
                Sub(parentId, level, parentCode)
                    For Each w In children(parentId).OrderBy(Function(x) If(Number(x, "SequenceNumber"), 0)).ThenBy(Function(x) Text(x, "Code"))
                        Dim code = If(parentCode = "", Text(w, "Code"), parentCode & "." & Text(w, "Code"))
                        Dim t = file.AddTask
                        t.SetValue("OutlineLevel", New java.lang.Integer(level))
                        t.SetValue("Summary", New java.lang.Boolean(True))
                        Put(t, "Name", Text(w, "Name"))
                        Put(t, "WBS", code)
                        Put(t, "GUID", Guid(w))
                        addWbs(Text(w, "ObjectId"), level + 1, code)
                        addActivities(Text(w, "ObjectId"), level + 1)
                    Next
                End Sub
            addWbs("", 1, "")
            addActivities("", 1)

            Dim resourcesById As New Dictionary(Of String, Resource)
            For Each r In Resources
                Dim res = file.AddResource
                Put(res, "Name", Text(r, "Name"))
                Put(res, "Code", Text(r, "Id"))
                Put(res, "EmailAddress", Text(r, "EmailAddress"))
                Put(res, "GUID", Guid(r))
                Dim type = If(Text(r, "ResourceType"), "")
                res.setType(If(type.IndexOf("Material", StringComparison.OrdinalIgnoreCase) >= 0, ResourceType.MATERIAL, ResourceType.WORK))
                resourcesById(Text(r, "ObjectId")) = res
            Next
            For Each a In Assignments
                Dim t As Task = Nothing, res As Resource = Nothing
                If Not tasksByActivity.TryGetValue(If(Text(a, "ActivityObjectId"), ""), t) Then Continue For
                resourcesById.TryGetValue(If(Text(a, "ResourceObjectId"), ""), res)
                Dim asg = file.AddAssignment(t, res)
                Put(asg, "GUID", Guid(a))
                Put(asg, "Work", Hours(Number(a, "PlannedUnits")))
                ' A material's units are its quantity (its planned units), another resource's its units per time.
                Dim units = If(res IsNot Nothing AndAlso res.getType Is ResourceType.MATERIAL, Number(a, "PlannedUnits"), Number(a, "PlannedUnitsPerTime"))
                If units.HasValue Then asg.SetValue("Units", New java.lang.Double(units.Value * 100))
                Put(asg, "ActualWork", Hours(Number(a, "ActualUnits")))
                Put(asg, "RemainingWork", Hours(Number(a, "RemainingUnits")))
                Dim cost = Number(a, "PlannedCost"), actualCost = Number(a, "ActualCost")
                If cost.HasValue Then asg.SetValue("Cost", New java.lang.Double(cost.Value))
                If actualCost.HasValue Then asg.SetValue("ActualCost", New java.lang.Double(actualCost.Value))
                Put(asg, "Start", If(DateOf(a, "ActualStartDate", "StartDate", "PlannedStartDate"), t.getStart))
                Put(asg, "Finish", If(DateOf(a, "ActualFinishDate", "FinishDate", "PlannedFinishDate"), t.getFinish))
            Next
            ' Links: the type as P6 names it ("Finish to Start"...), the lag in hours.
            For Each rel In Relationships
                Dim successor As Task = Nothing, predecessor As Task = Nothing
                If Not tasksByActivity.TryGetValue(If(Text(rel, "SuccessorActivityObjectId"), ""), successor) OrElse
                   Not tasksByActivity.TryGetValue(If(Text(rel, "PredecessorActivityObjectId"), ""), predecessor) Then Continue For
                Dim type = If(Text(rel, "Type"), "").Split(" "c)
                Dim code = If(type.Length = 3, type(0).Substring(0, 1) & type(2).Substring(0, 1), "FS").ToUpperInvariant
                successor.addPredecessor(predecessor, RelationType.All.FirstOrDefault(Function(r) r.Code = code), Hours(If(Number(rel, "Lag"), 0)))
            Next
            file.Complete()
            ' Summary tasks span their children, innermost first.
            For Each t In file.getTasks.Cast(Of Task).Reverse
                Dim kids = t.Children.Cast(Of Task).ToList
                If kids.Count = 0 Then Continue For
                Dim starts = kids.Select(Function(k) k.getStart).Where(Function(d) d IsNot Nothing).ToList
                Dim finishes = kids.Select(Function(k) k.getFinish).Where(Function(d) d IsNot Nothing).ToList
                If starts.Any Then t.SetValue("Start", starts.Min)
                If finishes.Any Then t.SetValue("Finish", finishes.Max)
            Next
            Return file
        End Function
    End Class

    Public Class PrimaveraPMFileReader

        Public Function read(fileName As String) As ProjectFile
            Return read(XDocument.Load(fileName), fileName)
        End Function

        Friend Function read(doc As XDocument, fileName As String) As ProjectFile
            Dim root = doc.Root
            If root Is Nothing OrElse root.Name.LocalName <> "APIBusinessObjects" Then Throw New MPXJException("Not a Primavera PMXML file: " & fileName)
            Dim project = root.Elements.FirstOrDefault(Function(e) e.Name.LocalName = "Project")
            If project Is Nothing Then Throw New MPXJException("The PMXML file holds no project: " & fileName)
            Dim rowOf = Function(e As XElement) e.Elements.Where(Function(c) Not c.HasElements).
                GroupBy(Function(c) c.Name.LocalName).ToDictionary(Function(g) g.Key, Function(g) CObj(g.First.Value))
            Dim data As New PrimaveraData With {.Source = fileName}
            data.ProjectName = project.Elements.FirstOrDefault(Function(e) e.Name.LocalName = "Name")?.Value
            For Each e In project.Elements
                Select Case e.Name.LocalName
                    Case "WBS" : data.Wbs.Add(rowOf(e))
                    Case "Activity" : data.Activities.Add(rowOf(e))
                    Case "ResourceAssignment" : data.Assignments.Add(rowOf(e))
                    Case "Relationship" : data.Relationships.Add(rowOf(e))
                End Select
            Next
            For Each e In root.Elements.Where(Function(x) x.Name.LocalName = "Resource")
                data.Resources.Add(rowOf(e))
            Next
            Return data.Build
        End Function
    End Class

    Public Class PrimaveraDatabaseReader
        Private _connection As java.sql.Connection
        Private _projectID As Integer

        Public Sub setConnection(connection As java.sql.Connection)
            _connection = connection
        End Sub

        Public Sub setProjectID(projectID As Integer)
            _projectID = projectID
        End Sub

        ''' <summary>The database's projects: project ID (java.lang.Integer) to short name.</summary>
        Public Function listProjects() As java.util.Map
            Dim map As New java.util.HashMap
            For Each row In Query("SELECT proj_id, proj_short_name FROM project ORDER BY proj_short_name")
                map.put(New java.lang.Integer(Convert.ToInt32(row("proj_id"))), Convert.ToString(row("proj_short_name")))
            Next
            Return map
        End Function

        Public Function read() As ProjectFile
            Dim data As New PrimaveraData
            Dim root = Query("SELECT wbs_id, wbs_name FROM projwbs WHERE proj_id = {0} AND proj_node_flag = 'Y'", _projectID).FirstOrDefault
            data.ProjectName = If(root Is Nothing, _projectID.ToString, Convert.ToString(root("wbs_name")))
            data.Source = data.ProjectName
            data.Wbs.AddRange(Query("SELECT wbs_id AS ObjectId, parent_wbs_id AS ParentObjectId, wbs_short_name AS Code, wbs_name AS Name, seq_num AS SequenceNumber, guid AS GUID " &
                                    "FROM projwbs WHERE proj_id = {0} AND proj_node_flag = 'N'", _projectID))
            data.Activities.AddRange(Query("SELECT task_id AS ObjectId, wbs_id AS WBSObjectId, task_code AS Id, task_name AS Name, task_type AS Type, " &
                                           "target_start_date AS PlannedStartDate, target_end_date AS PlannedFinishDate, act_start_date AS ActualStartDate, act_end_date AS ActualFinishDate, " &
                                           "target_drtn_hr_cnt AS PlannedDuration, remain_drtn_hr_cnt AS RemainingDuration, phys_complete_pct AS PercentComplete, guid AS GUID " &
                                           "FROM task WHERE proj_id = {0}", _projectID))
            For Each a In data.Activities
                If Convert.ToString(a("Type")).StartsWith("TT_", StringComparison.Ordinal) AndAlso Convert.ToString(a("Type")).Contains("Mile") Then a("Type") = "Milestone"
            Next
            data.Assignments.AddRange(Query("SELECT taskrsrc_id AS ObjectId, task_id AS ActivityObjectId, rsrc_id AS ResourceObjectId, target_qty AS PlannedUnits, act_reg_qty AS ActualUnits, " &
                                            "remain_qty AS RemainingUnits, target_cost AS PlannedCost, act_reg_cost AS ActualCost, target_start_date AS PlannedStartDate, target_end_date AS PlannedFinishDate " &
                                            "FROM taskrsrc WHERE proj_id = {0}", _projectID))
            data.Resources.AddRange(Query("SELECT rsrc_id AS ObjectId, rsrc_short_name AS Id, rsrc_name AS Name, rsrc_type AS ResourceType, email_addr AS EmailAddress, guid AS GUID " &
                                          "FROM rsrc WHERE rsrc_id IN (SELECT rsrc_id FROM taskrsrc WHERE proj_id = {0})", _projectID))
            For Each r In data.Resources
                If Convert.ToString(r("ResourceType")) = "RT_Mat" Then r("ResourceType") = "Material"
            Next
            Return data.Build
        End Function

        ''' <summary>Rows of a query whose {0}, {1}... are parameters, with column names as the query names them.</summary>
        Private Function Query(sql As String, ParamArray values As Object()) As List(Of Dictionary(Of String, Object))
            If _connection Is Nothing Then Throw New MPXJException("No database connection")
            Dim prefix = If(TypeOf _connection.Db Is SqlClient.SqlConnection, "@", ":")
            Dim rows As New List(Of Dictionary(Of String, Object))
            Using cmd = _connection.Db.CreateCommand
                cmd.CommandText = String.Format(sql, values.Select(Function(v, i) CObj(prefix & "p" & i)).ToArray)
                For i = 0 To values.Length - 1
                    Dim p = cmd.CreateParameter
                    p.ParameterName = prefix & "p" & i
                    p.Value = values(i)
                    cmd.Parameters.Add(p)
                Next
                Using reader = cmd.ExecuteReader
                    While reader.Read
                        Dim row As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                        For c = 0 To reader.FieldCount - 1
                            row(reader.GetName(c)) = reader.GetValue(c)
                        Next
                        rows.Add(row)
                    End While
                End Using
            End Using
            Return rows
        End Function
    End Class
End Namespace
