Imports System.Reflection
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

' The add-in keeps its host, settings and command table in shared state, and its jobs open modal
' forms on the calling thread, so the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The import/export jobs (ImpExp) run by their ids through CallbackRegistrator against the host
''' with a project open; the user's part in their dialogs is played by <see cref="DialogAnswerer"/>.
''' </summary>
Public Class ImportExportTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "ImpExpTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        While App.ActiveProject IsNot Nothing
            App.FileCloseEx(MSProject.PjSaveType.pjDoNotSave)
        End While
        Directory.Delete(dir, True)
    End Sub

    <Theory>
    <InlineData("EXP_MPX", "out.mpx")>
    <InlineData("EXP_MSPDI", "out.xml")>
    Public Sub ExportedProjectReadsBackWithTasksResourcesAssignmentsAndCustomField(command As String, fileName As String)
        Dim original = OpenExample()
        Dim expected = Summary(App.ActiveProject)
        Dim target = Path.Combine(dir, fileName)

        Dim seen = Run(command, Sub(f) ChooseFile(f, target))
        Assert.True(File.Exists(target), String.Join("; ", seen))
        ' The user goes on in the original, and the job's temporary copy is gone.
        Assert.Equal(original, App.ActiveProject.FullName)
        Assert.Equal(1, App.Projects.Count)
        Assert.Empty(Directory.GetFiles(Path.GetTempPath(), "example_*.mpp"))

        seen = Run("IMP_OTHERS", Sub(f) ChooseFile(f, target))
        Assert.Equal(2, App.Projects.Count)
        Assert.NotEqual(original, App.ActiveProject.FullName)
        Assert.Equal(expected, Summary(App.ActiveProject))
        Assert.Contains("Excavation=Earthworks", expected)
        Assert.Contains("Excavation/Excavator crew 2880", expected)
        Assert.Empty(seen.Where(Function(s) Not s.StartsWith("file:")))
    End Sub

    <Fact>
    Public Sub PrimaveraFileImportOpensWbsAsSummaryTasksWithActivitiesAndAssignments()
        OpenExample()
        Dim pmxml = Path.Combine(dir, "p6.xml")
        File.WriteAllText(pmxml,
            "<APIBusinessObjects xmlns=""http://xmlns.oracle.com/Primavera/P6/V8.3/API/BusinessObjects"">" &
            "<Resource><ObjectId>7</ObjectId><Id>CR</Id><Name>Crane</Name><ResourceType>Nonlabor</ResourceType></Resource>" &
            "<Project><Name>Depot</Name>" &
            "<WBS><ObjectId>10</ObjectId><ParentObjectId>1</ParentObjectId><Code>A</Code><Name>Shell</Name></WBS>" &
            "<Activity><ObjectId>100</ObjectId><WBSObjectId>10</WBSObjectId><Id>A100</Id><Name>Lift roof</Name>" &
            "<PlannedStartDate>2025-03-03T08:00:00</PlannedStartDate><PlannedFinishDate>2025-03-04T17:00:00</PlannedFinishDate><PlannedDuration>16</PlannedDuration></Activity>" &
            "<ResourceAssignment><ObjectId>1000</ObjectId><ActivityObjectId>100</ActivityObjectId><ResourceObjectId>7</ResourceObjectId><PlannedUnits>16</PlannedUnits></ResourceAssignment>" &
            "</Project></APIBusinessObjects>")

        Dim seen = Run("IMP_PRIMAVERA_FILE", Sub(f) ChooseFile(f, pmxml))

        Assert.Equal({"file:p6.xml"}, seen)
        Dim p = App.ActiveProject
        Assert.Equal({"Shell", "Lift roof"}, Names(p))
        Assert.True(p.Tasks.Item(1).Summary)
        Assert.Equal(2, p.Tasks.Item(2).OutlineLevel)
        Assert.Equal({"Lift roof/Crane 960"}, Summary(p).Where(Function(s) s.Contains("/")))
    End Sub

    ''' <summary>A binary MPP of the real host can't be read: nothing opens and the log says why.</summary>
    <Fact>
    Public Sub OtherFormatImportRefusesBinaryMppAndShowsTheReason()
        OpenExample()
        Dim mpp = Path.Combine(dir, "plan.mpp")
        File.WriteAllBytes(mpp, {&HD0, &HCF, &H11, &HE0, &HA1, &HB1, &H1A, &HE1, 0, 0, 0, 0})

        Dim seen = Run("IMP_OTHERS", Sub(f) ChooseFile(f, mpp))

        Assert.Equal(1, App.Projects.Count)
        Assert.True(SimpleLogger.SingleInst.HasErrors())
        Assert.Contains(seen, Function(s) s.StartsWith("log:") AndAlso s.Contains("Binary MPP files are not supported") AndAlso s.Contains("plan.mpp"))
    End Sub

    ''' <summary>An export of a project with unsaved changes asks to save it first; "No" ends the job.</summary>
    <Fact>
    Public Sub ExportOfUnsavedProjectStopsWhenTheUserDeclinesToSave()
        OpenExample()
        App.ActiveProject.Tasks.Add("Paint")

        Dim seen = Run("EXP_MSPDI", Sub(f) f.DialogResult = If(f.GetType().Name = "MessageBoxForm", DialogResult.No, DialogResult.Cancel))

        Assert.Equal({"message:" & ConstructionProject.My.Resources.messages.Save_project_before}, seen)
        Assert.False(File.Exists(Path.Combine(dir, "out.xml")))
        Assert.False(App.ActiveProject.Saved)
    End Sub

    ''' <summary>
    ''' The database import asks for server, database and user before it connects, and shows no log
    ''' of an earlier job when cancelled.
    ''' </summary>
    <Fact>
    Public Sub PrimaveraDatabaseImportWantsEveryConnectionFieldAndOpensNothingOnCancel()
        OpenExample()
        SimpleLogger.SingleInst.Log(New ErrorEntry("an earlier job's error", "plan.mpp"), "IMPEXP")

        Dim seen = Run("IMP_PRIMAVERA_DB",
                       Sub(f)
                           If TypeOf f Is P6DBConnect Then
                               Click(f, "bt_OK")
                               Click(f, "bt_Cancel")
                           Else
                               ChooseFile(f, Nothing)
                           End If
                       End Sub)

        Assert.Equal({"message:" & ConstructionProject.My.Resources.messages.IMPEX_Connect_FillAllField, "P6DBConnect"}, seen)
        Assert.Equal(1, App.Projects.Count)
    End Sub

