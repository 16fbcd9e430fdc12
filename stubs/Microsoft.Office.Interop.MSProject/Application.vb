' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the application object, kept in memory. _MSProject holds its members (the code reaches them
' through both names); Application adds the events the host raises. Its file format is MSPDI
' XML whatever the extension: FileOpenEx reads it, FileSave/FileSaveAs write it. View commands
' (views, tables, filters, sorting, selection) keep what they are told on the active project
' (SelectAll selects the tasks the applied filter shows); the host draws nothing (with
' ScreenUpdating turned on again, after an undo or a new resource, ScreenUpdated tells the host's
' window to draw);
' CalculateProject schedules in the plainest way (Schedule.vb).
Namespace Microsoft.Office.Interop.MSProject

    Public Class EventInfo
        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub _EProjectApp2_ProjectBeforeTaskChangeEventHandler(tsk As Task, Field As PjField, NewVal As Object, Info As EventInfo)
    Public Delegate Sub _EProjectApp2_ProjectBeforeResourceChangeEventHandler(res As Resource, Field As PjField, NewVal As Object, Info As EventInfo)
    Public Delegate Sub _EProjectApp2_ProjectBeforeAssignmentChangeEventHandler(asg As Assignment, Field As PjField, NewVal As Object, Info As EventInfo)

    Partial Public MustInherit Class _MSProject
        Private _active As Project
        Private cursorRow As Integer = 1
        ''' <summary>Set by SelectAll: the selection holds every task until the cursor moves.</summary>
        Private allSelected As Boolean
        ''' <summary>Set by SelectCellDown/SelectCellUp with Extend: the rows the selection reaches
        ''' below (above, when negative) the cursor, which stays where the selection began.</summary>
        Private extendRows As Integer
        Private cursorField As PjField = PjField.pjTaskName

        Protected Sub New()
            Projects = New Projects(Me)
        End Sub

        Public ReadOnly Property Projects As Projects
        Public ReadOnly Property CommandBars As New Microsoft.Office.Core.CommandBars()
        Public ReadOnly Property Windows2 As New Windows()
        Public ReadOnly Property COMAddIns As New Microsoft.Office.Core.COMAddIns()
        Public Property Name As String = "Project"
        Public Property Version As String = "16.0"
        Public Property Build As String = "16.0.5000"
        ''' <summary>The UI language: the user's culture's, English (1033) when it has none.</summary>
        Public Property LocaleID As Integer = If(Globalization.CultureInfo.CurrentCulture.LCID = Globalization.CultureInfo.InvariantCulture.LCID, 1033, Globalization.CultureInfo.CurrentCulture.LCID)
        Public Property Caption As String = "Project"
        Private _screenUpdating As Boolean = True
        ''' <summary>Off, the host's window draws no change; turned on again, it draws once (ScreenUpdated).</summary>
        Public Property ScreenUpdating As Boolean
            Get
                Return _screenUpdating
            End Get
            Set(value As Boolean)
                Dim resumed = value AndAlso Not _screenUpdating
                _screenUpdating = value
                If resumed Then RaiseScreenUpdated()
            End Set
        End Property
        Public Property DisplayAlerts As Boolean = True
        Private _calculation As PjCalculation = PjCalculation.pjAutomatic
        Public Property StatusBar As Object = False
        Public Property IsOffline As Boolean = True
        Public Property DefaultView As String = "Gantt Chart"
        Public Property NewTasksStartOn As PjNewTasksStartOnDate = PjNewTasksStartOnDate.pjProjectDate
        Public Property DisplayPlanningWizard As Boolean
        Public Property UsableHeight As Double = 600
        Public Property UsableWidth As Double = 800
        ''' <summary>The host window's position and size, in points.</summary>
        Public Property Left As Double
        Public Property Top As Double
        Public Property Width As Double = 800
        Public Property Height As Double = 600

        ''' <summary>Automatic (the default): a change schedules its project at once (Schedule.vb);
        ''' manual: CalculateProject does. Set back to automatic, it calculates the open projects.</summary>
        Public Property Calculation As PjCalculation
            Get
                Return _calculation
            End Get
            Set(value As PjCalculation)
                Dim was = _calculation
                _calculation = value
                If value = PjCalculation.pjAutomatic AndAlso was <> value Then
                    For Each p In Projects.Items.ToList()
                        p.Calculate()
                    Next
                End If
            End Set
        End Property

        ''' <summary>The project the user works in; Nothing when none is open. Each project's window
        ''' keeps its own cursor row.</summary>
        Public Property ActiveProject As Project
            Get
                Return _active
            End Get
            Set(value As Project)
                If _active IsNot Nothing Then _active.cursorRow = cursorRow
                _active = value
                cursorRow = If(value Is Nothing, 1, value.cursorRow)
                allSelected = False
                extendRows = 0
            End Set
        End Property

        Public ReadOnly Property ActiveWindow As Window
            Get
                Return If(Windows2.Count > 0, Windows2.Items(0), Nothing)
            End Get
        End Property

        ''' <summary>The cell at the selection cursor of the active project's task sheet, or of its
        ''' resource sheet when the view applied is a resource view (Resource Sheet, Resource Usage...).</summary>
        Public ReadOnly Property ActiveCell As Cell
            Get
                Dim c As New Cell With {.FieldID = cursorField}
                If _active IsNot Nothing AndAlso CStr(_active.CurrentView).StartsWith("Resource", StringComparison.OrdinalIgnoreCase) Then
                    If cursorRow >= 1 AndAlso cursorRow <= _active.Resources.Count Then c.Resource = _active.Resources.Items(cursorRow - 1)
                ElseIf _active IsNot Nothing AndAlso cursorRow >= 1 AndAlso cursorRow <= _active.Tasks.Items.Count Then
                    c.Task = _active.Tasks.Items(cursorRow - 1)
                End If
                Return c
            End Get
        End Property

        Public ReadOnly Property ActiveSelection As Selection
            Get
                Dim s As New Selection
                If _active IsNot Nothing Then
                    s.Tasks = New Tasks(_active)
                    If allSelected Then
                        ' The tasks the applied filter shows (every task without one).
                        Dim filter = _active.TaskFilters(CStr(_active.CurrentFilter))
                        s.Tasks.Items.AddRange(If(filter Is Nothing, _active.Tasks.Items, filter.Shown(_active)))
                    Else
                        For row = Math.Min(cursorRow, cursorRow + extendRows) To Math.Max(cursorRow, cursorRow + extendRows)
                            If row >= 1 AndAlso row <= _active.Tasks.Items.Count Then s.Tasks.Items.Add(_active.Tasks.Items(row - 1))
                        Next
                    End If
                    s.Resources = New Resources(_active)
                End If
                Return s
            End Get
        End Property

        Friend Function AddProject(p As Project) As Project
            Projects.Items.Add(p)
            Windows2.Items.Add(New Window With {.Caption = p.Name})
            ActiveProject = p
            Return p
        End Function

        Friend Sub OnTaskNew(p As Project, id As Integer)
            RaiseTaskNew(p, id)
        End Sub

        Friend Sub OnAssignmentNew(p As Project, id As Integer)
            RaiseAssignmentNew(p, id)
        End Sub

        Friend Sub OnCalculate(p As Project)
            RaiseCalculate(p)
        End Sub

        ''' <summary>A change that raises no event of its own (an undo, a new resource): the host's window draws it (ScreenUpdated).</summary>
        Friend Sub OnRedraw()
            RaiseScreenUpdated()
        End Sub

        ''' <summary>Raises the before-change events of a task, resource or assignment field set
        ''' through the object model; False when a handler cancelled the change.</summary>
        Friend Function OnBeforeChange(item As _FieldStore, name As String, value As Object) As Boolean
            Dim field = FieldTable.ConstantOrZero(name, item.Entity)
            Return field = 0 OrElse RaiseBeforeChange(item, CType(field, PjField), value)
        End Function

        Protected MustOverride Function RaiseBeforeChange(item As _FieldStore, field As PjField, value As Object) As Boolean
        Protected MustOverride Sub RaiseTaskNew(p As Project, id As Integer)
        Protected MustOverride Sub RaiseAssignmentNew(p As Project, id As Integer)
        Protected MustOverride Sub RaiseNewProject(p As Project)
        Protected MustOverride Sub RaiseOpened(p As Project)
        Protected MustOverride Function RaiseBeforeClose(p As Project) As Boolean
        Protected MustOverride Function RaiseBeforeSave(p As Project, saveAsUi As Boolean) As Boolean
        Protected MustOverride Sub RaiseAfterSave()
        Protected MustOverride Sub RaiseCalculate(p As Project)
        Protected MustOverride Sub RaiseScreenUpdated()
        Protected MustOverride Function RaiseBeforeQuit() As Boolean

#Region "Files"
        ''' <summary>A new empty project (the template's content when a template file is named).</summary>
        Public Function FileNew(Optional SummaryInfo As Object = Nothing, Optional Template As Object = Nothing,
                                Optional FileNewDialog As Object = Nothing, Optional FileNewWorkpane As Object = Nothing) As Boolean
            Dim p As New Project(Me)
            If Template IsNot Nothing AndAlso Not TypeOf Template Is System.Reflection.Missing AndAlso CStr(Template) <> "" Then
                Mspdi.Read(p, CStr(Template))
                p.RollUpSummaries()
                p.Name = "Project" & (Projects.Count + 1)
                p.Path = Nothing
            End If
            AddProject(p)
            RaiseNewProject(p)
            Return True
        End Function

        ''' <summary>Opens an MSPDI XML file (whatever its extension; a name without one is the
        ''' .mpp file) and makes it the active project; a project already open under that path is
        ''' activated instead, and one an open master has loaded (Subproject.Source) is opened as it
        ''' is: the master and its window share it, as in the host.</summary>
        Public Function FileOpenEx(Optional Name As Object = Nothing, Optional [ReadOnly] As Object = Nothing, Optional Merge As Object = Nothing,
                                   Optional TaskInformation As Object = Nothing, Optional Table As Object = Nothing, Optional Sheet As Object = Nothing,
                                   Optional NoAuto As Object = Nothing, Optional UserID As Object = Nothing, Optional DatabasePassWord As Object = Nothing,
                                   Optional FormatID As Object = Nothing, Optional Map As Object = Nothing, Optional openPool As Object = Nothing,
                                   Optional Password As Object = Nothing, Optional WriteResPassword As Object = Nothing,
                                   Optional IgnoreReadOnlyRecommended As Object = Nothing, Optional XMLName As Object = Nothing,
                                   Optional DoNotLoadFromEnterprise As Object = Nothing) As Boolean
            Dim path = FileOf(CStr(Name))
            Dim held = Projects.Items.SelectMany(Function(m) m.Subprojects.Items).Where(Function(x) x.Source IsNot Nothing AndAlso String.Equals(x.Path, path, StringComparison.OrdinalIgnoreCase)).ToList()
            held.ForEach(Sub(x) x.ForMaster = False)
            For Each open In Projects.Items
                If String.Equals(open.FullName, path, StringComparison.OrdinalIgnoreCase) Then
                    ActiveProject = open
                    Return True
                End If
            Next
            RaiseOpened(If(held.Count > 0, AddProject(held(0).Source), Load(path)))
            Return True
        End Function

        ''' <summary>A file's project as FileOpenEx opens it, without its open event: made the active
        ''' project, or, not opened (for a master, Subproject.Loaded), among no open projects.</summary>
        Friend Function Load(path As String, Optional opened As Boolean = True) As Project
            Dim p As New Project(Me)
            Mspdi.Read(p, path)
            p.RollUpSummaries()
            p.Name = IO.Path.GetFileName(path)
            p.Path = IO.Path.GetDirectoryName(path)
            p.Saved = True
            Return If(opened, AddProject(p), p)
        End Function

        Public Function FileOpen(Optional Name As Object = Nothing, Optional [ReadOnly] As Object = Nothing, Optional Merge As Object = Nothing,
                                 Optional TaskInformation As Object = Nothing, Optional Table As Object = Nothing, Optional Sheet As Object = Nothing,
                                 Optional NoAuto As Object = Nothing, Optional UserID As Object = Nothing, Optional DatabasePassWord As Object = Nothing,
                                 Optional FormatID As Object = Nothing, Optional Map As Object = Nothing, Optional openPool As Object = Nothing) As Boolean
            Return FileOpenEx(Name, [ReadOnly], Merge, TaskInformation, Table, Sheet, NoAuto, UserID, DatabasePassWord, FormatID, Map, openPool)
        End Function

        ''' <summary>Writes the active project to its file; a project never saved is saved as FileSaveAs
        ''' without a name saves it (the host asks for a name).</summary>
        Public Function FileSave() As Boolean
            If _active Is Nothing Then Return False
            If _active.Path = "" Then Return FileSaveAs()
            If Not RaiseBeforeSave(_active, False) Then Return False
            Mspdi.Write(_active, _active.FullName)
            _active.Saved = True
            RaiseAfterSave()
            Return True
        End Function

        ''' <summary>Writes the active project as MSPDI XML under the name given, whatever the format.</summary>
        Public Function FileSaveAs(Optional Name As Object = Nothing, Optional Format As Object = Nothing, Optional Backup As Object = Nothing,
                                   Optional [ReadOnly] As Object = Nothing, Optional TaskInformation As Object = Nothing, Optional Filtered As Object = Nothing,
                                   Optional Table As Object = Nothing, Optional UserID As Object = Nothing, Optional DatabasePassWord As Object = Nothing,
                                   Optional FormatID As Object = Nothing, Optional Map As Object = Nothing, Optional Password As Object = Nothing,
                                   Optional WriteResPassword As Object = Nothing, Optional ClearBaseline As Object = Nothing,
                                   Optional ClearActuals As Object = Nothing, Optional ClearResourceRates As Object = Nothing,
                                   Optional ClearFixedCosts As Object = Nothing, Optional XMLName As Object = Nothing,
                                   Optional ClearConfirmed As Object = Nothing) As Boolean
            If _active Is Nothing Then Return False
            If Not RaiseBeforeSave(_active, True) Then Return False
            _active.SaveAs(CStr(Name))
            If Windows2.Count > 0 Then Windows2.Items(Projects.Items.IndexOf(_active)).Caption = _active.Name
            RaiseAfterSave()
            Return True
        End Function

        ''' <summary>Closes the active project, saving it first when told to (pjSave) and it has a file;
        ''' with pjPromptSave a project changed since its last save is closed as the user answers
        ''' the host's question (AskSave): Cancel keeps it open and gives False.</summary>
        Public Function FileCloseEx(Optional Save As PjSaveType = PjSaveType.pjPromptSave, Optional CheckIn As Object = Nothing,
                                    Optional NoAuto As Object = Nothing) As Boolean
            Dim p = _active
            If p Is Nothing Then Return False
            If Not RaiseBeforeClose(p) Then Return False
            If Save = PjSaveType.pjSave AndAlso p.Path <> "" Then
                Mspdi.Write(p, p.FullName)
                p.Saved = True
            ElseIf Save = PjSaveType.pjPromptSave AndAlso Not AskSave(p) Then
                Return False
            End If
            ' The projects loaded for its subprojects (SourceProject) are closed with it; one a master
            ' still shows stays loaded for it.
            For Each q In {p}.Concat(p.Subprojects.Items.Where(Function(x) x.ForMaster).Select(Function(x) x.Source)).Where(Function(x) Projects.Items.Contains(x)).ToList()
                Unload(q)
            Next
            p.Subprojects.Items.Where(Function(x) x.Source IsNot Nothing).ToList().ForEach(Sub(x) x.Source.ShownAt = Nothing)
            For Each s In Projects.Items.SelectMany(Function(m) m.Subprojects.Items).Where(Function(x) x.Source Is p).ToList()
                s.ForMaster = True
            Next
            ActiveProject = If(Projects.Count > 0, Projects.Items(Projects.Count - 1), Nothing)
            Return True
        End Function

        ''' <summary>Takes a project and its window out of the open ones.</summary>
        Private Sub Unload(q As Project)
            Dim i = Projects.Items.IndexOf(q)
            Projects.Items.RemoveAt(i)
            If i < Windows2.Count Then Windows2.Items.RemoveAt(i)
        End Sub

        Public Function FileClose(Optional Save As PjSaveType = PjSaveType.pjPromptSave, Optional NoAuto As Object = Nothing) As Boolean
            Return FileCloseEx(Save, Nothing, NoAuto)
        End Function

        ''' <summary>Inserts each file into the active project ahead of the selected task (into a
        ''' new project when NewWindow is True), at the outline level a task inserted there takes
        ''' (AddAt), and selects the inserted row: linked (AttachToSources True or left out), the
        ''' subproject's summary task, which names the file (Subproject in Model.vb); otherwise a
        ''' summary task with a copy of the file's tasks, their assignments and resources below it.
        ''' A name without extension is taken as the default .mpp file.</summary>
        Public Function ConsolidateProjects(Filenames As String, Optional NewWindow As Object = Nothing, Optional AttachToSources As Object = Nothing,
                                            Optional PoolResources As Object = Nothing, Optional HideSubtasks As Object = Nothing) As Boolean
            Dim target = _active
            Dim row = If(target Is Nothing, 1, Math.Min(cursorRow, target.Tasks.Items.Count + 1))
            If target Is Nothing OrElse (Given(NewWindow) AndAlso CBool(NewWindow)) Then
                target = AddProject(New Project(Me))
                row = 1
            End If
            Dim first = row
            For Each f In Filenames.Split(ChrW(9), ","c)
                If f.Trim() = "" Then Continue For
                Dim path = FileOf(f.Trim())
                Dim source As New Project(Me)
                Mspdi.Read(source, path)
                Dim t = target.Tasks.AddAt(IO.Path.GetFileNameWithoutExtension(path), row)
                For Each kv In source.ProjectSummaryTask.Values.Where(Function(v) v.Key <> "Name" AndAlso v.Key <> "Guid")
                    t.Values(kv.Key) = kv.Value
                Next
                If TypeOf source.ProjectStart Is Date Then t.Values("Start") = source.ProjectStart
                If TypeOf source.ProjectFinish Is Date Then t.Values("Finish") = source.ProjectFinish
                t.Values("Duration") = MSProject.Calendar.WorkingMinutes(CDate(t.Start), CDate(t.Finish))
                If Not Given(AttachToSources) OrElse CBool(AttachToSources) Then
                    t.Values("Subproject") = path
                    target.AddSubproject(t)
                Else
                    row += target.Tasks.InsertCopies(source, row, t.OutlineLevel)
                End If
                row += 1
            Next
            ActiveProject = target
            cursorRow = first
            Return True
        End Function

        ''' <summary>The file a project name stands for: as given, or with the default .mpp extension.</summary>
        Friend Shared Function FileOf(name As String) As String
            Dim path = IO.Path.GetFullPath(name)
            If Not IO.File.Exists(path) AndAlso IO.Path.GetExtension(path) = "" Then path &= ".mpp"
            Return path
        End Function

        ''' <summary>Asks, as the host does, whether to save a project changed since its last save
        ''' (Saved False), or one whose subproject loaded for it (ForMaster) is: Yes saves it as File
        ''' Save does (its before-save events run, its subprojects are saved with it), No leaves
        ''' the changes; True when it may be closed, False on Cancel or a save that did not happen.</summary>
        Private Function AskSave(p As Project) As Boolean
            If p.Saved AndAlso p.Subprojects.Items.All(Function(s) Not s.ForMaster OrElse s.Source.Saved) Then Return True
            Select Case MsgBox("Do you want to save changes to '" & p.Name & "'?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, Name)
                Case MsgBoxResult.Yes
                    ActiveProject = p
                    Return FileSave() AndAlso p.Saved
                Case MsgBoxResult.No
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>Saves the changed projects as told (pjPromptSave: as the user answers for each,
        ''' pjSave: each), then raises ApplicationBeforeClose; True when neither a Cancel nor a
        ''' handler stopped it.</summary>
        Public Function Quit(Optional SaveChanges As PjSaveType = PjSaveType.pjPromptSave) As Boolean
            For Each p In Projects.Items.ToList()
                If SaveChanges = PjSaveType.pjSave AndAlso Not p.Saved Then
                    ActiveProject = p
                    FileSave()
                ElseIf SaveChanges = PjSaveType.pjPromptSave AndAlso Not AskSave(p) Then
                    Return False
                End If
            Next
            Return RaiseBeforeQuit()
        End Function
#End Region

#Region "Fields"
        ''' <summary>The project whose custom fields the field commands work on: the active one.</summary>
        Private ReadOnly Property Fields As Project
            Get
                If _active Is Nothing Then Throw New InvalidOperationException("No project is open.")
                Return _active
            End Get
        End Property

        ''' <summary>The constant of a field by its name or alias; an unknown name throws.</summary>
        Public Function FieldNameToFieldConstant(FieldName As String, Optional FieldType As PjFieldType = PjFieldType.pjTask) As Integer
            Return FieldTable.ConstantOf(FieldName, FieldType, If(_active Is Nothing, Nothing, _active.Aliases))
        End Function

        Public Function FieldConstantToFieldName(Field As Integer) As String
            Dim n As String = Nothing
            If Fields.Aliases.TryGetValue(Field, n) Then Return n
            Return FieldTable.FieldName(Field, PjFieldType.pjTask)
        End Function

        Public Function CustomFieldRename(FieldID As PjCustomField, NewName As String, Optional Description As Object = Nothing, Optional ProjectServerName As Object = Nothing) As Boolean
            FieldTable.FieldName(CInt(FieldID), PjFieldType.pjTask)
            If NewName Is Nothing OrElse NewName = "" Then Fields.Aliases.Remove(CInt(FieldID)) Else Fields.Aliases(CInt(FieldID)) = NewName
            Return True
        End Function

        ''' <summary>The alias of a custom field; empty when it has none. Any other field throws, as the host does.</summary>
        Public Function CustomFieldGetName(FieldID As PjCustomField) As String
            If Not FieldTable.IsCustom(CInt(FieldID)) Then Throw New ArgumentException("The argument value is not valid.")
            Dim n As String = Nothing
            If Fields.Aliases.TryGetValue(CInt(FieldID), n) Then Return n
            Return ""
        End Function

        Public Function CustomFieldValueListAdd(FieldID As PjCustomField, Value As Object, Optional Description As Object = Nothing, Optional Index As Object = Nothing) As Boolean
            Dim list As List(Of KeyValuePair(Of String, String)) = Nothing
            If Not Fields.ValueLists.TryGetValue(CInt(FieldID), list) Then
                list = New List(Of KeyValuePair(Of String, String))
                Fields.ValueLists(CInt(FieldID)) = list
            End If
            Dim entry = New KeyValuePair(Of String, String)(CStr(Value), If(Description Is Nothing OrElse TypeOf Description Is System.Reflection.Missing, "", CStr(Description)))
            If Index IsNot Nothing AndAlso Not TypeOf Index Is System.Reflection.Missing Then list.Insert(CInt(Index) - 1, entry) Else list.Add(entry)
            Return True
        End Function

        ''' <summary>The value or description of the value list's Index-th (1-based) entry; past the end throws.</summary>
        Public Function CustomFieldValueListGetItem(CustomField As PjCustomField, Field As PjValueListItem, Index As Integer) As String
            Dim list As List(Of KeyValuePair(Of String, String)) = Nothing
            If Not Fields.ValueLists.TryGetValue(CInt(CustomField), list) OrElse Index < 1 OrElse Index > list.Count Then
                Throw New ArgumentException("The value list has no item " & Index)
            End If
            Return If(Field = PjValueListItem.pjValueListDescription, list(Index - 1).Value, list(Index - 1).Key)
        End Function

        Public Function CustomFieldPropertiesEx(FieldID As PjCustomField, Optional Attribute As Object = Nothing, Optional SummaryCalc As Object = Nothing,
                                                Optional GraphicalIndicators As Object = Nothing, Optional Required As Object = Nothing,
                                                Optional CalcForAssignments As Object = Nothing, Optional SummaryCalcForAssignments As Object = Nothing) As Boolean
            FieldTable.FieldName(CInt(FieldID), PjFieldType.pjTask)
            Return True
        End Function

        ''' <summary>Sets a field, by name, on the task at the selection cursor.</summary>
        Public Function SetTaskField(Field As String, Value As String, Optional AllSelectedTasks As Object = Nothing, Optional Create As Object = Nothing,
                                     Optional TaskID As Object = Nothing, Optional ProjectName As Object = Nothing) As Boolean
            Dim t = ActiveCell.Task
            If t Is Nothing Then Return False
            t.SetField(CType(FieldNameToFieldConstant(Field, PjFieldType.pjTask), PjField), Value)
            Return True
        End Function
#End Region

#Region "Calendar arithmetic"
        ''' <summary>Working minutes between two dates on the standard calendar.</summary>
        Public Function DateDifference(StartDate As Object, FinishDate As Object, Optional Calendar As Object = Nothing) As Integer
            Return MSProject.Calendar.WorkingMinutes(CDate(StartDate), CDate(FinishDate))
        End Function

        ''' <summary>The date that many working minutes after a start, on the standard calendar.</summary>
        Public Function DateAdd(StartDate As Object, Duration As Object, Optional Calendar As Object = Nothing) As Date
            Return MSProject.Calendar.AddWorkingMinutes(CDate(StartDate), CDbl(Duration))
        End Function

        ''' <summary>Schedules the active project (links, durations, costs, summaries; see Schedule.vb)
        ''' and raises ProjectCalculate.</summary>
        Public Function CalculateProject() As Boolean
            If _active IsNot Nothing Then _active.Calculate()
            Return True
        End Function
#End Region

#Region "Views, tables, filters and selection"
        Public Function ViewApply(Optional Name As Object = Nothing, Optional SinglePane As Object = Nothing, Optional Toggle As Object = Nothing) As Boolean
            If _active IsNot Nothing Then _active.CurrentView = Name
            Return True
        End Function

        Public Function ViewApplyEx(Optional Name As Object = Nothing, Optional SinglePane As Object = Nothing, Optional Toggle As Object = Nothing,
                                    Optional NoConfirm As Object = Nothing) As Boolean
            Return ViewApply(Name, SinglePane, Toggle)
        End Function

        Public Function TableApply(Optional Name As Object = Nothing) As Boolean
            If _active IsNot Nothing Then _active.CurrentTable = Name
            Return True
        End Function

        Public Function TableEdit(Name As String, TaskTable As Boolean, Optional Create As Object = Nothing, Optional OverwriteExisting As Object = Nothing,
                                  Optional NewName As Object = Nothing, Optional FieldName As Object = Nothing, Optional NewFieldName As Object = Nothing,
                                  Optional Title As Object = Nothing, Optional Width As Object = Nothing, Optional Align As Object = Nothing,
                                  Optional ShowInMenu As Object = Nothing, Optional LockFirstColumn As Object = Nothing, Optional DateFormat As Object = Nothing,
                                  Optional RowHeight As Object = Nothing, Optional ColumnPosition As Object = Nothing, Optional AlignTitle As Object = Nothing,
                                  Optional HeaderAutoRowHeightAdjustment As Object = Nothing, Optional WrapText As Object = Nothing) As Boolean
            Return True
        End Function

        Public Function FilterApply(Optional Name As Object = Nothing, Optional Highlight As Object = Nothing, Optional Value1 As Object = Nothing,
                                    Optional Value2 As Object = Nothing) As Boolean
            If _active IsNot Nothing Then _active.CurrentFilter = Name
            Return True
        End Function

        Public Function FilterClear() As Boolean
            If _active IsNot Nothing Then _active.CurrentFilter = ""
            Return True
        End Function

        ''' <summary>Creates a filter (Create; with NewName a copy of the filter Name) or adds to one a
        ''' condition: field (NewFieldName, else FieldName), test, value, and the operation that joins
        ''' it to the conditions before it.</summary>
        Public Function FilterEdit(Name As String, TaskFilter As Boolean, Optional Create As Object = Nothing, Optional OverwriteExisting As Object = Nothing,
                                   Optional Parenthesis As Object = Nothing, Optional NewName As Object = Nothing, Optional FieldName As Object = Nothing,
                                   Optional NewFieldName As Object = Nothing, Optional Test As Object = Nothing, Optional Value As Object = Nothing,
                                   Optional Operation As Object = Nothing, Optional ShowInMenu As Object = Nothing, Optional ShowSummaryTasks As Object = Nothing) As Boolean
            If _active Is Nothing Then Return False
            Dim list = If(TaskFilter, _active.TaskFilters, _active.ResourceFilters)
            Dim f = list(Name)
            If Given(Create) AndAlso CBool(Create) Then
                ' A new filter, or with NewName a copy of this one under that name.
                Dim source = f
                f = list.GetOrAdd(If(Given(NewName) AndAlso CStr(NewName) <> "", CStr(NewName), Name))
                f.Conditions.Clear()
                If source IsNot Nothing AndAlso source IsNot f Then
                    f.Conditions.AddRange(source.Conditions)
                    f.ShowSummaryTasks = source.ShowSummaryTasks
                End If
            ElseIf f Is Nothing Then
                Throw New ArgumentException("There is no filter named " & Name)
            End If
            ' A condition on the field (NewFieldName adds one after the others).
            Dim field = If(Given(NewFieldName) AndAlso CStr(NewFieldName) <> "", NewFieldName, FieldName)
            If Given(field) AndAlso CStr(field) <> "" Then
                Dim condition = {CStr(field), If(Given(Test), CStr(Test), "equals"), If(Given(Value), CStr(Value), ""), If(Given(Operation), CStr(Operation), "And")}
                FilterDefinition.Test("", condition(1), "")
                f.Conditions.Add(condition)
            End If
            If Given(ShowSummaryTasks) Then f.ShowSummaryTasks = CBool(ShowSummaryTasks)
            Return True
        End Function

        Public Function Sort(Optional Key1 As Object = Nothing, Optional Ascending1 As Object = Nothing, Optional Key2 As Object = Nothing,
                             Optional Ascending2 As Object = Nothing, Optional Key3 As Object = Nothing, Optional Ascending3 As Object = Nothing,
                             Optional Renumber As Object = Nothing, Optional Outline As Object = Nothing) As Boolean
            Return True
        End Function

        Public Function OutlineShowAllTasks() As Boolean
            Return True
        End Function

        Public Function OutlineShowTasks(Optional OutlineNumber As PJTaskOutlineShowLevel = PJTaskOutlineShowLevel.pjTaskOutlineShowLevelMax, Optional ExpandInsertedProjects As Object = Nothing) As Boolean
            Return True
        End Function

        ''' <summary>The selected tasks, with the tasks under them, one level deeper.</summary>
        Public Function OutlineIndent() As Boolean
            ShiftSelection(1)
            Return True
        End Function

        ''' <summary>The selected tasks, with the tasks under them, one level up (not above the top).</summary>
        Public Function OutlineOutdent() As Boolean
            ShiftSelection(-1)
            Return True
        End Function

        Private Sub ShiftSelection(levels As Integer)
            If _active Is Nothing Then Return
            Dim all = _active.Tasks.Items
            Dim moved As New HashSet(Of Task)
            For Each t As Task In ActiveSelection.Tasks
                Dim i = all.IndexOf(t)
                moved.UnionWith(all.Skip(i).TakeWhile(Function(x, k) k = 0 OrElse x.OutlineLevel > t.OutlineLevel))
            Next
            If moved.Any(Function(t) t.OutlineLevel + levels < 1) Then Return
            For Each t In moved
                t.Level = CShort(t.Level + levels)
            Next
            If moved.Count > 0 Then _active.Recalculate()
        End Sub

        Public Function FontEx(Optional Name As Object = Nothing, Optional Size As Object = Nothing, Optional Bold As Object = Nothing,
                               Optional Italic As Object = Nothing, Optional Underline As Object = Nothing, Optional Color As Object = Nothing,
                               Optional CellColor As Object = Nothing, Optional FontColor As Object = Nothing) As Boolean
            Return True
        End Function

        ''' <summary>Keeps the save options given (a left-out one stays as it was).</summary>
        Public Function OptionsSave(Optional ByVal DefaultFormat As Object = Nothing, Optional ByVal ProjectsPath As Object = Nothing,
                                    Optional ByVal UserTemplatesPath As Object = Nothing) As Boolean
            If Given(DefaultFormat) Then SaveOptions("DefaultFormat") = DefaultFormat
            If Given(ProjectsPath) Then SaveOptions("ProjectsPath") = ProjectsPath
            If Given(UserTemplatesPath) Then SaveOptions("UserTemplatesPath") = UserTemplatesPath
            Return True
        End Function

        ''' <summary>The save options OptionsSave was given, by its parameters' names.</summary>
        Friend ReadOnly SaveOptions As New Dictionary(Of String, Object)

        Private Shared Function Given(v As Object) As Boolean
            Return v IsNot Nothing AndAlso Not TypeOf v Is System.Reflection.Missing
        End Function

        ''' <summary>Inserts a blank task at the cursor row.</summary>
        Public Function EditInsert() As Boolean
            If _active Is Nothing Then Return False
            _active.Tasks.AddAt(Nothing, cursorRow)
            Return True
        End Function

        Public Function SelectAll() As Boolean
            cursorRow = 1
            allSelected = True
            extendRows = 0
            Return True
        End Function

        Public Function SelectBeginning(Optional Extend As Object = Nothing) As Boolean
            cursorRow = 1
            allSelected = False
            extendRows = 0
            Return True
        End Function

        Public Function SelectRow(Optional Row As Object = Nothing, Optional RowRelative As Object = Nothing, Optional Height As Object = Nothing,
                                  Optional Extend As Object = Nothing, Optional Add As Object = Nothing) As Boolean
            MoveCursor(Row, RowRelative)
            Return True
        End Function

        ''' <summary>Moves the cursor to Row (relative to the cursor unless RowRelative is False).</summary>
        Public Function SelectCell(Optional Row As Object = Nothing, Optional Column As Object = Nothing, Optional RowRelative As Object = Nothing,
                                   Optional Extend As Object = Nothing, Optional Add As Object = Nothing) As Boolean
            MoveCursor(Row, RowRelative)
            Return True
        End Function

        ''' <summary>Moves the cursor down, or with Extend the selection's far end.</summary>
        Public Function SelectCellDown(Optional NumCells As Object = Nothing, Optional Extend As Object = Nothing) As Boolean
            Dim n = If(NumCells Is Nothing OrElse TypeOf NumCells Is System.Reflection.Missing, 1, CInt(NumCells))
            If Given(Extend) AndAlso CBool(Extend) Then
                extendRows += n
            Else
                cursorRow += n
                extendRows = 0
            End If
            allSelected = False
            Return True
        End Function

        ''' <summary>Moves the cursor up, or with Extend the selection's far end (not above the first row).</summary>
        Public Function SelectCellUp(Optional NumCells As Object = Nothing, Optional Extend As Object = Nothing) As Boolean
            Dim n = If(NumCells Is Nothing OrElse TypeOf NumCells Is System.Reflection.Missing, 1, CInt(NumCells))
            If Given(Extend) AndAlso CBool(Extend) Then
                extendRows = Math.Max(1 - cursorRow, extendRows - n)
            Else
                cursorRow = Math.Max(1, cursorRow - n)
                extendRows = 0
            End If
            allSelected = False
            Return True
        End Function

        Public Function SelectCellRight(Optional NumCells As Object = Nothing, Optional Extend As Object = Nothing) As Boolean
            Return True
        End Function

        Private Sub MoveCursor(row As Object, rowRelative As Object)
            If row Is Nothing OrElse TypeOf row Is System.Reflection.Missing Then Return
            Dim relative = rowRelative Is Nothing OrElse TypeOf rowRelative Is System.Reflection.Missing OrElse CBool(rowRelative)
            cursorRow = Math.Max(1, If(relative, cursorRow + CInt(row), CInt(row)))
            allSelected = False
            extendRows = 0
        End Sub

        ''' <summary>Selects the task on the given row of the active project, its ID where no
        ''' subproject's tasks are shown (the host's own way to move the cursor, used by the
        ''' ProjectHost window).</summary>
        Public Sub SelectTaskRow(row As Integer)
            cursorRow = row
            allSelected = False
            extendRows = 0
        End Sub
#End Region

#Region "Enterprise"
        ''' <summary>The server edition is not here: enterprise resources cannot be had.</summary>
        Public Function EnterpriseResourceGet(ResourceID As Object) As Boolean
            Throw New InvalidOperationException("No project server: enterprise resources are not available.")
        End Function

        Public Function EnterpriseResourcesImportEx(ResourceIDs As Object) As Boolean
            Throw New InvalidOperationException("No project server: enterprise resources are not available.")
        End Function
#End Region
    End Class

    Public Class Application
        Inherits _MSProject

        Public Event NewProject(pj As Project)
        Public Event ProjectBeforeOpen(pj As Project)
        Public Event ProjectBeforeClose(pj As Project, Info As EventInfo)
        Public Event ProjectBeforeSave(pj As Project, SaveAsUi As Boolean, Info As EventInfo)
        Public Event ProjectAfterSave()
        Public Event ProjectCalculate(pj As Project)
        Public Event ProjectTaskNew(pj As Project, ID As Integer)
        Public Event ProjectAssignmentNew(pj As Project, ID As Integer)
        Public Event ProjectBeforeTaskChange As _EProjectApp2_ProjectBeforeTaskChangeEventHandler
        Public Event ProjectBeforeTaskChange2 As _EProjectApp2_ProjectBeforeTaskChangeEventHandler
        Public Event ProjectBeforeResourceChange As _EProjectApp2_ProjectBeforeResourceChangeEventHandler
        Public Event ProjectBeforeResourceDelete(res As Resource, Info As EventInfo)
        Public Event ProjectBeforeAssignmentChange As _EProjectApp2_ProjectBeforeAssignmentChangeEventHandler
        Public Event ProjectBeforeAssignmentChange2 As _EProjectApp2_ProjectBeforeAssignmentChangeEventHandler
        Public Event ApplicationBeforeClose(Info As EventInfo)
        ''' <summary>The host's own: screen updating turned on again (or an undo, a new resource), its window draws anew.</summary>
        Public Event ScreenUpdated()

        Protected Overrides Function RaiseBeforeChange(item As _FieldStore, field As PjField, value As Object) As Boolean
            Dim info As New EventInfo
            If TypeOf item Is Task Then
                RaiseEvent ProjectBeforeTaskChange(CType(item, Task), field, value, info)
                If Not info.Cancel Then RaiseEvent ProjectBeforeTaskChange2(CType(item, Task), field, value, info)
            ElseIf TypeOf item Is Resource Then
                RaiseEvent ProjectBeforeResourceChange(CType(item, Resource), field, value, info)
            ElseIf TypeOf item Is Assignment Then
                RaiseEvent ProjectBeforeAssignmentChange(CType(item, Assignment), field, value, info)
                If Not info.Cancel Then RaiseEvent ProjectBeforeAssignmentChange2(CType(item, Assignment), field, value, info)
            End If
            Return Not info.Cancel
        End Function

        Protected Overrides Sub RaiseTaskNew(p As Project, id As Integer)
            RaiseEvent ProjectTaskNew(p, id)
        End Sub

        Protected Overrides Sub RaiseAssignmentNew(p As Project, id As Integer)
            RaiseEvent ProjectAssignmentNew(p, id)
        End Sub

        Protected Overrides Sub RaiseNewProject(p As Project)
            RaiseEvent NewProject(p)
        End Sub

        Protected Overrides Sub RaiseOpened(p As Project)
            RaiseEvent ProjectBeforeOpen(p)
        End Sub

        Protected Overrides Function RaiseBeforeClose(p As Project) As Boolean
            Dim info As New EventInfo
            RaiseEvent ProjectBeforeClose(p, info)
            Return Not info.Cancel
        End Function

        Protected Overrides Function RaiseBeforeSave(p As Project, saveAsUi As Boolean) As Boolean
            Dim info As New EventInfo
            RaiseEvent ProjectBeforeSave(p, saveAsUi, info)
            Return Not info.Cancel
        End Function

        Protected Overrides Sub RaiseAfterSave()
            RaiseEvent ProjectAfterSave()
        End Sub

        Protected Overrides Sub RaiseCalculate(p As Project)
            RaiseEvent ProjectCalculate(p)
        End Sub

        Protected Overrides Sub RaiseScreenUpdated()
            RaiseEvent ScreenUpdated()
        End Sub

        Protected Overrides Function RaiseBeforeQuit() As Boolean
            Dim info As New EventInfo
            RaiseEvent ApplicationBeforeClose(info)
            Return Not info.Cancel
        End Function
    End Class

End Namespace
