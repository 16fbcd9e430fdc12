Imports psiinterop
Imports psiinterop.ProjectWS

''' <summary>
''' The client addresses and the Project helpers of PSI; server replies come from SoapReplies.
''' </summary>
<Collection("PSI")>
Public Class PSITests
    Private Const ProjectNs As String = "http://schemas.microsoft.com/office/project/server/webservices/Project/"

    Public Sub New()
        SoapReplies.Reset()
        PSI.PROJECT_SERVER_URI = SoapReplies.BaseUri
    End Sub

    <Fact>
    Public Sub ClientsFollowAServerChange()
        Dim admin = PSI.AdminSvc
        Dim login = PSI.LoginSvc
        Dim project = PSI.ProjectSvc
        Assert.Equal(SoapReplies.BaseUri & "/_vti_bin/psi/Admin.asmx", admin.Url)
        Assert.Equal(SoapReplies.BaseUri & "/_vti_bin/psi/queuesystem.asmx", PSI.QueueSvc.Url)

        PSI.PROJECT_SERVER_URI = "psitest://other/pwa"
        Assert.Same(admin, PSI.AdminSvc)
        Assert.Equal("psitest://other/pwa/_vti_bin/psi/Admin.asmx", PSI.AdminSvc.Url)
        Assert.Equal("psitest://other/pwa/_vti_bin/psi/resource.asmx", PSI.ResourceSvc.Url)
        Assert.Equal("psitest://other/pwa/_vti_bin/psi/project.asmx", PSI.ProjectSvc.Url)
        Assert.NotSame(login, PSI.LoginSvc)
        Assert.Equal("psitest://other/pwa/_vti_bin/psi/LoginWindows.asmx", PSI.LoginSvc.Url)
    End Sub

    Private Function ProjectSet(ParamArray names() As String) As ProjectDataSet
        Dim ds As New ProjectDataSet()
        For Each name In names
            Dim row = ds.Project.NewProjectRow()
            row.PROJ_UID = Guid.NewGuid()
            row.PROJ_NAME = name
            ds.Project.AddProjectRow(row)
        Next
        Return ds
    End Function

    <Fact>
    Public Sub ReadProjectStatusMergesEveryReadOfTheRequestedStore()
        SoapReplies.AddDataSet(ProjectNs, "ReadProjectStatus", ProjectSet("published"))
        SoapReplies.AddDataSet(ProjectNs, "ReadProjectStatus", ProjectSet("published A"))
        SoapReplies.AddDataSet(ProjectNs, "ReadProjectStatus", ProjectSet("published B"))
        Dim ds = PSI.Project.ReadProjectStatus(Guid.NewGuid(), DataStoreEnum.PublishedStore)
        Assert.Equal({"published", "published A", "published B"}, ds.Project.Rows.Cast(Of ProjectDataSet.ProjectRow)().Select(Function(r) r.PROJ_NAME).ToArray())
        Assert.Equal(3, SoapReplies.Calls.Count)
        Assert.All(SoapReplies.Requests, Sub(r) Assert.Contains("<dataStore>PublishedStore</dataStore>", r))
    End Sub

    <Fact>
    Public Sub PublishedIgnoresOnlyTheNotInPublishedStoreFault()
        Dim uid = Guid.NewGuid()
        Dim found = ProjectSet("p")
        found.Project(0).PROJ_UID = uid
        SoapReplies.AddDataSet(ProjectNs, "ReadProjectEntities", found)
        Assert.True(PSI.Project.Published(uid))

        SoapReplies.AddDataSet(ProjectNs, "ReadProjectEntities", ProjectSet("other"))
        Assert.False(PSI.Project.Published(uid))

        SoapReplies.AddFault("ReadProjectEntities", 1000)
        Assert.False(PSI.Project.Published(uid))

        SoapReplies.AddFault("ReadProjectEntities", 1030)
        Assert.Throws(Of Web.Services.Protocols.SoapException)(Function() PSI.Project.Published(uid))

        SoapReplies.AddFault("ReadProjectEntities")
        Assert.Throws(Of Web.Services.Protocols.SoapException)(Function() PSI.Project.Published(uid))
    End Sub
End Class
