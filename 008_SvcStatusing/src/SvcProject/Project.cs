namespace SvcProject {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", ConfigurationName="SvcProject.Project")]
    public interface Project {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpdateProjectImpacts", ReplyAction="*")]
        void QueueUpdateProjectImpacts(System.Guid jobUid, System.Guid sessionUid, ProjectImpactDataSet projectImpactDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/CreateWssListSyncedProject", ReplyAction="*")]
        System.Guid CreateWssListSyncedProject(SyncDataSet syncDataSet, string projectName);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/SyncProjectWithWss", ReplyAction="*")]
        void SyncProjectWithWss(System.Guid syncEntityUid, SyncEntityUidType syncEntityUidType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectSyncSettings", ReplyAction="*")]
        SyncDataSet ReadProjectSyncSettings(System.Guid[] syncEntityUids, SyncEntityUidType syncEntityUidType, bool includeMappingData);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/UpdateProjectSyncSettings", ReplyAction="*")]
        void UpdateProjectSyncSettings(SyncDataSet syncDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectSyncErrorInfo", ReplyAction="*")]
        SyncErrorsDataSet ReadProjectSyncErrorInfo(System.Guid wssListUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadServerTimelineData", ReplyAction="*")]
        string ReadServerTimelineData(System.Guid timelineType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/UpdateServerTimelineData", ReplyAction="*")]
        void UpdateServerTimelineData(System.Guid timelineType, string tlData);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueImportTaskLists", ReplyAction="*")]
        QueueImportTaskListsResponse QueueImportTaskLists(QueueImportTaskListsRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpdateProject2", ReplyAction="*")]
        void QueueUpdateProject2(System.Guid jobUid, System.Guid sessionUid, ProjectDataSet dataset, bool validateOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpdateVisibilityMode", ReplyAction="*")]
        void QueueUpdateVisibilityMode(System.Guid jobUid, System.Guid projectUid, ProjectDataSet dataset);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/CheckOutProject", ReplyAction="*")]
        void CheckOutProject(System.Guid projectUid, System.Guid sessionUid, string sessionDescription);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCheckInProject", ReplyAction="*")]
        void QueueCheckInProject(System.Guid jobUid, System.Guid projectUid, bool force, System.Guid sessionUid, string sessionDescription);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCreateProject", ReplyAction="*")]
        void QueueCreateProject(System.Guid jobUid, ProjectDataSet dataset, bool validateOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCreateProjectAndCheckOut", ReplyAction="*")]
        void QueueCreateProjectAndCheckOut(System.Guid jobUid, System.Guid sessionUid, string sessionDescription, ProjectDataSet dataset, bool validateOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueAddToProject", ReplyAction="*")]
        void QueueAddToProject(System.Guid jobUid, System.Guid sessionUid, ProjectDataSet dataset, bool validateOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/CreateProjectFromTemplate", ReplyAction="*")]
        System.Guid CreateProjectFromTemplate(System.Guid templateUid, string projectName);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueDeleteProjects", ReplyAction="*")]
        void QueueDeleteProjects(System.Guid jobUid, bool deleteWSS, System.Guid[] projectUids, bool deleteBoth);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueRenameProject", ReplyAction="*")]
        void QueueRenameProject(System.Guid jobUid, System.Guid sessionUid, System.Guid projectUid, string name);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProject", ReplyAction="*")]
        ProjectDataSet ReadProject(System.Guid projectUid, DataStoreEnum dataStore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectEntities", ReplyAction="*")]
        ProjectDataSet ReadProjectEntities(System.Guid projectUid, int ProjectEntityType, DataStoreEnum dataStore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpdateProject", ReplyAction="*")]
        void QueueUpdateProject(System.Guid jobUid, System.Guid sessionUid, ProjectDataSet dataset, bool validateOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueDeleteFromProject", ReplyAction="*")]
        void QueueDeleteFromProject(System.Guid jobUid, System.Guid sessionUid, System.Guid projectUid, System.Guid[] projectEntityUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectTeam", ReplyAction="*")]
        ProjectTeamDataSet ReadProjectTeam(System.Guid projectUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpdateProjectTeam", ReplyAction="*")]
        void QueueUpdateProjectTeam(System.Guid JobUid, System.Guid sessionUid, System.Guid projectUid, ProjectTeamDataSet dataset);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadSchedulingContext", ReplyAction="*")]
        ProjectContextDataSet ReadSchedulingContext(System.Guid[] projectUids, System.Guid[] resourceUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/GetProjectNameFromProjectUid", ReplyAction="*")]
        string GetProjectNameFromProjectUid(System.Guid projectUid, DataStoreEnum dataStore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadServerListSeparator", ReplyAction="*")]
        char ReadServerListSeparator();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectStatus", ReplyAction="*")]
        ProjectDataSet ReadProjectStatus(System.Guid projGuid, DataStoreEnum dataStore, string projName, int projType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueuePublish", ReplyAction="*")]
        ProjectRelationsDataSet QueuePublish(System.Guid jobUid, System.Guid projectUid, bool fullPublish, string WssURL);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueuePublishSummary", ReplyAction="*")]
        ProjectRelationsDataSet QueuePublishSummary(System.Guid jobUid, System.Guid projectUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpgradeProject", ReplyAction="*")]
        void QueueUpgradeProject(System.Guid projectUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCreateProposalProjectAndCheckout", ReplyAction="*")]
        void QueueCreateProposalProjectAndCheckout(System.Guid jobUid, System.Guid sessionUid, string sessionDescription, ProjectDataSet projDS, bool validateOnly, bool publishProject);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/CreateOperationsWorkFromWssList", ReplyAction="*")]
        System.Guid CreateOperationsWorkFromWssList(System.Guid sessionUid, string listDataXml, string priorityMappingsXml, string projectName, string projectDescription, string titleFieldName, string startDateFieldName, string finishDateFieldName, string taskPriorityFieldName, string percentCompleteFieldName, string resourceFieldName, bool includeWorkflow);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/UpdateProjectWorkspaceAddress", ReplyAction="*")]
        void UpdateProjectWorkspaceAddress(System.Guid projectUid, string newWebName, System.Guid newWSSServerUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectList", ReplyAction="*")]
        ProjectDataSet ReadProjectList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectListByDepartment", ReplyAction="*")]
        ReadProjectListByDepartmentResponse ReadProjectListByDepartment(ReadProjectListByDepartmentRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/QueueSynchronizeProjectWorkspace", ReplyAction="*")]
        void QueueSynchronizeProjectWorkspace(System.Guid jobUid, System.Guid projectUid, bool forceFullSync);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectImpacts", ReplyAction="*")]
        ProjectImpactDataSet ReadProjectImpacts(System.Guid projectUid, DataStoreEnum store);
    }
}
