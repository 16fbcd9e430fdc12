' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject): the
' host's calculation in its plainest form, run by CalculateProject. A task with a duration that
' the host schedules (not a manual one) starts as soon as it can: at its project's start (a
' subproject's task shown in its master at the subproject's), as its and its summary tasks' links
' to predecessors allow (finish-to-start, start-to-start, finish-to-finish and start-to-finish,
' each with its lag), not before the date of a "start no earlier than" constraint of it or of its
' summary tasks, and as its own constraint holds it: its start or finish on the date of a "must start
' on" or "must finish on", not before that of a "finish no earlier than", not after that of a "start
' no later than" or "finish no later than" (over its links); a started task stays at its actual start. It ends that much working time after its start. A task
' with assignments costs theirs (Fields.vb: from the resources' rates) plus its fixed cost and
' works theirs of work resources; a summary task, and the project summary task, spans its children
' (a summary task as this calculation places them, before its successors are placed), adds their
' work and cost to its own, is as complete as they are, weighted by their durations, and
' has their cost totals (Cost4-Cost10) summed, at any time (GetValue). With automatic
' calculation (the host's default) a change of a task's dates, duration, constraint or links,
' or of the project's start, does the same at once
' (Recalculate); a task's assignments, a summary's too, move with it (MoveAssignments), and when
' its duration changes their work follows it (WorkFollowsDuration).
Namespace Microsoft.Office.Interop.MSProject

    Partial Class _FieldStore
        ''' <summary>Follows each field set through the object model (SetValue), with the value it had.</summary>
        Friend Overridable Sub Changed(name As String, was As Object)
        End Sub

        ''' <summary>A task's or assignment's actual dates for the share of it done: its actual start (its
        ''' start, or the one it has) once begun, none at 0 %; its finish as its actual finish once all done.</summary>
        Friend Sub SetActualDates(share As Double, start As Object, finish As Object)
            Values("ActualStart") = If(share <= 0, "NA", If(TypeOf GetValue("ActualStart") Is Date, GetValue("ActualStart"), start))
            Values("ActualFinish") = If(share >= 1, finish, "NA")
        End Sub
    End Class

    Partial Public Class Task
        ''' <summary>As in the host: a start set on a task it schedules becomes the task's "start no
        ''' earlier than" constraint, with the finish its duration after it; a finish set gives the
        ''' duration up to it; and the project is calculated again. Any field set marks the project
        ''' changed since its last save (Saved False), and a value set on an outline code field joins
        ''' its lookup table (OutlineCodes.Entered).</summary>
        Friend Overrides Sub Changed(name As String, was As Object)
            Parent.Saved = False
            Parent.OutlineCodes.Entered(name, GetValue(name))
            If name.Equals("PercentComplete", StringComparison.OrdinalIgnoreCase) Then SetProgress(MSProject.Project.Amount(PercentComplete) / 100)
            If Not {"Start", "Finish", "Duration", "ConstraintType", "ConstraintDate", "Manual"}.Contains(name, StringComparer.OrdinalIgnoreCase) Then Return
            If name.Equals("Start", StringComparison.OrdinalIgnoreCase) AndAlso TypeOf Start Is Date AndAlso Not CBool(Manual) Then
                Dim wasFinish = Finish
                Values("ConstraintType") = PjConstraint.pjSNET
                Values("ConstraintDate") = Start
                If IsNumeric(Duration) Then Values("Finish") = MSProject.Calendar.AddWorkingMinutes(CDate(Start), CDbl(Duration))
                MoveAssignments(was, wasFinish)
            ElseIf name.Equals("Finish", StringComparison.OrdinalIgnoreCase) AndAlso TypeOf Start Is Date AndAlso TypeOf Finish Is Date AndAlso Not Summary AndAlso CDate(Finish) >= CDate(Start) Then
                Values("Duration") = MSProject.Calendar.WorkingMinutes(CDate(Start), CDate(Finish))
                WorkFollowsDuration(was)
                MoveAssignments(Start, was)
            ElseIf name.Equals("Duration", StringComparison.OrdinalIgnoreCase) AndAlso Not Equals(was, Duration) Then
                WorkFollowsDuration(Finish)
            End If
            Parent.Recalculate()
        End Sub

        ''' <summary>As in the host, % complete set on a task gives each of its assignments actual work
        ''' for that share of its work, and the task its start as its actual start (none at 0 %) and, at
        ''' 100 %, its finish as its actual finish; its assignments' actual dates follow their work.</summary>
        Private Sub SetProgress(share As Double)
            SetActualDates(share, Start, Finish)
            For Each a In Assignments.Items
                a.Values("ActualWork") = MSProject.Project.Amount(a.Work) * share
                a.SetActualDates(share, a.Start, a.Finish)
            Next
        End Sub

        ''' <summary>As in the host, when the duration of a task that is not fixed-work changes, each
        ''' work resource's assignment that spans the task (it ended with the task, whose finish was
        ''' wasFinish) keeps its units and works them over the new duration, so its cost follows; a
        ''' fixed-work task keeps its work.</summary>
        Private Sub WorkFollowsDuration(wasFinish As Object)
            If CInt(Type) = PjTaskFixedType.pjFixedWork OrElse Summary OrElse Not IsNumeric(Duration) Then Return
            For Each a In Assignments.Items.Where(Function(x) x.Resource.Type = PjResourceTypes.pjResourceTypeWork AndAlso x.Values.ContainsKey("Units"))
                Dim s As Object = Nothing, f As Object = Nothing
                If (a.Values.TryGetValue("Start", s) AndAlso Not Equals(s, Start)) OrElse (a.Values.TryGetValue("Finish", f) AndAlso Not Equals(f, wasFinish)) Then Continue For
                a.Values("Work") = CDbl(a.Units) * CDbl(Duration)
            Next
        End Sub

        ''' <summary>As the host gives them at any time: a task's work, actual work and cost summed afresh
        ''' (SumAssignments), its remaining work its work less its actual work and its % work complete
        ''' the share of its work done, and a summary task's % complete its children's weighted by their durations
        ''' and its cost totals (Cost4-Cost10) its children's summed (what is set there is not kept; its unit
        ''' prices, Cost1-Cost3, are as set).</summary>
        Friend Overrides Function GetValue(name As String) As Object
            If CostTotals.Contains(name, StringComparer.OrdinalIgnoreCase) Then
                Dim subtasks = OutlineChildren.Items
                If subtasks.Count > 0 Then Return subtasks.Sum(Function(c) MSProject.Project.Amount(c.GetValue(name)))
            End If
            If {"Work", "Cost", "ActualWork", "RemainingWork", "PercentWorkComplete"}.Contains(name, StringComparer.OrdinalIgnoreCase) Then SumAssignments()
            If name.Equals("RemainingWork", StringComparison.OrdinalIgnoreCase) Then Return MSProject.Project.Amount(Stored("Work")) - MSProject.Project.Amount(Stored("ActualWork"))
            If name.Equals("PercentWorkComplete", StringComparison.OrdinalIgnoreCase) AndAlso MSProject.Project.Amount(Stored("Work")) > 0 Then Return Math.Round(MSProject.Project.Amount(Stored("ActualWork")) / MSProject.Project.Amount(Stored("Work")) * 100)
            If name.Equals("PercentComplete", StringComparison.OrdinalIgnoreCase) Then
                Dim children = OutlineChildren.Items, duration = children.Sum(Function(c) MSProject.Project.Amount(c.Duration))
                If duration > 0 Then Return Math.Round(children.Sum(Function(c) MSProject.Project.Amount(c.PercentComplete) * MSProject.Project.Amount(c.Duration)) / duration)
            End If
            Return MyBase.GetValue(name)
        End Function

        Private Shared ReadOnly CostTotals As String() = {"Cost4", "Cost5", "Cost6", "Cost7", "Cost8", "Cost9", "Cost10"}

        ''' <summary>A task with assignments costs theirs plus its fixed cost and works (and has done) theirs of work
        ''' resources; a summary task, and the project summary task, adds its children's work, actual work and cost
        ''' (summed afresh first).</summary>
        Friend Sub SumAssignments()
            Dim children = OutlineChildren.Items
            children.ForEach(Sub(c) c.SumAssignments())
            If Assignments.Count = 0 AndAlso children.Count = 0 Then Return
            Values("Cost") = Assignments.Items.Sum(Function(a) MSProject.Project.Amount(a.Cost)) + MSProject.Project.Amount(FixedCost) + children.Sum(Function(c) MSProject.Project.Amount(c.Stored("Cost")))
            Values("Work") = Assignments.Items.Where(Function(a) a.Resource.Type = PjResourceTypes.pjResourceTypeWork).Sum(Function(a) MSProject.Project.Amount(a.Work)) + children.Sum(Function(c) MSProject.Project.Amount(c.Stored("Work")))
            Values("ActualWork") = Assignments.Items.Where(Function(a) a.Resource.Type = PjResourceTypes.pjResourceTypeWork).Sum(Function(a) MSProject.Project.Amount(a.ActualWork)) + children.Sum(Function(c) MSProject.Project.Amount(c.Stored("ActualWork")))
        End Sub

        ''' <summary>The value kept: as last summed, or as set on a task with neither assignments nor children.</summary>
        Private Function Stored(name As String) As Object
            Return MyBase.GetValue(name)
        End Function

        ''' <summary>As in the host, an assignment that keeps dates of its own moves with its task:
        ''' as much working time as the task's start moved; one that ended with the task still ends
        ''' with it. So its timephased work follows the task.</summary>
        Friend Sub MoveAssignments(wasStart As Object, wasFinish As Object)
            If Not TypeOf wasStart Is Date OrElse Not TypeOf Start Is Date OrElse (Equals(wasStart, Start) AndAlso Equals(wasFinish, Finish)) Then Return
            For Each a In Assignments.Items
                Dim s As Object = Nothing, f As Object = Nothing
                If Not a.Values.TryGetValue("Start", s) OrElse Not a.Values.TryGetValue("Finish", f) OrElse Not TypeOf s Is Date OrElse Not TypeOf f Is Date Then Continue For
                ' A start at the end of a working day is the next working day's start.
                Dim moved = MSProject.Calendar.AddWorkingMinutes(MSProject.Calendar.AddWorkingMinutes(CDate(Start), MSProject.Calendar.WorkingMinutes(CDate(wasStart), CDate(s)) + 1), -1)
                a.Values("Start") = moved
                a.Values("Finish") = If(Equals(f, wasFinish), Finish, MSProject.Calendar.AddWorkingMinutes(moved, MSProject.Calendar.WorkingMinutes(CDate(s), CDate(f))))
            Next
        End Sub
    End Class

    Partial Public Class Project
        Private calculating As Boolean

        Friend Overrides Sub Changed(name As String, was As Object)
            If name.Equals("ProjectStart", StringComparison.OrdinalIgnoreCase) Then Recalculate()
        End Sub

        ''' <summary>The host's automatic calculation: with Calculation automatic, a change schedules
        ''' the project at once, and the master that shows it (ShownAt); with it manual, only
        ''' CalculateProject does.</summary>
        Friend Sub Recalculate()
            If App.Calculation = PjCalculation.pjAutomatic Then Calculate()
            If ShownAt IsNot Nothing Then ShownAt.Parent.Recalculate()
        End Sub

        ''' <summary>Schedules the project and raises ProjectCalculate; what its handlers change
        ''' meanwhile is not calculated again.</summary>
        Friend Sub Calculate()
            If calculating Then Return
            calculating = True
            Try
                Schedule()
                App.OnCalculate(Me)
            Finally
                calculating = False
            End Try
        End Sub

        Friend Sub Schedule()
            Dim done As New HashSet(Of Task)
            For Each t In Tasks.Items
                ScheduleTask(t, done)
            Next
            ' Then, as in the host, "as late as possible" tasks go as late as their successors and the
            ' project's finish (its tasks' latest finish) allow; a summary successor spans its subtasks as placed.
            RollUpSummaries()
            Dim finish = Tasks.Items.Where(Function(t) Not t.Summary).Select(Function(t) t.Finish).OfType(Of Date)().DefaultIfEmpty().Max()
            done.Clear()
            For Each t In Tasks.Items
                ScheduleLate(t, finish, done)
            Next
            RollUpSummaries()
        End Sub

        ''' <summary>Summary tasks and the project summary task span their children, as the host
        ''' shows them (also on opening a file); their work and cost are summed when read (GetValue).</summary>
        Friend Sub RollUpSummaries()
            For i = Tasks.Items.Count - 1 To 0 Step -1
                Dim children = Tasks.Items(i).OutlineChildren.Items
                If children.Count > 0 Then RollUp(Tasks.Items(i), children)
            Next
            RollUp(ProjectSummaryTask, Tasks.Items.Where(Function(t) t.Parent Is Me AndAlso t.OutlineLevel = 1).ToList())
            If TypeOf ProjectSummaryTask.Finish Is Date Then Values("ProjectFinish") = ProjectSummaryTask.Finish
        End Sub

        ''' <summary>The task and its summary tasks up to (not with) the project summary task; for a
        ''' subproject's task shown in it, the row that shows that project and its summary tasks.</summary>
        Private Function OutlineOf(t As Task) As List(Of Task)
            Dim outline As New List(Of Task)
            Dim parent = t
            While parent IsNot Nothing AndAlso parent IsNot ProjectSummaryTask
                outline.Add(parent)
                parent = If(parent.OutlineParent Is parent.Parent.ProjectSummaryTask AndAlso parent.Parent.ShownAt IsNot Nothing, parent.Parent.ShownAt, parent.OutlineParent)
            End While
            Return outline
        End Function

        Private Sub ScheduleTask(t As Task, done As HashSet(Of Task))
            If Not done.Add(t) Then Return
            Dim start = CDate(t.Parent.ProjectStart)
            ' A summary task's predecessors hold its subtasks too.
            Dim outline = OutlineOf(t)
            ' A link holds it from its predecessor's start (SS, SF) or finish (FS, FF), plus the lag, at
            ' its start (FS, SS) or at its finish (FF, SF).
            For Each d In outline.SelectMany(Function(o) o.TaskDependencies.Items.Where(Function(x) x.To Is o)).ToList()
                ScheduleTask(d.From, done)
                Dim from = If(d.Type = PjTaskLinkType.pjStartToStart OrElse d.Type = PjTaskLinkType.pjStartToFinish, d.From.Start, d.From.Finish)
                If Not TypeOf from Is Date Then Continue For
                Dim after = MSProject.Calendar.AddWorkingMinutes(CDate(from), Amount(d.Lag))
                If d.Type = PjTaskLinkType.pjFinishToFinish OrElse d.Type = PjTaskLinkType.pjStartToFinish Then after = MSProject.Calendar.AddWorkingMinutes(after, -Amount(t.Duration))
                If after > start Then start = after
            Next
            ' So do their "start no earlier than" constraints.
            For Each o In outline.Where(Function(x) TypeOf x.ConstraintDate Is Date AndAlso CInt(x.ConstraintType) = PjConstraint.pjSNET)
                If CDate(o.ConstraintDate) > start Then start = CDate(o.ConstraintDate)
            Next
            ' Its own constraint, as the host's tasks honour their constraint dates: "must start on" and
            ' "must finish on" put its start or finish at the date, "finish no earlier than" keeps its
            ' finish from before it and "start/finish no later than" from after it, over its links.
            If TypeOf t.ConstraintDate Is Date Then
                Dim at = CDate(t.ConstraintDate)
                Dim fromFinish = Function() MSProject.Calendar.AddWorkingMinutes(at, -Amount(t.Duration))
                Select Case CInt(t.ConstraintType)
                    Case PjConstraint.pjMSO : start = at
                    Case PjConstraint.pjMFO : start = fromFinish()
                    Case PjConstraint.pjFNET : start = {start, fromFinish()}.Max()
                    Case PjConstraint.pjSNLT : start = {start, at}.Min()
                    Case PjConstraint.pjFNLT : start = {start, fromFinish()}.Min()
                End Select
            End If
            If TypeOf t.ActualStart Is Date Then start = CDate(t.ActualStart)
            If t.Values.ContainsKey("Duration") AndAlso Not CBool(t.Manual) AndAlso Not t.Summary Then
                Dim minutes = Amount(t.Duration)
                ' A start at the end of a working day is the next working day's start.
                If minutes > 0 Then start = MSProject.Calendar.AddWorkingMinutes(MSProject.Calendar.AddWorkingMinutes(start, 1), -1)
                Dim wasStart = t.Start, wasFinish = t.Finish
                t.Values("Start") = start
                t.Values("Finish") = MSProject.Calendar.AddWorkingMinutes(start, minutes)
                t.MoveAssignments(wasStart, wasFinish)
            End If
            ' A summary spans its subtasks as this calculation places them, so that its successors
            ' are placed from that span, as in the host.
            Dim children = t.OutlineChildren.Items
            If children.Count = 0 Then Return
            children.ForEach(Sub(c) ScheduleTask(c, done))
            RollUp(t, children)
        End Sub

        ''' <summary>An "as late as possible" task finishes at the latest at the project's finish and as its and its
        ''' summary tasks' links to successors allow (from a successor's start (FS, SS) or finish (FF, SF), less
        ''' the lag, at its finish (FS, FF) or start (SS, SF)), those of them that go late placed first; it never
        ''' moves earlier than it can start, and a started task stays.</summary>
        Private Sub ScheduleLate(t As Task, finish As Date, done As HashSet(Of Task))
            If Not done.Add(t) OrElse CInt(t.ConstraintType) <> PjConstraint.pjALAP OrElse Not TypeOf t.Start Is Date OrElse TypeOf t.ActualStart Is Date OrElse
                Not t.Values.ContainsKey("Duration") OrElse CBool(t.Manual) OrElse t.Summary Then Return
            Dim minutes = Amount(t.Duration)
            Dim outline = OutlineOf(t)
            ' A task's links are kept on their successor (TaskDependencies), so its successors are found there.
            Dim projectFinish = finish
            For Each d In Tasks.Items.SelectMany(Function(x) x.TaskDependencies.Items).Where(Function(x) outline.Contains(x.From)).ToList()
                ScheduleLate(d.To, projectFinish, done)
                Dim until = If(d.Type = PjTaskLinkType.pjFinishToFinish OrElse d.Type = PjTaskLinkType.pjStartToFinish, d.To.Finish, d.To.Start)
                If Not TypeOf until Is Date Then Continue For
                Dim before = MSProject.Calendar.AddWorkingMinutes(CDate(until), -Amount(d.Lag))
                If d.Type = PjTaskLinkType.pjStartToStart OrElse d.Type = PjTaskLinkType.pjStartToFinish Then before = MSProject.Calendar.AddWorkingMinutes(before, minutes)
                If before < finish Then finish = before
            Next
            Dim start = MSProject.Calendar.AddWorkingMinutes(finish, -minutes)
            ' A start at the end of a working day is the next working day's start.
            If minutes > 0 Then start = MSProject.Calendar.AddWorkingMinutes(MSProject.Calendar.AddWorkingMinutes(start, 1), -1)
            If start <= CDate(t.Start) Then Return
            Dim wasStart = t.Start, wasFinish = t.Finish
            t.Values("Start") = start
            t.Values("Finish") = MSProject.Calendar.AddWorkingMinutes(start, minutes)
            t.MoveAssignments(wasStart, wasFinish)
        End Sub

        Private Shared Sub RollUp(summary As Task, children As List(Of Task))
            Dim starts = children.Select(Function(c) c.Start).OfType(Of Date)().ToList()
            Dim finishes = children.Select(Function(c) c.Finish).OfType(Of Date)().ToList()
            If starts.Count > 0 AndAlso finishes.Count > 0 Then
                Dim wasStart = summary.Start, wasFinish = summary.Finish
                summary.Values("Start") = starts.Min()
                summary.Values("Finish") = finishes.Max()
                summary.Values("Duration") = MSProject.Calendar.WorkingMinutes(starts.Min(), finishes.Max())
                summary.MoveAssignments(wasStart, wasFinish)
            End If
        End Sub

        Friend Shared Function Amount(v As Object) As Double
            Return If(IsNumeric(v), CDbl(v), 0)
        End Function
    End Class

End Namespace
