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
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    <Theory>
    <InlineData("EXP_MPX", "out.mpx")>
    <InlineData("EXP_MSPDI", "out.xml")>
    Public Sub ExportedProjectReadsBackWithTasksResourcesAssignmentsAndCustomField(command As String, fileName As String)
        Dim original = OpenExample(dir)
        ' The steel frame starts a day after the footings do (SS+1d).
        App.ActiveProject.Tasks(4).UnlinkPredecessors(App.ActiveProject.Tasks(3))
        App.ActiveProject.Tasks(4).LinkPredecessors(App.ActiveProject.Tasks(3), MSProject.PjTaskLinkType.pjStartToStart, 480)
        ' The footings start no earlier than 10 March.
        App.ActiveProject.Tasks(3).ConstraintType = MSProject.PjConstraint.pjSNET
        App.ActiveProject.Tasks(3).ConstraintDate = #3/10/2025 8:00#
        App.ActiveProject.ScheduleFromStart = False ' scheduled from its finish
        ' The excavator crew also works the steel frame's 56 hours.
        App.ActiveProject.Tasks(4).Assignments.Add(ResourceID:=1)
        App.FileSave()
        Dim expected = Summary(App.ActiveProject)
        Dim target = Path.Combine(dir, fileName)

        Dim seen = Run(command, Sub(f) ChooseFile(f, target))
        Assert.True(File.Exists(target), String.Join("; ", seen))
        ' The excavation's crew costs its 48 hours at 45 an hour, as the host's saved copy has it.
        Assert.Contains("2160", File.ReadAllText(target))
        ' Its summary, priced though the file has no costs, costs its subtasks': the 2160 and the concrete's 24 m3 at 110.
        Assert.Contains("4800", File.ReadAllText(target))
        ' The crew costs its two assignments': 2160 and 56 hours at 45.
        Assert.Contains("4680", File.ReadAllText(target))
        ' The user goes on in the original, and the job's temporary copy is gone.
        Assert.Equal(original, App.ActiveProject.FullName)
        Assert.Equal(1, App.Projects.Count)
        Assert.Empty(Directory.GetFiles(Path.GetTempPath(), "example_*.mpp"))

        seen = Run("IMP_OTHERS", Sub(f) ChooseFile(f, target))
        Assert.Equal(2, App.Projects.Count)
        Assert.NotEqual(original, App.ActiveProject.FullName)
        Assert.Equal(expected, Summary(App.ActiveProject))
        If command = "EXP_MSPDI" Then Assert.False(CBool(App.ActiveProject.ScheduleFromStart))
        Assert.Contains("Excavation=Earthworks", expected)
        Assert.Contains("Excavation/Excavator crew 2880", expected)
        Assert.Empty(seen.Where(Function(s) Not s.StartsWith("file:")))
        ' The project starts where its tasks do: a change to one task leaves the others on their dates,
        ' the footings on their constraint and the steel frame a day after the footings' start.
        App.ActiveProject.Tasks(3).Duration = 8 * 60
        Assert.Equal({#3/3/2025 8:00#, #3/10/2025 8:00#, #3/11/2025 8:00#}, {CDate(App.ActiveProject.Tasks(2).Start), CDate(App.ActiveProject.Tasks(3).Start), CDate(App.ActiveProject.Tasks(4).Start)})
    End Sub

    ''' <summary>An export whose file can't be written (its folder is gone) says so, and writes nothing.</summary>
    <Theory>
    <InlineData("EXP_MPX", "out.mpx")>
    <InlineData("EXP_MSPDI", "out.xml")>
    Public Sub ExportThatCannotWriteItsFileShowsTheError(command As String, fileName As String)
        OpenExample(dir)

        Dim seen = Run(command, Sub(f) ChooseFile(f, Path.Combine(dir, "gone", fileName)))

        Assert.False(Directory.Exists(Path.Combine(dir, "gone")))
        Assert.Equal({"file:" & fileName, "FeedBack"}, seen)
        Assert.Contains("DirectoryNotFoundException", Bugs.LastException)
    End Sub

    <Fact>
    Public Sub PrimaveraFileImportOpensWbsAsSummaryTasksWithActivitiesAndAssignments()
        OpenExample(dir)
        Dim pmxml = Path.Combine(dir, "p6.xml")
        File.WriteAllText(pmxml,
            "<APIBusinessObjects xmlns=""http://xmlns.oracle.com/Primavera/P6/V8.3/API/BusinessObjects"">" &
            "<Resource><ObjectId>7</ObjectId><Id>CR</Id><Name>Crane</Name><ResourceType>Nonlabor</ResourceType></Resource>" &
            "<Resource><ObjectId>8</ObjectId><Id>CO</Id><Name>Concrete</Name><ResourceType>Material</ResourceType></Resource>" &
            "<Project><Name>Depot</Name>" &
            "<WBS><ObjectId>10</ObjectId><ParentObjectId>1</ParentObjectId><Code>A</Code><Name>Shell</Name></WBS>" &
            "<Activity><ObjectId>100</ObjectId><WBSObjectId>10</WBSObjectId><Id>A100</Id><Name>Lift roof</Name>" &
            "<PlannedStartDate>2025-03-03T08:00:00</PlannedStartDate><PlannedFinishDate>2025-03-04T17:00:00</PlannedFinishDate><PlannedDuration>16</PlannedDuration></Activity>" &
            "<ResourceAssignment><ObjectId>1000</ObjectId><ActivityObjectId>100</ActivityObjectId><ResourceObjectId>7</ResourceObjectId><PlannedUnits>16</PlannedUnits><PlannedUnitsPerTime>1</PlannedUnitsPerTime></ResourceAssignment>" &
            "<ResourceAssignment><ObjectId>1001</ObjectId><ActivityObjectId>100</ActivityObjectId><ResourceObjectId>8</ResourceObjectId><PlannedUnits>24</PlannedUnits><PlannedUnitsPerTime>1.5</PlannedUnitsPerTime></ResourceAssignment>" &
            "</Project></APIBusinessObjects>")

        Dim seen = Run("IMP_PRIMAVERA_FILE", Sub(f) ChooseFile(f, pmxml))

        Assert.Equal({"file:p6.xml"}, seen)
        Dim p = App.ActiveProject
        Assert.Equal({"Shell", "Lift roof"}, Names(p))
        Assert.True(p.Tasks.Item(1).Summary)
        Assert.Equal(2, p.Tasks.Item(2).OutlineLevel)
        Assert.Equal(#3/3/2025 8:00#, CDate(p.ProjectStart))
        ' The concrete's 24 m3 (a material's work is its quantity × 60).
        Assert.Equal({"Lift roof/Crane 960", "Lift roof/Concrete 1440"}, Summary(p).Where(Function(s) s.Contains("/")))
        ' The crane works its units over the activity's new duration.
        p.Tasks.Item(2).Duration = 3 * 480
        Assert.Equal({"Lift roof/Crane 1440", "Lift roof/Concrete 1440"}, Summary(p).Where(Function(s) s.Contains("/")))
    End Sub

    ''' <summary>A binary MPP of the real host can't be read: nothing opens and the log says why.</summary>
    <Fact>
    Public Sub OtherFormatImportRefusesBinaryMppAndShowsTheReason()
        OpenExample(dir)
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
        OpenExample(dir)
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
        OpenExample(dir)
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

#End Region
End Class