#Region "Harness"
    Private Shared ReadOnly Property App As MSProject.Application
        Get
            Return PPInterop.application
        End Get
    End Property

    ''' <summary>
    ''' The add-in's start as the host runs it, up to the modules' registration (the steps after it
    ''' ask for a shared folder in a dialog), once for all test classes.
    ''' </summary>
    Private Shared Sub StartAddIn()
        If TPModulesRegistrator.GetRegisteredModule(GetType(ImpExp)) IsNot Nothing Then Return
        Dim addIn As New Connect(New Microsoft.Office.Tools.Factory(), New Host(New MSProject.Application()))
        CType(addIn, Microsoft.VisualStudio.Tools.Applications.Runtime.IEntryPoint).Initialize()
        Dim [step] = Sub(name As String) GetType(Connect).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(addIn, Nothing)
        [step]("ProjectServerInit")
        PPInterop.Init(addIn.Application)
        [step]("CultureInit")
        [step]("SettingsInit")
        [step]("CreateMainToolbar")
        [step]("FunctionalModulesInit")
    End Sub

    Private Class Host
        Implements IServiceProvider
        Private ReadOnly app As MSProject.Application
        Public Sub New(app As MSProject.Application)
            Me.app = app
        End Sub
        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return If(serviceType.IsInstanceOfType(app), app, Nothing)
        End Function
    End Class

    ''' <summary>Opens a copy of the host's example project (tasks, resources, assignments, Text1).</summary>
    Private Function OpenExample() As String
        Dim root = Path.GetDirectoryName(GetType(ImportExportTests).Assembly.Location)
        While Not File.Exists(Path.Combine(root, "stubs", "ProjectHost", "example.xml"))
            root = Path.GetDirectoryName(root)
        End While
        Dim copy = Path.Combine(dir, "example.xml")
        File.Copy(Path.Combine(root, "stubs", "ProjectHost", "example.xml"), copy)
        App.FileOpenEx(copy)
        Return App.ActiveProject.FullName
    End Function

    Private Shared Function Names(p As MSProject.Project) As String()
        Return p.Tasks.Cast(Of MSProject.Task)().Select(Function(t) CStr(t.Name)).ToArray()
    End Function

    ''' <summary>Tasks with their Text1, resources, and assignments as task/resource and work.</summary>
    Private Shared Function Summary(p As MSProject.Project) As List(Of String)
        Dim lines = p.Tasks.Cast(Of MSProject.Task)().Select(Function(t) CStr(t.Name) & "=" & t.GetField(MSProject.PjField.pjTaskText1)).ToList()
        lines.AddRange(p.Resources.Cast(Of MSProject.Resource)().Select(Function(r) CStr(r.Name)))
        lines.AddRange(p.Tasks.Cast(Of MSProject.Task)().SelectMany(Function(t) t.Assignments.Cast(Of MSProject.Assignment)().Select(Function(a) CStr(t.Name) & "/" & CStr(a.ResourceName) & " " & CStr(a.Work))))
        Return lines
    End Function

    Private Shared Function Run(id As String, answer As Action(Of Form)) As List(Of String)
        Using answerer As New DialogAnswerer(answer)
            CallbackRegistrator.OnAction(id)
            Return answerer.Seen
        End Using
    End Function

    ''' <summary>Picks the file in a file dialog (or cancels it with Nothing); closes any other window.</summary>
    Private Shared Sub ChooseFile(f As Form, fileName As String)
        Dim owner = FileDialogOf(f)
        If owner Is Nothing OrElse fileName Is Nothing Then
            f.DialogResult = DialogResult.Cancel
            Return
        End If
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner)
        CType(field("fileNameComboBox"), ComboBox).Text = fileName
        CType(field("openSaveButton"), Button).PerformClick()
    End Sub

    ''' <summary>The file dialog whose window this is (Mono draws the dialogs as forms of its own), or Nothing.</summary>
    Private Shared Function FileDialogOf(f As Form) As FileDialog
        Return TryCast(f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(f), FileDialog)
    End Function

    Private Shared Sub Click(f As Form, button As String)
        CType(f.Controls.Find(button, True).Single(), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Plays the user while a job runs: each modal window that opens on this thread is noted in
    ''' Seen (file dialogs as "file:" and the name chosen, message boxes as "message:" and their
    ''' text, the log window as "log:" and its lines, others by type) and handed to the answer.
    ''' </summary>
    Private Class DialogAnswerer
        Implements IDisposable
        Public ReadOnly Seen As New List(Of String)
        Private ReadOnly answer As Action(Of Form)
        Private ReadOnly handled As New HashSet(Of Form)
        Private WithEvents timer As New Timer With {.Interval = 50}

        Public Sub New(answer As Action(Of Form))
            Me.answer = answer
            timer.Start()
        End Sub

        Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
            Dim f = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Not handled.Contains(x))
            If f Is Nothing Then Return
            handled.Add(f)
            ' Answered from the form's own queue, so that windows the answer opens are answered in turn.
            f.BeginInvoke(Sub()
                              Dim seenAs = Describe(f)
                              answer(f)
                              If FileDialogOf(f) IsNot Nothing Then seenAs &= Path.GetFileName(FileDialogOf(f).FileName)
                              Seen.Add(seenAs)
                          End Sub)
        End Sub

        Private Shared Function Describe(f As Form) As String
            If FileDialogOf(f) IsNot Nothing Then Return "file:" ' and the name chosen, once answered
            If f.GetType().Name = "MessageBoxForm" Then Return "message:" & CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
            If TypeOf f Is GlobalLogView Then Return "log:" & String.Join(vbLf, f.Controls.OfType(Of TextBox)().Select(Function(c) c.Text))
            Return f.GetType().Name
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Dispose()
        End Sub
    End Class
#End Region
End Class
