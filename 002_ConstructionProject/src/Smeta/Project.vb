' Indexes a Microsoft Project project so estimate items can be found or created without rescanning
' it: tasks by estimate key (Text18) and position code (Text19), resources by code and by name,
' and assignments by task UniqueID and resource code. The constructor builds lookup tables,
' indexes resources, collects DOCUMS summary tasks, and then walks the outline from a chosen
' summary task to fill the task, chapter and assignment indexes. Add, AddResource and
' AddAssignment return an indexed item when one exists, and otherwise create it in the project and
' register it. The delete methods remove an item from both the index and the project. TaskFields
' and DALREBEXResourceFields map named properties onto numbered custom fields, and TaskFields
' keeps shared state that limits repeated write-failure messages.
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.VisualBasic.ApplicationServices
Imports PPInterop

Namespace Smeta
    ''' <summary>
    ''' Holds the project's lookup tables: Budget is bound to task Outline Code 7, Measure to Text30
    ''' and TaskType to Text29.
    ''' </summary>
    Friend Class ProjectLookups
        Public Budget As OutlineLookupTable, Measure As SimpleLookupTable, TaskType As SimpleLookupTable

        Public Sub New(Project As Microsoft.Office.Interop.MSProject.Project)
            Dim Test = From ocf As OutlineCode
                       In Project.OutlineCodes
                       Where ocf.FieldID = PjCustomField.pjCustomTaskOutlineCode7
            ' The outline code must exist before OutlineLookupTable is built on it, so it is
            ' created under the name "Budget" when the project lacks one.
            If Not Test.Any() Then
                Project.OutlineCodes.Add(PjCustomField.pjCustomTaskOutlineCode7, "Budget")
            End If
            Me.Budget = New OutlineLookupTable(Project, PjCustomField.pjCustomTaskOutlineCode7)
            Me.Measure = New SimpleLookupTable(PjCustomField.pjCustomTaskText30)
            Me.TaskType = New SimpleLookupTable(PjCustomField.pjCustomTaskText29)
        End Sub
    End Class

    Friend Class Project
        ''' <summary>
        ''' Zero becomes 0.01 and any other value its absolute value, so the result is always
        ''' positive, e.g. -3 gives 3 and 0 gives 0.01.
        ''' </summary>
        Public Shared Function NormalizeWork(work As Double) As Double
            If work = 0 Then
                Return 0.01
            End If
            Return Math.Abs(work)
        End Function

        Public PjProject As Microsoft.Office.Interop.MSProject.Project
        ''' <summary>
        ''' Outer key is the estimate key (Text18), inner key the position code (Text19). For each
        ''' pair, the first task registered through Add is kept.
        ''' </summary>
        Private TasksByCode As Generic.Dictionary(Of String, Generic.Dictionary(Of String, Task)) = New Generic.Dictionary(Of String, Generic.Dictionary(Of String, Task))
        ''' <summary>
        ''' Keyed by task UniqueID, then by resource Code. Within a task only the first assignment
        ''' per resource code is indexed.
        ''' </summary>
        Public AssignmentsByTasks As Generic.Dictionary(Of Integer, Generic.Dictionary(Of String, Assignment)) = New Generic.Dictionary(Of Integer, Generic.Dictionary(Of String, Assignment))
        ''' <summary>
        ''' Both resource indexes keep the first resource seen for a key. Resources with an empty
        ''' Code are left out of both, including the name index.
        ''' </summary>
        Public ResourcesByCode As Generic.Dictionary(Of String, Resource) = New Generic.Dictionary(Of String, Resource)
        Public ResourcesByName As Generic.Dictionary(Of String, Resource) = New Generic.Dictionary(Of String, Resource)
        ''' <summary>
        ''' Maps each RAZDEL or DOCUMS summary task to the parent chosen by FindParent, which may be
        ''' Nothing.
        ''' </summary>
        Public Chapters As Generic.Dictionary(Of Task, Task) = New Generic.Dictionary(Of Task, Task)
        ''' <summary>
        ''' Holds summary tasks with Text18 "8" and Text23 "DOCUMS", keyed by Text19. Their Text19
        ''' values must differ, because Dictionary.Add raises on a repeated key.
        ''' </summary>
        Public UASTS_DOCs As Generic.Dictionary(Of String, Task) = New Generic.Dictionary(Of String, Task)
        Public LT As ProjectLookups
        Public DALREBEX As Boolean = False

        ''' <summary>
        ''' Order matters: lookups first, then resources, the DALREBEX flag and DOCUMS tasks, and
        ''' last the outline walk, which relies on TasksByCode and AssignmentsByTasks being empty.
        ''' </summary>
        Public Sub New(Project As Microsoft.Office.Interop.MSProject.Project, Optional SumTask As Task = Nothing)
            Me.PjProject = Project
            Me.LT = New ProjectLookups(Project)
            For Each Resource As Resource In Project.Resources
                If Resource IsNot Nothing _
                                AndAlso Not String.IsNullOrEmpty(Resource.Code) _
                                Then
                    If Not Me.ResourcesByCode.ContainsKey(Resource.Code) _
                                    Then
                        Me.ResourcesByCode.Add(Resource.Code, Resource)
                    End If
                    If Not Me.ResourcesByName.ContainsKey(Resource.Name) _
                                    Then
                        Me.ResourcesByName.Add(Resource.Name, Resource)
                    End If
                End If
            Next
            ' AndAlso binds tighter than OrElse, so DALREBEX is True whenever LoadSource is
            ' FileARPS110, with or without SumTask; otherwise it needs a SumTask whose Text19
            ' parses as a Guid.
            Me.DALREBEX = Not (SumTask Is Nothing) AndAlso Guid.TryParse(SumTask.Text19, New Guid()) OrElse SM.Smeta.LoadSource = SmetaSettings.LoadSources.FileARPS110
            Dim Test = From t As Task In Project.Tasks
                       Where (t IsNot Nothing AndAlso t.Summary AndAlso t.Text18 = "8" AndAlso t.Text23 = "DOCUMS")
            For Each pr As Task In Test
                Me.UASTS_DOCs.Add(pr.Text19, pr)
            Next
            ' SumTask is used as the root only when it is a summary task, otherwise the project
            ' summary task is. IIf evaluates both branches, so ProjectSummaryTask is read either
            ' way.
            Me.TaskIterator(IIf(SumTask IsNot Nothing AndAlso SumTask.Summary, SumTask, Project.ProjectSummaryTask))
        End Sub

        ''' <summary>
        ''' Depth-first walk of the outline under SumTask. It skips inactive tasks and tasks from
        ''' inserted subprojects, and it recurses into every summary task. A leaf is indexed only
        ''' when both its Smeta and Code are non-empty, and it is then registered through Add with
        ''' the existing task, so nothing new is created.
        ''' </summary>
        Private Sub TaskIterator(SumTask As Task)
            If Not (SumTask Is Nothing OrElse Not SumTask.Summary) Then
                For Each Task As Microsoft.Office.Interop.MSProject.Task _
                            In SumTask.OutlineChildren
                    If (Task IsNot Nothing AndAlso Task.Active AndAlso String.IsNullOrEmpty(Task.Subproject)) Then
                        If (Task.Summary) Then
                            ' Chapters are recorded before recursion, so a parent chapter enters
                            ' the dictionary before its nested chapters.
                            If (Task.Text23 = "RAZDEL" OrElse Task.Text23 = "DOCUMS") Then
                                Me.Chapters.Add(Task, Me.FindParent(Task))
                            End If
                            Me.TaskIterator(Task)
                        Else
                            Dim tf = New TaskFields(Task)
                            If (
                                Not String.IsNullOrEmpty(tf.Smeta) AndAlso
                                Not String.IsNullOrEmpty(tf.Code)
                            ) Then
                                Me.Add(tf.Smeta, tf.Code, Task.Name, -1, Task)
                                Dim assignments As Generic.Dictionary(Of String, Assignment) = New Generic.Dictionary(Of String, Assignment)
                                Me.AssignmentsByTasks.Add(Task.UniqueID, assignments)

                                ' Existing assignments are indexed here so that later
                                ' AddAssignment calls update them instead of adding duplicates.
                                For Each Assignment As Assignment In Task.Assignments
                                    If Assignment IsNot Nothing _
                                                AndAlso Not assignments.ContainsKey(Assignment.Resource.Code) Then
                                        assignments.Add(Assignment.Resource.Code, Assignment)
                                    End If
                                Next
                            End If
                        End If
                    End If
                Next
            End If
        End Sub

        ''' <summary>
        ''' The outline parent is kept when its Text19 equals the task's Text18. Otherwise the first
        ''' summary task in the project whose Text18 equals the task's Text19 is used, or Nothing if
        ''' there is none. Example: a chapter with Text18 "A" and Text19 "B" keeps a parent whose
        ''' Text19 is "A", and otherwise looks for a summary task with Text18 "B".
        ''' </summary>
        Private Function FindParent(pjTask As Task) As Task
            Dim Parent As Task = pjTask.OutlineParent
            If (Parent.Text19 <> pjTask.Text18) Then
                Dim Test = From t As Task In Me.PjProject.Tasks
                           Where (t IsNot Nothing AndAlso
                                  t.Summary AndAlso
                                  t.Text18 = pjTask.Text19)
                If (Test.Count > 0) Then
                    Parent = Test(0)
                Else
                    Parent = Nothing
                End If
            End If
            Return Parent
        End Function

        ''' <summary>
        ''' Get-or-create by (Smeta, Code). If the pair is already indexed, the stored task is
        ''' returned and Name, pos and task are ignored. A supplied task is indexed as is, without
        ''' writing its fields. Otherwise a new task named Name is inserted at pos, and Smeta and
        ''' Code are written into its Text18 and Text19.
        ''' </summary>
        Public Function Add(Smeta As String, Code As String, Name As String, pos As Integer, Optional task As Task = Nothing) As Task
            Dim Tasks As Generic.Dictionary(Of String, Task) = Nothing
            If Me.TasksByCode.ContainsKey(Smeta) Then
                Tasks = Me.TasksByCode.Item(Smeta)
                ' A key present with a Nothing value gets a fresh inner dictionary, so the lookups
                ' below never meet Nothing.
                If Tasks Is Nothing Then
                    Tasks = New Generic.Dictionary(Of String, Task)
                    Me.TasksByCode.Item(Smeta) = Tasks
                End If
            Else
                Tasks = New Generic.Dictionary(Of String, Task)
                Me.TasksByCode.Add(Smeta, Tasks)
            End If
            If Tasks.ContainsKey(Code) Then
                Return Tasks.Item(Code)
            Else
                Dim newTask As Task = task
                If newTask Is Nothing Then
                    newTask = Me.PjProject.Tasks.Add(Name, pos)
                    Dim tf As New TaskFields(newTask)
                    tf.Smeta = Smeta
                    tf.Code = Code
                End If
                Tasks.Add(Code, newTask)
                Return newTask
            End If
        End Function

        ''' <summary>
        ''' Returns Nothing when either the estimate key or the code is not indexed.
        ''' </summary>
        Default Public ReadOnly Property Tasks(Smeta As String, Code As String) As Task
            Get
                If Me.TasksByCode.ContainsKey(Smeta) Then
                    If Me.TasksByCode.Item(Smeta).ContainsKey(Code) Then
                        Return Me.TasksByCode.Item(Smeta).Item(Code)
                    End If
                End If
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' True for any estimate key Add has seen, even when its inner dictionary is empty.
        ''' </summary>
        ReadOnly Property ContainsSmeta(Smeta As String) As Boolean
            Get
                Return Me.TasksByCode.ContainsKey(Smeta)
            End Get
        End Property

        ''' <summary>
        ''' Lookup by code comes first: an indexed code returns its resource regardless of Name or
        ''' ResType. When the cleaned name is already taken, the cleaned code is prefixed, e.g. code
        ''' "R1" and taken name "Sand" give "R1 Sand". If that name is also taken, Nothing is
        ''' returned and nothing is created.
        ''' </summary>
        Public Function AddResource(Code As String, Name As String, ResType As Microsoft.Office.Interop.MSProject.PjResourceTypes) As Resource
            Dim ResName As String = Misc.ReplaceResForbiddenSymbols(Name, "_")
            Dim Resource As Resource = Nothing
            If Me.ResourcesByCode.ContainsKey(Code) Then
                Resource = Me.ResourcesByCode.Item(Code)
            Else
                If Me.ResourcesByName.ContainsKey(ResName) Then
                    ResName = Misc.ReplaceForbiddenSymbols(Code, "_") & " " & ResName
                End If
                If Not Me.ResourcesByName.ContainsKey(ResName) Then
                    Resource = Me.PjProject.Resources.Add(ResName)
                    Resource.Code = Code
                    Resource.Type = ResType
                    Me.ResourcesByCode.Add(Code, Resource)
                    Me.ResourcesByName.Add(ResName, Resource)
                End If
            End If
            Return Resource
        End Function

        ''' <summary>
        ''' The name index is cleared with Name exactly as given. It must match the key used at
        ''' registration, which may be the cleaned or code-prefixed name, or the name entry stays
        ''' behind.
        ''' </summary>
        Public Sub DeleteResource(Code As String, Name As String)
            If Me.ResourcesByCode.ContainsKey(Code) Then
                Dim r As Resource = Me.ResourcesByCode.Item(Code)
                Me.ResourcesByCode.Remove(Code)
                Me.ResourcesByName.Remove(Name)
                r.Delete()
            End If
        End Sub

        ''' <summary>
        ''' A negative ResCnt is made positive. For work resources ResCnt is taken as hours and
        ''' written to Work in minutes, e.g. 2.5 gives 150. Other resource types get ResCnt as
        ''' Units. An indexed assignment is updated in place instead of being added again.
        ''' </summary>
        Public Function AddAssignment(t As Task, r As Resource, ResCnt As Double) As Assignment
            AddAssignment = Nothing
            If ResCnt < 0 Then
                ResCnt = -ResCnt
            End If
            Dim Assignments As Generic.Dictionary(Of String, Assignment)

            ' Tasks not seen during the outline walk, such as those created by Add, get their
            ' assignment dictionary here on first use.
            If Me.AssignmentsByTasks.ContainsKey(t.UniqueID) Then
                Assignments = Me.AssignmentsByTasks.Item(t.UniqueID)
            Else
                Assignments = New Generic.Dictionary(Of String, Assignment)
                Me.AssignmentsByTasks.Add(t.UniqueID, Assignments)
            End If
            If (Assignments.ContainsKey(r.Code)) Then
                AddAssignment = Assignments.Item(r.Code)
                Select Case (r.Type)
                    Case PjResourceTypes.pjResourceTypeWork
                        AddAssignment.Work = ResCnt * 60
                    Case Else
                        AddAssignment.Units = ResCnt
                End Select
            Else
                Select Case (r.Type)
                    Case PjResourceTypes.pjResourceTypeWork
                        AddAssignment = t.Assignments.Add(t.ID, r.ID)
                        AddAssignment.Work = ResCnt * 60
                    Case Else
                        ' A failed add for a non-work resource is swallowed. The function then
                        ' returns Nothing and nothing is indexed.
                        Try
                            AddAssignment = t.Assignments.Add(t.ID, r.ID, ResCnt)
                            AddAssignment.Units = ResCnt
                        Catch ex As Exception
                        End Try
                End Select
                If AddAssignment IsNot Nothing Then Assignments.Add(r.Code, AddAssignment)
            End If
        End Function

        ''' <summary>
        ''' Only indexed assignments are deleted, first from the project and then from the index.
        ''' </summary>
        Public Sub DeleteAssignment(t As Task, rCode As String)
            If Me.AssignmentsByTasks.ContainsKey(t.UniqueID) Then
                Dim assignments As Generic.Dictionary(Of String, Assignment) = Me.AssignmentsByTasks.Item(t.UniqueID)
                If assignments.ContainsKey(rCode) Then
                    Dim a As Assignment = assignments.Item(rCode)
                    a.Delete()
                    assignments.Remove(rCode)
                End If
            End If
        End Sub

        ''' <summary>
        ''' For each task under the estimate key, every live assignment is paired with its indexed
        ''' entry and both are passed to DALREBEXAssnFields.CopyFields. Every such assignment must
        ''' be indexed under its task UniqueID and resource code, or the dictionary lookup throws.
        ''' An empty or unknown key does nothing.
        ''' </summary>
        Public Sub CopyAssnFields(Optional Smeta As String = "")
            If Not String.IsNullOrEmpty(Smeta) AndAlso Me.TasksByCode.ContainsKey(Smeta) Then
                For Each t As Task In Me.TasksByCode(Smeta).Values
                    For Each Assignment As Assignment In t.Assignments
                        DALREBEXAssnFields.CopyFields(Me.AssignmentsByTasks.Item(Assignment.TaskUniqueID).Item(Assignment.Resource.Code), Assignment)
                    Next
                Next
            End If
        End Sub

        ''' <summary>
        ''' Unlike the two-key indexer, an unknown estimate key throws KeyNotFoundException, and
        ''' because this is an iterator that happens on enumeration, not on access.
        ''' </summary>
        Default Public ReadOnly Iterator Property Tasks(Smeta As String) As IEnumerable(Of Task)
            Get
                For Each t As Task In Me.TasksByCode.Item(Smeta).Values
                    Yield t
                Next
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Keeps the resource and its PPInterop field wrapper, and exposes no fields of its own.
    ''' </summary>
    Friend Class ResourceFields
        Private Resource As Microsoft.Office.Interop.MSProject.Resource
        Private rf As PPInterop.ResourceFields

        Public Sub New(res As Microsoft.Office.Interop.MSProject.Resource)
            Me.Resource = res
            Me.rf = New PPInterop.ResourceFields(res)
        End Sub

    End Class

    Friend Class DALREBEXResourceFields
        Private resource As Microsoft.Office.Interop.MSProject.Resource
        Private rf As PPInterop.ResourceFields

        Public Sub New(res As Microsoft.Office.Interop.MSProject.Resource)
            Me.resource = res
            Me.rf = New PPInterop.ResourceFields(res)
        End Sub

        ''' <summary>
        ''' Stored in resource Text30 after LookupTable.ReplaceForbiddenSymbolsAndCorrectLTvalue
        ''' cleans it. Material resources also get the cleaned value as MaterialLabel. Any exception
        ''' from either write is swallowed.
        ''' </summary>
        Public Property Measure As String
            Get
                Return Me.rf.Text30
            End Get
            Set(ByVal value As String)
                Try
                    Me.rf.Text30 = LookupTable.ReplaceForbiddenSymbolsAndCorrectLTvalue(value)
                    If Me.resource.Type = PjResourceTypes.pjResourceTypeMaterial Then
                        ' ResBeforeChangeEventAllow is cleared only around the MaterialLabel write
                        ' and then set back to its previous value, not to True.
                        Dim tmp As Boolean = DALREBEX_Handlers.ResBeforeChangeEventAllow
                        DALREBEX_Handlers.ResBeforeChangeEventAllow = False
                        If Me.resource.Type = PjResourceTypes.pjResourceTypeMaterial Then
                            Me.resource.MaterialLabel = LookupTable.ReplaceForbiddenSymbolsAndCorrectLTvalue(value)
                        End If
                        DALREBEX_Handlers.ResBeforeChangeEventAllow = tmp
                    End If
                Catch ex As Exception

                End Try
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Gives names to task custom fields: ArchNum is Text9, Justification Text8, Status Text15,
    ''' NeedUpdateProject Flag13, Smeta Text18, Code Text19 and NormCode Text20. Write failures on
    ''' Code, NormCode and Smeta are caught and reported through messages, limited by shared state.
    ''' </summary>
    Friend Class TaskFields
        Private task As Task
        Private tf As PPInterop.TaskFields

        Public Sub New(task As Task)
            Me.task = task
            Me.tf = New PPInterop.TaskFields(task)
        End Sub

        Public Property ArchNum As String
            Get
                Return Me.tf.Text9
            End Get
            Set(value As String)
                Me.tf.Text9 = value
            End Set
        End Property

        Public Property Justification As String
            Get
                Return Me.tf.Text8
            End Get
            Set(value As String)
                Me.tf.Text8 = value
            End Set
        End Property

        Public Property Status As String
            Get
                Return Me.tf.Text15
            End Get
            Set(value As String)
                Me.tf.Text15 = value
            End Set
        End Property

        Public Property NeedUpdateProject As Boolean
            Get
                Return Me.tf.Flag13
            End Get
            Set(value As Boolean)
                Me.tf.Flag13 = value
            End Set
        End Property

        ''' <summary>
        ''' The last estimate key written by any instance. Together with _showError it limits
        ''' failure messages to one per estimate key.
        ''' </summary>
        Private Shared _smeta As String = String.Empty

        ''' <summary>
        ''' Setting this also clears _smeta, so the next Smeta write counts as a new key.
        ''' </summary>
        Public Shared Property ShowError() As Boolean
            Get
                Return _showError
            End Get
            Set(value As Boolean)
                _showError = value
                _smeta = String.Empty
            End Set
        End Property

        Private Shared _showError As Boolean = True

        Public Property Code As String
            Get
                Return Me.tf.Text19
            End Get
            Set(value As String)
                ' A failed write shows the message once and then clears _showError, so later
                ' failures stay silent until ShowError is set or a different Smeta value is
                ' written.
                Try
                    Me.tf.Text19 = value
                Catch ex As Exception
                    If (_showError) Then
                        MsgBox("Проверьте возможность записи в поле Текст19. Без записи в это поле " &
                                   "идентификации позиций невозможно корректное обновление сметы " &
                                   "и загрузка ресурсов.")
                        _showError = False
                    End If
                End Try
            End Set
        End Property

        Public Property NormCode As String
            Get
                Return Me.tf.Text20
            End Get
            Set(value As String)
                Try
                    Me.tf.Text20 = value
                Catch ex As Exception
                    If (_showError) Then
                        MsgBox("Проверьте возможность записи в поле Текст20. Без записи в это поле " &
                               "идентификации нормативов невозможно их корректная загрузка и обновление.")
                        _showError = False
                    End If
                End Try
            End Set
        End Property

        ''' <summary>
        ''' A value differing from the last key re-enables messages for Code and NormCode. Its own
        ''' failure message appears only for a new key, and _smeta is updated even when the write
        ''' fails, e.g. writing "S1" twice gives at most one message, and a later "S2" can show it
        ''' again.
        ''' </summary>
        Public Property Smeta As String
            Get
                Return Me.tf.Text18
            End Get
            Set(value As String)
                If (value <> _smeta) Then
                    _showError = True
                End If
                Try
                    Me.tf.Text18 = value
                Catch ex As Exception
                    If (value <> _smeta) Then
                        MsgBox("Проверьте возможность записи в поле Текст18. Без записи в это поле " &
                                       "идентификации сметы невозможно ее корректное обновление и " &
                                       "загрузка ресурсов.")
                    End If
                End Try
                _smeta = value
            End Set
        End Property
    End Class
End Namespace
