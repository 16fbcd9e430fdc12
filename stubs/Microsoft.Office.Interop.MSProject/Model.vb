' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' projects, tasks, resources, assignments and what hangs on them, kept in memory: what is set
' is kept and given back (scheduling: Schedule.vb); a material assignment's
' units and work go together.
Namespace Microsoft.Office.Interop.MSProject

    ''' <summary>A 1-based list as the host's collections are: by index, Count, For Each.</summary>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public MustInherit Class _Collection(Of T)
        Implements IEnumerable
        Friend ReadOnly Items As New List(Of T)

        Public Overridable ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Projects
        Inherits _Collection(Of Project)

        ''' <summary>A project by its 1-based index or its name (with or without its extension).</summary>
        Default Public ReadOnly Property Item(Index As Object) As Project
            Get
                If TypeOf Index Is String Then
                    For Each p In Items
                        If String.Equals(p.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) OrElse
                           String.Equals(p.Project, CStr(Index), StringComparison.OrdinalIgnoreCase) OrElse
                           String.Equals(p.FullName, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return p
                    Next
                    Throw New ArgumentException("No open project named " & CStr(Index))
                End If
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        ''' <summary>A new empty project, made the active one.</summary>
        Public Function Add(Optional DisplayProjectInfo As Object = Nothing, Optional Template As Object = Nothing, Optional FileNewDialog As Object = Nothing) As Project
            Return Parent.AddProject(New Project(Parent))
        End Function

        Friend Sub New(app As _MSProject)
            Parent = app
        End Sub

        Public ReadOnly Property Parent As _MSProject
    End Class

    Partial Public Class Project
        Inherits _FieldStore
        Friend ReadOnly App As _MSProject
        Friend nextTaskUid As Integer = 1
        Friend nextResourceUid As Integer = 1
        ''' <summary>As the host gives them, an assignment's UniqueID is its file's number plus 2^20.</summary>
        Friend nextAssignmentUid As Integer = 1048577
        ''' <summary>The cursor row of the project's window while another project is active.</summary>
        Friend cursorRow As Integer = 1
        ''' <summary>The master's row under which its tasks are shown (Task.OutlineShowSubTasks), if any.</summary>
        Friend ShownAt As Task
        ''' <summary>The project's names of its custom fields, by constant.</summary>
        Friend ReadOnly Aliases As New Dictionary(Of Integer, String)
        ''' <summary>The project's value lists of its custom fields, by constant.</summary>
        Friend ReadOnly ValueLists As New Dictionary(Of Integer, List(Of KeyValuePair(Of String, String)))

        Friend Sub New(app As _MSProject)
            Me.App = app
            Tasks = New Tasks(Me)
            Resources = New Resources(Me)
            ProjectSummaryTask = New Task(Me) With {.ID = 0, .UniqueID = 0, .OutlineLevel = 0, .Summary = True}
            Name = "Project" & (app.Projects.Count + 1)
        End Sub

        Friend Overrides ReadOnly Property Entity As PjFieldType
            Get
                Return PjFieldType.pjProject
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return CType(App, Application)
            End Get
        End Property

        Public ReadOnly Property Parent As Application
            Get
                Return CType(App, Application)
            End Get
        End Property

        Public ReadOnly Property Tasks As Tasks
        Public ReadOnly Property Resources As Resources
        Public ReadOnly Property ProjectSummaryTask As Task
        Public ReadOnly Property OutlineCodes As New OutlineCodes(Me)
        Public ReadOnly Property CustomDocumentProperties As New Microsoft.Office.Core.DocumentProperties()
        Public ReadOnly Property Subprojects As New Subprojects()
        Public Property Calendar As New Calendar() With {.Name = "Standard"}
        Public Property Saved As Boolean = True

        ''' <summary>The file name, without folder.</summary>
        Public Property Name As String
        ''' <summary>The folder of the file; Nothing before it is saved, as the host gives it.</summary>
        Public Property Path As String

        Public ReadOnly Property FullName As String
            Get
                If Path = "" Then Return Name
                Return IO.Path.Combine(Path, Name)
            End Get
        End Property

        Public Property Type As PjProjectType
            Get
                Return If(Path = "", PjProjectType.pjProjectTypeUnsaved, PjProjectType.pjProjectTypeNonEnterprise)
            End Get
            Set(value As PjProjectType)
            End Set
        End Property

        ''' <summary>All assignments of the project's tasks.</summary>
        Friend Iterator Function AllAssignments() As IEnumerable(Of Assignment)
            For Each t In Tasks.Items
                For Each a In t.Assignments.Items
                    Yield a
                Next
            Next
        End Function

        Public Sub Activate()
            App.ActiveProject = Me
        End Sub

        ''' <summary>Makes the row, which names the subproject's file, an inserted project's row.</summary>
        Friend Sub AddSubproject(row As Task)
            Subprojects.Items.Add(New Subproject With {.Index = Subprojects.Count + 1, .Path = CStr(row.Subproject), .Row = row})
        End Sub

        ''' <summary>A task as a link to another file names it: the file of its project (a subproject's,
        ''' for a task of a subproject shown in it) and its unique ID there.</summary>
        Friend Function FileTask(t As Task) As String
            Return t.Parent.FullName & "\" & t.Uid
        End Function

        ''' <summary>Shows the tasks of each subproject shown in it (Subproject.Shown) as its project
        ''' holds them now, under its row, as the host's master shows the project it shares.</summary>
        Friend Sub ShowSubprojects()
            Tasks.Items.RemoveAll(Function(t) t.Parent IsNot Me)
            For Each s In Subprojects.Items.Where(Function(x) x.Shown AndAlso x.Row.Index > 0)
                Tasks.Items.InsertRange(s.Row.Index, s.Source.Tasks.Items)
            Next
        End Sub

        ''' <summary>Joins each external link of its tasks (kept as "~ext" and the other file's task,
        ''' FileTask) whose other task is now here: its own, or one of a subproject shown in it.</summary>
        Friend Sub JoinExternalLinks()
            Dim byName = Tasks.Items.GroupBy(Function(t) FileTask(t), StringComparer.OrdinalIgnoreCase).ToDictionary(Function(g) g.Key, Function(g) g.First(), StringComparer.OrdinalIgnoreCase)
            For Each t In Tasks.Items
                For Each k In t.Values.Keys.Where(Function(key) key.StartsWith("~ext") AndAlso byName.ContainsKey(key.Substring(4))).ToList()
                    t.TaskDependencies.Items.Add(New TaskDependency With {.From = byName(k.Substring(4)), .[To] = t, .Type = CType(t.Values(k)(0), PjTaskLinkType), .Lag = t.Values(k)(1)})
                    t.Values.Remove(k)
                Next
            Next
        End Sub

        ''' <summary>Writes the project as MSPDI XML; with no name, under its own file, or (never
        ''' saved) under its name in the documents folder, where the host's dialog would offer it; a name
        ''' without extension gets the default .mpp.</summary>
        Public Sub SaveAs(Optional Name As String = Nothing, Optional Format As Object = Nothing, Optional Backup As Object = Nothing, Optional [ReadOnly] As Object = Nothing)
            If String.IsNullOrEmpty(Name) Then Name = If(Path = "", IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Me.Name & ".mpp"), FullName)
            If IO.Path.GetExtension(Name) = "" Then Name &= ".mpp"
            Me.Name = IO.Path.GetFileName(Name)
            Me.Path = IO.Path.GetDirectoryName(IO.Path.GetFullPath(Name))
            Mspdi.Write(Me, Name)
            Saved = True
        End Sub
    End Class

    Public Class Tasks
        Inherits _Collection(Of Task)
        Private ReadOnly project As Project

        Friend Sub New(project As Project)
            Me.project = project
        End Sub

        Public ReadOnly Property Parent As Project
            Get
                Return project
            End Get
        End Property

        ''' <summary>A task by its name, or by its ID: in a project's tasks, its 1-based row among the
        ''' project's own tasks (Own); in other collections, its row.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Task
            Get
                If TypeOf Index Is String AndAlso Not IsNumeric(Index) Then
                    For Each t In Items
                        If String.Equals(t.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return t
                    Next
                    Throw New ArgumentException("No task named " & CStr(Index))
                End If
                Return If(Me Is project.Tasks, Own(), Items)(CInt(Index) - 1)
            End Get
        End Property

        ''' <summary>As many as Item reaches by ID: in a project's tasks, its own tasks (Own); in
        ''' other collections, its rows.</summary>
        Public Overrides ReadOnly Property Count As Integer
            Get
                Return If(Me Is project.Tasks, Own(), Items).Count
            End Get
        End Property

        ''' <summary>A task by its unique ID as the collection's project reaches it (Task.UniqueID); in its
        ''' own project, a task shown in a master also by the number the master gives it; an unknown ID throws.</summary>
        Public ReadOnly Property UniqueID(Index As Integer) As Task
            Get
                For Each t In Items
                    If t.UniqueIDIn(project) = Index OrElse (t.Parent Is project AndAlso t.UniqueIDIn(Nothing) = Index) Then Return t
                Next
                Throw New ArgumentException("No task with unique ID " & Index)
            End Get
        End Property

        ''' <summary>A new task at the end, or ahead of the project's own task of ID Before.</summary>
        Public Function Add(Optional Name As Object = Nothing, Optional Before As Object = Nothing) As Task
            Dim mine = Own()
            Return AddAt(Name, If(Before IsNot Nothing AndAlso Not TypeOf Before Is System.Reflection.Missing AndAlso CInt(Before) >= 1 AndAlso CInt(Before) <= mine.Count, Items.IndexOf(mine(CInt(Before) - 1)) + 1, 0))
        End Function

        ''' <summary>A new task at the end, or ahead of the row Before, starting at the project's
        ''' start with a day's duration, estimated while the project's NewTasksEstimated is True (the
        ''' default); the project's ProjectTaskNew follows, then its
        ''' automatic calculation. As in the host, a row inserted takes the outline level of the
        ''' task above it, one more when that task is a summary (the level of the row below then),
        ''' and level 1 at the top.</summary>
        Friend Function AddAt(Name As Object, Before As Integer) As Task
            Dim t As New Task(project) With {.UniqueID = project.nextTaskUid}
            t.Values("Start") = CDate(project.ProjectStart)
            t.Values("Duration") = 480
            t.Values("Finish") = Calendar.AddWorkingMinutes(CDate(project.ProjectStart), 480)
            t.Values("Estimated") = CBool(project.NewTasksEstimated)
            project.nextTaskUid += 1
            If Name IsNot Nothing AndAlso Not TypeOf Name Is System.Reflection.Missing Then t.Values("Name") = CStr(Name)
            If Before >= 1 AndAlso Before <= Items.Count Then
                t.OutlineLevel = If(Before = 1, 1S, Math.Max(Items(Before - 2).OutlineLevel, Items(Before - 1).OutlineLevel))
                Items.Insert(Before - 1, t)
            Else
                If Items.Count > 0 Then t.OutlineLevel = Math.Max(1, Items(Items.Count - 1).OutlineLevel)
                Items.Add(t)
            End If
            Renumber()
            If project.ShownAt IsNot Nothing Then project.ShownAt.Parent.ShowSubprojects()
            project.Saved = False
            project.App.OnTaskNew(project, t.ID)
            project.Recalculate()
            Return t
        End Function

        Friend Sub Insert(t As Task)
            Items.Add(t)
            If t.UniqueID >= project.nextTaskUid Then project.nextTaskUid = t.UniqueID + 1
        End Sub

        ''' <summary>Copies another project's tasks, with their links, assignments and the
        ''' resources these need (found by name, else copied), after the row given and below its
        ''' outline level; gives the number of tasks copied.</summary>
        Friend Function InsertCopies(source As Project, row As Integer, level As Integer) As Integer
            Dim copies As New Dictionary(Of Task, Task)
            For Each s In source.Tasks.Items
                Dim c As New Task(project) With {.UniqueID = project.nextTaskUid, .OutlineLevel = CShort(level + s.OutlineLevel)}
                project.nextTaskUid += 1
                For Each kv In s.Values.Where(Function(v) v.Key <> "Guid")
                    c.Values(kv.Key) = kv.Value
                Next
                Items.Insert(row + copies.Count, c)
                copies(s) = c
                For Each a In s.Assignments.Items
                    Dim n As New Assignment(c, project.Resources.Matching(a.Resource)) With {.UniqueID = project.nextAssignmentUid}
                    project.nextAssignmentUid += 1
                    For Each kv In a.Values
                        n.Values(kv.Key) = kv.Value
                    Next
                    c.Assignments.Items.Add(n)
                Next
            Next
            For Each s In copies.Keys
                For Each d In s.TaskDependencies.Items.Where(Function(x) copies.ContainsKey(x.From))
                    copies(s).TaskDependencies.Items.Add(New TaskDependency With {.From = copies(d.From), .[To] = copies(s), .Type = d.Type, .Lag = d.Lag})
                Next
            Next
            Renumber()
            project.Saved = False
            Return copies.Count
        End Function

        ''' <summary>The project's own tasks, numbered 1 to n: without the tasks of the subprojects
        ''' shown in it, which are their projects' and keep their IDs there, as the host numbers them.</summary>
        Friend Function Own() As List(Of Task)
            Return Items.Where(Function(t) t.Parent Is project).ToList()
        End Function

        Friend Sub Renumber()
            Dim mine = Own()
            For i = 0 To mine.Count - 1
                mine(i).ID = i + 1
            Next
        End Sub
    End Class

    Partial Public Class Task
        Inherits _FieldStore
        Private ReadOnly _project As Project

        Friend Sub New(project As Project)
            _project = project
            Assignments = New Assignments(Me)
            OutlineLevel = 1
        End Sub

        Friend Overrides ReadOnly Property Entity As PjFieldType
            Get
                Return PjFieldType.pjTask
            End Get
        End Property

        Friend Overrides ReadOnly Property Owner As _MSProject
            Get
                Return _project.App
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return CType(_project.App, Application)
            End Get
        End Property

        Public ReadOnly Property Parent As Project
            Get
                Return _project
            End Get
        End Property

        Public ReadOnly Property Assignments As Assignments

        ''' <summary>The name of the project the task comes from, without its file extension (as
        ''' Project.Project gives it): its own project's, unless set (a task of an inserted
        ''' subproject names that project).</summary>
        Public Property Project As String
            Get
                Dim v As Object = Nothing
                If Values.TryGetValue("Project", v) Then Return CStr(v)
                Return _project.Project
            End Get
            Set(value As String)
                Values("Project") = value
            End Set
        End Property

        Public Property ID As Integer
        ''' <summary>Its unique ID in its own project and file.</summary>
        Friend Uid As Integer
        Friend Level As Short

        ''' <summary>As the host gives it: its own (Uid), reached through its own project; reached through
        ''' a master that shows its project (Project.ShownAt), the master row's unique ID × 4194304 (2^22)
        ''' plus its own, so that no two of the master's tasks share one. Here it is reached through the
        ''' active project.</summary>
        Public Property UniqueID As Integer
            Get
                Return UniqueIDIn(_project.App.ActiveProject)
            End Get
            Set(value As Integer)
                Uid = value
            End Set
        End Property

        ''' <summary>Its unique ID as the project given reaches it (UniqueID).</summary>
        Friend Function UniqueIDIn(p As Project) As Integer
            Return If(p Is _project OrElse _project.ShownAt Is Nothing, Uid, _project.ShownAt.UniqueID * 4194304 + Uid)
        End Function

        ''' <summary>The outline level as a window shows the task: in a master that shows its project,
        ''' below the row that shows it (Project.ShownAt).</summary>
        Friend ReadOnly Property Depth As Integer
            Get
                Return Level + If(_project.ShownAt Is Nothing, 0, _project.ShownAt.Depth)
            End Get
        End Property

        ''' <summary>As in the host, a change of a numbered task's level is followed by the project's
        ''' automatic calculation (summaries rolled up again).</summary>
        Public Property OutlineLevel As Short
            Get
                Return Level
            End Get
            Set(value As Short)
                If value = Level Then Return
                Level = value
                If ID > 0 Then _project.Recalculate()
            End Set
        End Property

        ''' <summary>The task's place in its project's tasks (1 for the first), or, shown in a master
        ''' (Project.ShownAt), in the master's, as the master's Tasks give it; 0 for the project
        ''' summary task.</summary>
        Public ReadOnly Property Index As Integer
            Get
                Return If(_project.ShownAt Is Nothing, _project, _project.ShownAt.Parent).Tasks.Items.IndexOf(Me) + 1
            End Get
        End Property

        ''' <summary>The task above with a smaller outline level; the project summary task for the top level.</summary>
        Public ReadOnly Property OutlineParent As Task
            Get
                If Me Is _project.ProjectSummaryTask Then Return Nothing
                Dim i = _project.Tasks.Items.IndexOf(Me)
                For j = i - 1 To 0 Step -1
                    If _project.Tasks.Items(j).Depth < Depth Then Return _project.Tasks.Items(j)
                Next
                Return _project.ProjectSummaryTask
            End Get
        End Property

        ''' <summary>The tasks one outline level below, up to the next task of this level or above.</summary>
        Public ReadOnly Property OutlineChildren As Tasks
            Get
                Dim result As New Tasks(_project)
                Dim all = _project.Tasks.Items
                Dim i = all.IndexOf(Me)
                For j = i + 1 To all.Count - 1
                    If all(j).Depth <= Depth Then Exit For
                    If all(j).Depth = Depth + 1 Then result.Items.Add(all(j))
                Next
                Return result
            End Get
        End Property

        Friend Overrides ReadOnly Property MinutesPerDay As Double
            Get
                Return 60 * If(IsNumeric(_project.HoursPerDay) AndAlso CDbl(_project.HoursPerDay) > 0, CDbl(_project.HoursPerDay), 8)
            End Get
        End Property

        ''' <summary>True for a task with deeper tasks below it and for a subproject's task.</summary>
        Public Property Summary As Boolean
            Get
                If Me Is _project.ProjectSummaryTask OrElse CStr(Subproject) <> "" Then Return True
                Dim all = _project.Tasks.Items
                Dim i = all.IndexOf(Me)
                Return i >= 0 AndAlso i + 1 < all.Count AndAlso all(i + 1).Depth > Depth
            End Get
            Set(value As Boolean)
            End Set
        End Property

        ''' <summary>The names of the assigned resources, separated by the list separator.</summary>
        Public ReadOnly Property ResourceNames As String
            Get
                Return String.Join(",", Assignments.Items.Select(Function(a) a.ResourceName))
            End Get
        End Property

        ''' <summary>The duration as the host shows it, in days of the project's working day
        ''' ("3 days"; "0.5 days" for four hours of an eight-hour day).</summary>
        Public ReadOnly Property DurationText As String
            Get
                Dim hours As Double = If(IsNumeric(_project.HoursPerDay) AndAlso CDbl(_project.HoursPerDay) > 0, CDbl(_project.HoursPerDay), 8)
                Return (CDbl(If(IsNumeric(Duration), Duration, 0)) / (60 * hours)).ToString(Globalization.CultureInfo.InvariantCulture) & " days"
            End Get
        End Property

        Public ReadOnly Property Resources As Resources
            Get
                Dim r As New Resources(_project)
                For Each a In Assignments.Items
                    r.Items.Add(a.Resource)
                Next
                Return r
            End Get
        End Property

        Public ReadOnly Property TaskDependencies As New TaskDependencies()

        ''' <summary>One level deeper, with the tasks under it; then the automatic calculation.</summary>
        Public Sub OutlineIndent()
            For Each t In WithSubtasks().Where(Function(x) x.Parent Is _project)
                t.Level += 1S
            Next
            _project.Recalculate()
        End Sub

        ''' <summary>One level up (not above the top level), with the tasks under it; then the
        ''' automatic calculation.</summary>
        Public Sub OutlineOutdent()
            If OutlineLevel = 1 Then Return
            For Each t In WithSubtasks().Where(Function(x) x.Parent Is _project)
                t.Level -= 1S
            Next
            _project.Recalculate()
        End Sub

        ''' <summary>The task and the deeper tasks that follow it.</summary>
        Private Function WithSubtasks() As List(Of Task)
            Dim all = _project.Tasks.Items
            Return all.Skip(all.IndexOf(Me)).TakeWhile(Function(t, k) k = 0 OrElse t.Depth > Depth).ToList()
        End Function

        ''' <summary>Shows the tasks under it; under an inserted project's row, the subproject's own
        ''' tasks (Subproject.Loaded), as the host's master shows them: tasks of that project with their
        ''' IDs in it (Project.ShowSubprojects); the external links between them and the other tasks
        ''' shown are joined (JoinExternalLinks).</summary>
        Public Sub OutlineShowSubTasks()
            Dim s = _project.Subprojects.Items.FirstOrDefault(Function(x) x.Row Is Me)
            If s Is Nothing OrElse s.Shown OrElse (s.Source Is Nothing AndAlso Not IO.File.Exists(s.Path)) Then Return
            s.Loaded().ShownAt = Me
            s.Shown = True
            _project.ShowSubprojects()
            _project.JoinExternalLinks()
        End Sub

        Public Sub OutlineHideSubTasks()
        End Sub

        Public Sub LinkPredecessors(Tasks As Object, Optional Link As PjTaskLinkType = PjTaskLinkType.pjFinishToStart, Optional Lag As Object = Nothing)
            For Each t As Task In If(TypeOf Tasks Is Task, {Tasks}, CType(Tasks, IEnumerable))
                TaskDependencies.Items.Add(New TaskDependency With {.From = t, .[To] = Me, .Type = Link, .Lag = If(Lag Is Nothing, 0, Lag)})
            Next
            _project.Recalculate()
        End Sub

        Public Sub UnlinkPredecessors(Tasks As Object)
            For Each t As Task In If(TypeOf Tasks Is Task, {Tasks}, CType(Tasks, IEnumerable))
                TaskDependencies.Items.RemoveAll(Function(d) d.From Is t)
            Next
            _project.Recalculate()
        End Sub

        ''' <summary>The tasks this task is linked to as their successor.</summary>
        Public ReadOnly Property PredecessorTasks As Tasks
            Get
                Dim r As New Tasks(_project)
                r.Items.AddRange(TaskDependencies.Items.Where(Function(d) d.To Is Me).Select(Function(d) d.From))
                Return r
            End Get
        End Property

        ''' <summary>The links to predecessors as text: their IDs, each followed by the link type
        ''' when it is not finish-to-start ("2,3SS"). Setting it replaces the links.</summary>
        Public Property Predecessors As String
            Get
                Dim types = {"FF", "FS", "SF", "SS"}
                Return String.Join(",", TaskDependencies.Items.Where(Function(d) d.To Is Me).Select(
                    Function(d) d.From.ID & If(d.Type = PjTaskLinkType.pjFinishToStart, "", types(CInt(d.Type)))))
            End Get
            Set(value As String)
                TaskDependencies.Items.RemoveAll(Function(d) d.To Is Me)
                For Each part In If(value, "").Split({","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
                    Dim m = Text.RegularExpressions.Regex.Match(part.Trim(), "^(\d+)(FF|FS|SF|SS)?", Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If Not m.Success Then Throw New ArgumentException("Not a predecessor: " & part)
                    Dim link = If(m.Groups(2).Success, CType(Array.IndexOf({"FF", "FS", "SF", "SS"}, m.Groups(2).Value.ToUpperInvariant()), PjTaskLinkType), PjTaskLinkType.pjFinishToStart)
                    LinkPredecessors(_project.Tasks.Item(CInt(m.Groups(1).Value)), link)
                Next
                _project.Recalculate()
            End Set
        End Property

        ''' <summary>Removes the task, its assignments, the tasks under it and, as the host does,
        ''' the other tasks' links to them.</summary>
        Public Sub Delete()
            Dim all = _project.Tasks.Items
            Dim i = all.IndexOf(Me)
            If i < 0 Then Return
            Dim n = 1
            While i + n < all.Count AndAlso all(i + n).Depth > Depth
                n += 1
            End While
            Dim gone = all.GetRange(i, n)
            all.RemoveRange(i, n)
            For Each t In all
                t.TaskDependencies.Items.RemoveAll(Function(d) gone.Contains(d.From))
            Next
            _project.Tasks.Renumber()
            If _project.ShownAt IsNot Nothing Then _project.ShownAt.Parent.ShowSubprojects()
            _project.Saved = False
        End Sub

        Public Function TimeScaleData(StartDate As Object, EndDate As Object, Optional Type As PjTaskTimescaledData = PjTaskTimescaledData.pjTaskTimescaledWork,
                                      Optional TimeScaleUnit As PjTimescaleUnit = PjTimescaleUnit.pjTimescaleWeeks, Optional Count As Integer = 1) As TimeScaleValues
            Return New TimeScaleValues(Me, CDate(StartDate), CDate(EndDate), Type.ToString(), TimeScaleUnit, Count)
        End Function
    End Class

    Public Class Resources
        Inherits _Collection(Of Resource)
        Private ReadOnly project As Project

        Friend Sub New(project As Project)
            Me.project = project
        End Sub

        Public ReadOnly Property Parent As Project
            Get
                Return project
            End Get
        End Property

        ''' <summary>A resource by its ID (its 1-based row) or its name.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Resource
            Get
                If TypeOf Index Is String AndAlso Not IsNumeric(Index) Then
                    For Each r In Items
                        If String.Equals(r.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return r
                    Next
                    Throw New ArgumentException("No resource named " & CStr(Index))
                End If
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property UniqueID(Index As Integer) As Resource
            Get
                For Each r In Items
                    If r.UniqueID = Index Then Return r
                Next
                Throw New ArgumentException("No resource with unique ID " & Index)
            End Get
        End Property

        Public Function Add(Optional Name As Object = Nothing, Optional Before As Object = Nothing) As Resource
            Dim r As New Resource(project) With {.UniqueID = project.nextResourceUid}
            project.nextResourceUid += 1
            If Name IsNot Nothing AndAlso Not TypeOf Name Is System.Reflection.Missing Then r.Values("Name") = CStr(Name)
            If Before IsNot Nothing AndAlso Not TypeOf Before Is System.Reflection.Missing AndAlso CInt(Before) >= 1 AndAlso CInt(Before) <= Items.Count Then
                Items.Insert(CInt(Before) - 1, r)
            Else
                Items.Add(r)
            End If
            Renumber()
            project.Saved = False
            project.App.OnRedraw()
            Return r
        End Function

        Friend Sub Insert(r As Resource)
            Items.Add(r)
            If r.UniqueID >= project.nextResourceUid Then project.nextResourceUid = r.UniqueID + 1
        End Sub

        Friend Sub Renumber()
            For i = 0 To Items.Count - 1
                Items(i).ID = i + 1
            Next
        End Sub

        ''' <summary>The project's resource named as another project's resource, else a copy of that resource.</summary>
        Friend Function Matching(source As Resource) As Resource
            Dim r = Items.FirstOrDefault(Function(x) String.Equals(CStr(x.Name), CStr(source.Name), StringComparison.OrdinalIgnoreCase))
            If r IsNot Nothing Then Return r
            r = New Resource(project) With {.UniqueID = project.nextResourceUid, .Type = source.Type}
            For Each kv In source.Values.Where(Function(v) v.Key <> "Guid")
                r.Values(kv.Key) = kv.Value
            Next
            Insert(r)
            Renumber()
            Return r
        End Function
    End Class

    Partial Public Class Resource
        Inherits _FieldStore
        Private ReadOnly _project As Project

        Friend Sub New(project As Project)
            _project = project
            Type = PjResourceTypes.pjResourceTypeWork
            CostRateTables = New CostRateTables(Me)
        End Sub

        Friend Overrides ReadOnly Property Entity As PjFieldType
            Get
                Return PjFieldType.pjResource
            End Get
        End Property

        Friend Overrides ReadOnly Property Owner As _MSProject
            Get
                Return _project.App
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return CType(_project.App, Application)
            End Get
        End Property

        Public ReadOnly Property Parent As Project
            Get
                Return _project
            End Get
        End Property

        Public Property ID As Integer
        Public Property UniqueID As Integer
        Public Property Type As PjResourceTypes

        ''' <summary>As in the host, any field set marks the project changed since its last save (Saved False).</summary>
        Friend Overrides Sub Changed(name As String, was As Object)
            _project.Saved = False
        End Sub

        ''' <summary>As the host gives it, a resource's cost is the sum of its assignments' costs.</summary>
        Friend Overrides Function GetValue(name As String) As Object
            If name.Equals("Cost", StringComparison.OrdinalIgnoreCase) Then Return Assignments.Items.Sum(Function(a) MSProject.Project.Amount(a.Cost))
            Return MyBase.GetValue(name)
        End Function

        ''' <summary>The resource's assignments across the project's tasks.</summary>
        Public ReadOnly Property Assignments As Assignments
            Get
                Dim result As New Assignments(Nothing, Me)
                For Each a In _project.AllAssignments()
                    If a.Resource Is Me Then result.Items.Add(a)
                Next
                Return result
            End Get
        End Property

        Public ReadOnly Property CostRateTables As CostRateTables
        Public ReadOnly Property Availabilities As New Availabilities()

        ''' <summary>Removes the resource and its assignments.</summary>
        Public Sub Delete()
            For Each a As Assignment In Assignments
                a.Delete()
            Next
            _project.Resources.Items.Remove(Me)
            _project.Resources.Renumber()
            _project.Saved = False
        End Sub

        Public Function TimeScaleData(StartDate As Object, EndDate As Object, Optional Type As PjResourceTimescaledData = PjResourceTimescaledData.pjResourceTimescaledWork,
                                      Optional TimeScaleUnit As PjTimescaleUnit = PjTimescaleUnit.pjTimescaleWeeks, Optional Count As Integer = 1) As TimeScaleValues
            Return New TimeScaleValues(Me, CDate(StartDate), CDate(EndDate), Type.ToString(), TimeScaleUnit, Count)
        End Function
    End Class

    Public Class Assignments
        Inherits _Collection(Of Assignment)
        Private ReadOnly task As Task
        Private ReadOnly resource As Resource

        Friend Sub New(task As Task, Optional resource As Resource = Nothing)
            Me.task = task
            Me.resource = resource
        End Sub

        ''' <summary>An assignment by its 1-based position; as in the host, an index that is no
        ''' position is the UniqueID of an assignment of the project.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Assignment
            Get
                Dim i = CInt(Index)
                If i >= 1 AndAlso i <= Items.Count Then Return Items(i - 1)
                Return If(If(task IsNot Nothing, task.Parent, resource.Parent).AllAssignments().FirstOrDefault(Function(a) a.UniqueID = i), Items(i - 1))
            End Get
        End Property

        Public ReadOnly Property UniqueID(Index As Integer) As Assignment
            Get
                For Each a In Items
                    If a.UniqueID = Index Then Return a
                Next
                Throw New ArgumentException("No assignment with unique ID " & Index)
            End Get
        End Property

        ''' <summary>Assigns a resource to a task (each by ID; the collection's own task or
        ''' resource when left out); ProjectAssignmentNew follows with its Index in its task.</summary>
        Public Function Add(Optional TaskID As Object = Nothing, Optional ResourceID As Object = Nothing, Optional Units As Object = Nothing) As Assignment
            Dim p = If(task IsNot Nothing, task.Parent, resource.Parent)
            Dim t = If(TaskID Is Nothing OrElse TypeOf TaskID Is System.Reflection.Missing, task, p.Tasks(CInt(TaskID)))
            Dim r = If(ResourceID Is Nothing OrElse TypeOf ResourceID Is System.Reflection.Missing, resource, p.Resources(CInt(ResourceID)))
            If t Is Nothing OrElse r Is Nothing Then Throw New ArgumentException("An assignment needs a task and a resource.")
            Dim a As New Assignment(t, r) With {.UniqueID = p.nextAssignmentUid}
            p.nextAssignmentUid += 1
            If Units IsNot Nothing AndAlso Not TypeOf Units Is System.Reflection.Missing Then a.Units = Units Else a.Units = 1
            ' As in the host, a work resource works its units over the task's duration (its cost follows from its rate).
            If r.Type = PjResourceTypes.pjResourceTypeWork AndAlso IsNumeric(t.Duration) AndAlso IsNumeric(a.Units) Then a.Values("Work") = CDbl(a.Units) * CDbl(t.Duration)
            t.Assignments.Items.Add(a)
            If task Is Nothing Then Items.Add(a)
            p.Saved = False
            p.App.OnAssignmentNew(p, CInt(a.Index))
            Return a
        End Function
    End Class

    Partial Public Class Assignment
        Inherits _FieldStore

        Friend Sub New(task As Task, resource As Resource)
            Me.Task = task
            Me.Resource = resource
        End Sub

        Friend Overrides ReadOnly Property Entity As PjFieldType
            Get
                Return CType(3, PjFieldType)
            End Get
        End Property

        Friend Overrides ReadOnly Property Owner As _MSProject
            Get
                Return Task.Parent.App
            End Get
        End Property

        Public ReadOnly Property Task As Task
        Public ReadOnly Property Resource As Resource
        Public Property UniqueID As Integer

        ''' <summary>As the host gives them, an assignment's start and finish are its task's until
        ''' set apart (never "NA" on a scheduled task), its cost is the one its rates give (Cost) and its
        ''' remaining work its work less its actual work.</summary>
        Friend Overrides Function GetValue(name As String) As Object
            If Not Values.ContainsKey(name) AndAlso {"Start", "Finish"}.Contains(name, StringComparer.OrdinalIgnoreCase) Then Return Task.GetValue(name)
            If name.Equals("Cost", StringComparison.OrdinalIgnoreCase) AndAlso Resource.Type <> PjResourceTypes.pjResourceTypeCost Then Return Cost
            If name.Equals("RemainingWork", StringComparison.OrdinalIgnoreCase) Then Return MSProject.Project.Amount(Work) - MSProject.Project.Amount(ActualWork)
            Return MyBase.GetValue(name)
        End Function

        ''' <summary>As in the host, any field set marks the project changed since its last save (Saved False).</summary>
        Friend Overrides Sub Changed(name As String, was As Object)
            Task.Parent.Saved = False
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Task.Application
            End Get
        End Property

        ''' <summary>The name of the project the assignment's task belongs to.</summary>
        Public ReadOnly Property Project As String
            Get
                Return Task.Project
            End Get
        End Property

        Public ReadOnly Property Parent As Project
            Get
                Return Task.Parent
            End Get
        End Property

        Public ReadOnly Property TaskID As Integer
            Get
                Return Task.ID
            End Get
        End Property

        Public ReadOnly Property TaskUniqueID As Integer
            Get
                Return Task.UniqueID
            End Get
        End Property

        Public ReadOnly Property TaskName As String
            Get
                Return CStr(Task.Name)
            End Get
        End Property

        Public ReadOnly Property ResourceID As Integer
            Get
                Return Resource.ID
            End Get
        End Property

        Public ReadOnly Property ResourceUniqueID As Integer
            Get
                Return Resource.UniqueID
            End Get
        End Property

        Public ReadOnly Property ResourceName As String
            Get
                Return CStr(Resource.Name)
            End Get
        End Property

        Public ReadOnly Property ResourceType As PjResourceTypes
            Get
                Return Resource.Type
            End Get
        End Property

        Public Sub Delete()
            Task.Assignments.Items.Remove(Me)
            Task.Parent.Saved = False
        End Sub

        Public Function TimeScaleData(StartDate As Object, EndDate As Object, Optional Type As PjAssignmentTimescaledData = PjAssignmentTimescaledData.pjAssignmentTimescaledWork,
                                      Optional TimeScaleUnit As PjTimescaleUnit = PjTimescaleUnit.pjTimescaleWeeks, Optional Count As Integer = 1) As TimeScaleValues
            Return New TimeScaleValues(Me, CDate(StartDate), CDate(EndDate), Type.ToString(), TimeScaleUnit, Count)
        End Function
    End Class

    Public Class TaskDependencies
        Inherits _Collection(Of TaskDependency)

        Default Public ReadOnly Property Item(Index As Object) As TaskDependency
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class TaskDependency
        Public Property From As Task
        Public Property [To] As Task
        Public Property Type As PjTaskLinkType
        Public Property Lag As Object

        Public Sub Delete()
            [To].TaskDependencies.Items.Remove(Me)
            [To].Parent.Recalculate()
        End Sub
    End Class

    ''' <summary>The cells the user has selected in the active view.</summary>
    Public Class Selection
        Public Property Tasks As Tasks
        Public Property Resources As Resources
    End Class

    ''' <summary>The active cell of the active view: its row's task or resource and its field.</summary>
    Public Class Cell
        Public Property Task As Task
        Public Property Resource As Resource
        Public Property Assignment As Assignment
        Public Property FieldID As PjField

        Public ReadOnly Property Text As String
            Get
                If Task IsNot Nothing Then Return Task.GetField(FieldID)
                If Resource IsNot Nothing Then Return Resource.GetField(FieldID)
                Return ""
            End Get
        End Property
    End Class

    Public Class Subprojects
        Inherits _Collection(Of Subproject)

        Default Public ReadOnly Property Item(Index As Object) As Subproject
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    ''' <summary>A project inserted in its master: its file and the master's row that is its
    ''' summary task, with the subproject's own tasks shown under it once the row is expanded.</summary>
    Public Class Subproject
        Public Property Index As Integer
        Public Property Path As String
        ''' <summary>The subproject's project (Loaded) as its master shows it (Merged), as the host loads
        ''' an inserted project for its master: among the open projects, the active project kept;
        ''' closed, it stays loaded for the master, and it is closed with the master.</summary>
        Public ReadOnly Property SourceProject As Project
            Get
                If Row.Index = 0 OrElse (Source Is Nothing AndAlso Not IO.File.Exists(Path)) Then Return Source
                Loaded()
                Dim app = Row.Parent.App, p = Merged()
                If Not app.Projects.Items.Contains(p) Then
                    Dim active = app.ActiveProject
                    app.AddProject(p)
                    app.ActiveProject = active
                End If
                Return p
            End Get
        End Property
        Friend Source As Project
        ''' <summary>Source was loaded for the master, not opened by the user: the master's save writes
        ''' what is set on its row into it (Merged), and closing the master closes it.</summary>
        Friend ForMaster As Boolean
        Friend Row As Task
        ''' <summary>The row is expanded: the master shows Source's tasks under it (Project.ShowSubprojects).</summary>
        Friend Shown As Boolean

        ''' <summary>Its project: the one loaded already, else its file's open project, else read from
        ''' its file for the master (ForMaster), as FileOpenEx reads it but not opened.</summary>
        Friend Function Loaded() As Project
            If Source Is Nothing Then Source = OpenProject()
            If Source Is Nothing Then
                Source = Row.Parent.App.Load(Path, False)
                ForMaster = True
            End If
            Return Source
        End Function

        ''' <summary>The open project of its file, if any.</summary>
        Private Function OpenProject() As Project
            Return Row.Parent.App.Projects.Items.FirstOrDefault(Function(o) String.Equals(o.FullName, Path, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Saved with its master, as the host saves an inserted project: the subproject
        ''' (Merged) is written to its file.</summary>
        Friend Sub Save()
            If Row.Index = 0 OrElse Not IO.File.Exists(Path) Then Return
            Dim p = Merged()
            Mspdi.Write(p, Path)
            p.Saved = True
        End Sub

        ''' <summary>The subproject as its master shows it: its project (as is when opened by the user, not
        ''' ForMaster), else its file's, with what is set on the row on its summary task.</summary>
        Friend Function Merged() As Project
            Dim p = If(Source, OpenProject())
            If p IsNot Nothing AndAlso p Is Source AndAlso Not ForMaster Then Return p
            If p Is Nothing Then p = Row.Parent.App.Load(Path, False)
            For Each v In Row.Values.Where(Function(x) Not {"Subproject", "Project", "Guid"}.Contains(x.Key, StringComparer.OrdinalIgnoreCase) AndAlso Not x.Key.StartsWith("~ext")).ToList()
                p.ProjectSummaryTask.Values(v.Key) = v.Value
            Next
            Return p
        End Function
    End Class

    Public Class CostRateTables
        Inherits _Collection(Of CostRateTable)

        ''' <summary>Tables A to E; as in the host, table A's first pay rate is the resource's StandardRate.</summary>
        Friend Sub New(resource As Resource)
            For Each n In {"A", "B", "C", "D", "E"}
                Items.Add(New CostRateTable(If(n = "A", resource, Nothing)) With {.Name = n})
            Next
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As CostRateTable
            Get
                If TypeOf Index Is String Then Return Items.First(Function(c) c.Name = CStr(Index))
                Return Items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class CostRateTable
        Friend Sub New(resource As Resource)
            PayRates = New PayRates(resource)
        End Sub

        Public Property Name As String
        Public ReadOnly Property PayRates As PayRates
    End Class

    Public Class PayRates
        Inherits _Collection(Of PayRate)

        Friend Sub New(resource As Resource)
            Items.Add(New PayRate(Me) With {.EffectiveDate = DateTime.MinValue, .Resource = resource})
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As PayRate
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Function Add(EffectiveDate As Object, Optional StdRate As Object = Nothing, Optional OvtRate As Object = Nothing, Optional CostPerUse As Object = Nothing) As PayRate
            Dim r As New PayRate(Me) With {.EffectiveDate = EffectiveDate, .StandardRate = StdRate, .OvertimeRate = OvtRate, .CostPerUse = CostPerUse}
            Items.Add(r)
            Return r
        End Function
    End Class

    Public Class PayRate
        Private ReadOnly owner As PayRates

        Friend Sub New(owner As PayRates)
            Me.owner = owner
        End Sub

        Public Sub Delete()
            owner.Items.Remove(Me)
        End Sub

        Public Property EffectiveDate As Object
        Friend Resource As Resource
        Private rate As Object = 0

        ''' <summary>The standard rate; that of a resource's table A's first pay rate is the resource's StandardRate.</summary>
        Public Property StandardRate As Object
            Get
                Return If(Resource Is Nothing, rate, Resource.GetValue("StandardRate"))
            End Get
            Set(value As Object)
                If Resource Is Nothing Then rate = value Else Resource.Values("StandardRate") = value
            End Set
        End Property
        Public Property OvertimeRate As Object = 0
        Public Property CostPerUse As Object = 0
    End Class

    ''' <summary>The resource's availability periods, in the order they were added.</summary>
    Public Class Availabilities
        Inherits _Collection(Of Availability)

        Default Public ReadOnly Property Item(Index As Object) As Availability
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Function Add(AvailableFrom As Object, AvailableTo As Object, Optional AvailableUnit As Object = Nothing) As Availability
            Dim a As New Availability(Me) With {.AvailableFrom = AvailableFrom, .AvailableTo = AvailableTo, .AvailableUnit = If(AvailableUnit, 100)}
            Items.Add(a)
            Return a
        End Function
    End Class

    ''' <summary>A period and the units (percent) the resource is available in it.</summary>
    Public Class Availability
        Private ReadOnly owner As Availabilities

        Friend Sub New(owner As Availabilities)
            Me.owner = owner
        End Sub

        Public Sub Delete()
            owner.Items.Remove(Me)
        End Sub

        Public Property AvailableFrom As Object
        Public Property AvailableTo As Object
        Public Property AvailableUnit As Object
    End Class

    Public Class Window
        Public Property Caption As String = ""
        Public Property Top As Double
        Public Property Left As Double
        Public Property Width As Double
        Public Property Height As Double

        Public Sub Activate()
        End Sub
    End Class

    Public Class Windows
        Inherits _Collection(Of Window)

        Default Public ReadOnly Property Item(Index As Object) As Window
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property
    End Class

End Namespace
