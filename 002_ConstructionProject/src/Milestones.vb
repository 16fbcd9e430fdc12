Imports Microsoft.Office.Interop

''' <summary>
''' Milestones shared between a master project and its subprojects, kept in the database (schema
''' ml) by project code. A subproject takes the milestones the master expects from it; the master
''' takes back the dates its subprojects reached.
''' </summary>
Friend Class Milestones
    Inherits TPModule

    ''' <summary>The instance Connect registers; UltraRibbon's synchronisation uses it.</summary>
    Friend Shared Inst As Milestones

    Public Sub New()
        Inst = Me
    End Sub

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Milestones"
        End Get
    End Property

    Public Overrides Function Init() As Boolean
        Return True
    End Function

    Private Shared Function FindTask(pj As MSProject.Project, uniqueId As Integer) As MSProject.Task
        For Each t As MSProject.Task In pj.Tasks
            If t IsNot Nothing AndAlso t.UniqueID = uniqueId Then Return t
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Brings into the subproject the milestones the master project expects from it: a milestone
    ''' already linked (by task unique id) gets the master's deadline, a new one is added as a
    ''' milestone task. Does nothing for a plan without a code.
    ''' </summary>
    Friend Sub LinkToSubproject(pj As MSProject.Project)
        If pj Is Nothing Then Exit Sub
        Dim code As String = New ProjectProperties(pj).Code
        If String.IsNullOrEmpty(code) Then Exit Sub

        Dim adapter As New dsMilestonesTableAdapters.Milestone_GetBySubprojectCodeTableAdapter With {.Connection = UltraXLS.CommonMisc.db}
        For Each row As dsMilestones.Milestone_GetBySubprojectCodeRow In adapter.GetData(code)
            Dim t As MSProject.Task = Nothing
            If Not row.IsTaskUniqueIdNull Then t = FindTask(pj, row.TaskUniqueId)
            If t Is Nothing Then
                t = pj.Tasks.Add(row.Name)
                t.Milestone = True
            End If
            If Not row.IsDeadlineNull Then t.Deadline = row.Deadline
        Next
    End Sub

    ''' <summary>
    ''' Writes into the master project the state of its subprojects' milestones: the deadline and,
    ''' once reached, the actual finish of each linked task. Does nothing for a plan without a code.
    ''' </summary>
    Friend Sub UpdateMasterProject(pj As MSProject.Project)
        If pj Is Nothing Then Exit Sub
        Dim code As String = New ProjectProperties(pj).Code
        If String.IsNullOrEmpty(code) Then Exit Sub

        Dim adapter As New dsMilestonesTableAdapters.Milestone_GetByMasterProjCodeTableAdapter With {.Connection = UltraXLS.CommonMisc.db}
        For Each row As dsMilestones.Milestone_GetByMasterProjCodeRow In adapter.GetData(code)
            If row.IsTaskUniqueIdNull Then Continue For
            Dim t As MSProject.Task = FindTask(pj, row.TaskUniqueId)
            If t Is Nothing Then Continue For
            If Not row.IsDeadlineNull Then t.Deadline = row.Deadline
            If Not row.IsActualFinishNull Then t.ActualFinish = row.ActualFinish
        Next
    End Sub
End Class
