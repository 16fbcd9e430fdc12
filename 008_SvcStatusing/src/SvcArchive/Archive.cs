namespace SvcArchive {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Archive/", ConfigurationName="SvcArchive.Archive")]
    public interface Archive {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveProjects", ReplyAction="*")]
        void QueueArchiveProjects();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveProject", ReplyAction="*")]
        System.Guid QueueArchiveProject(System.Guid jobUID, System.Guid projectUID, System.Guid archivedProjectUID, string versionDescription, int retentionPolicy, bool permanentArchive);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueRestoreProject", ReplyAction="*")]
        void QueueRestoreProject(System.Guid jobUID, System.Guid projectUID, System.Guid versionUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueDeleteArchivedProject", ReplyAction="*")]
        void QueueDeleteArchivedProject(System.Guid jobUID, System.Guid projectUID, System.Guid archiveUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/ReadArchivedProjectsList", ReplyAction="*")]
        ArchivedProjectsDataSet ReadArchivedProjectsList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/ReadProjectArchiveRetentionSetting", ReplyAction="*")]
        ProjectArchiveRetentionDataSet ReadProjectArchiveRetentionSetting();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/ReadArchiveSchedule", ReplyAction="*")]
        ArchiveScheduleDataSet ReadArchiveSchedule();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/UpdateArchiveSchedule", ReplyAction="*")]
        void UpdateArchiveSchedule(ArchiveScheduleDataSet scheduleDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveResources", ReplyAction="*")]
        void QueueArchiveResources(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueRestoreResources", ReplyAction="*")]
        void QueueRestoreResources(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveCustomFields", ReplyAction="*")]
        void QueueArchiveCustomFields(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueRestoreCustomFields", ReplyAction="*")]
        void QueueRestoreCustomFields(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveSystemSettings", ReplyAction="*")]
        void QueueArchiveSystemSettings(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueRestoreSystemSettings", ReplyAction="*")]
        void QueueRestoreSystemSettings(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveCategories", ReplyAction="*")]
        void QueueArchiveCategories(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueRestoreCategories", ReplyAction="*")]
        void QueueRestoreCategories(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveViews", ReplyAction="*")]
        void QueueArchiveViews(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueRestoreViews", ReplyAction="*")]
        void QueueRestoreViews(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueArchiveGlobalProject", ReplyAction="*")]
        void QueueArchiveGlobalProject(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueRestoreGlobalProject", ReplyAction="*")]
        void QueueRestoreGlobalProject(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Archive/QueueScheduleArchives", ReplyAction="*")]
        void QueueScheduleArchives(ArchiveOpcode opCode);
    }
}
