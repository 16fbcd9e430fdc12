Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Jobs that rest on the host program and the outside libraries as the add-in reaches them: task
''' links through the MPXJ formats.
''' </summary>
Public Class HostProgramTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "HostProgramTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>An export and its re-import keep every link with its type.</summary>
    <Theory>
    <InlineData("EXP_MPX", "links.mpx")>
    <InlineData("EXP_MSPDI", "links.xml")>
    Public Sub ExportedLinksReadBackWithTheirTypes(command As String, fileName As String)
        OpenExample(dir)
        App.ActiveProject.Tasks(4).LinkPredecessors(App.ActiveProject.Tasks(2), MSProject.PjTaskLinkType.pjFinishToFinish)
        App.FileSave()
        Dim expected = Links(App.ActiveProject)
        Dim target = Path.Combine(dir, fileName)

        Run(command, Sub(f) ChooseFile(f, target))
        Run("IMP_OTHERS", Sub(f) ChooseFile(f, target))

        Assert.Equal(2, App.Projects.Count)
        Assert.Equal({"Concrete footings<Excavation pjFinishToStart", "Steel frame<Concrete footings pjFinishToStart", "Steel frame<Excavation pjFinishToFinish"}, expected)
        Assert.Equal(expected, Links(App.ActiveProject))
    End Sub

    ''' <summary>A Primavera file's relationships become links of the type they name.</summary>
    <Fact>
    Public Sub PrimaveraFileImportLinksActivitiesAsItsRelationshipsSay()
        OpenExample(dir)
        Dim pmxml = Path.Combine(dir, "p6.xml")
        File.WriteAllText(pmxml,
            "<APIBusinessObjects xmlns=""http://xmlns.oracle.com/Primavera/P6/V8.3/API/BusinessObjects""><Project><Name>Depot</Name>" &
            "<Activity><ObjectId>100</ObjectId><Id>A100</Id><Name>Pour slab</Name></Activity>" &
            "<Activity><ObjectId>101</ObjectId><Id>A101</Id><Name>Cure slab</Name></Activity>" &
            "<Activity><ObjectId>102</ObjectId><Id>A102</Id><Name>Erect walls</Name></Activity>" &
            "<Relationship><PredecessorActivityObjectId>100</PredecessorActivityObjectId><SuccessorActivityObjectId>101</SuccessorActivityObjectId><Type>Finish to Finish</Type><Lag>8</Lag></Relationship>" &
            "<Relationship><PredecessorActivityObjectId>101</PredecessorActivityObjectId><SuccessorActivityObjectId>102</SuccessorActivityObjectId><Type>Finish to Start</Type><Lag>0</Lag></Relationship>" &
            "</Project></APIBusinessObjects>")

        Run("IMP_PRIMAVERA_FILE", Sub(f) ChooseFile(f, pmxml))

        Assert.Equal({"Cure slab<Pour slab pjFinishToFinish", "Erect walls<Cure slab pjFinishToStart"}, Links(App.ActiveProject))
    End Sub

#Region "Helpers"
    ''' <summary>Each link as successor&lt;predecessor and type.</summary>
    Private Shared Function Links(p As MSProject.Project) As String()
        Return p.Tasks.Cast(Of MSProject.Task)().SelectMany(Function(t) t.TaskDependencies.Cast(Of MSProject.TaskDependency)().
            Select(Function(d) CStr(t.Name) & "<" & CStr(d.From.Name) & " " & d.Type.ToString())).OrderBy(Function(s) s).ToArray()
    End Function
#End Region
End Class
