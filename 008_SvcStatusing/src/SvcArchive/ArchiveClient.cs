namespace SvcArchive {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class ArchiveClient : System.ServiceModel.ClientBase<Archive>, Archive {
        public ArchiveClient() {
        }
        
        public ArchiveClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public ArchiveClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public ArchiveClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public ArchiveClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }

        public void QueueArchiveProjects() {
            base.Channel.QueueArchiveProjects();
        }

        public System.Guid QueueArchiveProject(System.Guid jobUID, System.Guid projectUID, System.Guid archivedProjectUID, string versionDescription, int retentionPolicy, bool permanentArchive) {
            return base.Channel.QueueArchiveProject(jobUID, projectUID, archivedProjectUID, versionDescription, retentionPolicy, permanentArchive);
        }

        public void QueueRestoreProject(System.Guid jobUID, System.Guid projectUID, System.Guid versionUID) {
            base.Channel.QueueRestoreProject(jobUID, projectUID, versionUID);
        }

        public void QueueDeleteArchivedProject(System.Guid jobUID, System.Guid projectUID, System.Guid archiveUID) {
            base.Channel.QueueDeleteArchivedProject(jobUID, projectUID, archiveUID);
        }

        public ArchivedProjectsDataSet ReadArchivedProjectsList() {
            return base.Channel.ReadArchivedProjectsList();
        }
        
        public ProjectArchiveRetentionDataSet ReadProjectArchiveRetentionSetting() {
            return base.Channel.ReadProjectArchiveRetentionSetting();
        }
        
        public ArchiveScheduleDataSet ReadArchiveSchedule() {
            return base.Channel.ReadArchiveSchedule();
        }
        
        public void UpdateArchiveSchedule(ArchiveScheduleDataSet scheduleDataSet) {
            base.Channel.UpdateArchiveSchedule(scheduleDataSet);
        }

        public void QueueArchiveResources(System.Guid jobUID) {
            base.Channel.QueueArchiveResources(jobUID);
        }

        public void QueueRestoreResources(System.Guid jobUID) {
            base.Channel.QueueRestoreResources(jobUID);
        }

        public void QueueArchiveCustomFields(System.Guid jobUID) {
            base.Channel.QueueArchiveCustomFields(jobUID);
        }

        public void QueueRestoreCustomFields(System.Guid jobUID) {
            base.Channel.QueueRestoreCustomFields(jobUID);
        }

        public void QueueArchiveSystemSettings(System.Guid jobUID) {
            base.Channel.QueueArchiveSystemSettings(jobUID);
        }

        public void QueueRestoreSystemSettings(System.Guid jobUID) {
            base.Channel.QueueRestoreSystemSettings(jobUID);
        }

        public void QueueArchiveCategories(System.Guid jobUID) {
            base.Channel.QueueArchiveCategories(jobUID);
        }

        public void QueueRestoreCategories(System.Guid jobUID) {
            base.Channel.QueueRestoreCategories(jobUID);
        }

        public void QueueArchiveViews(System.Guid jobUID) {
            base.Channel.QueueArchiveViews(jobUID);
        }

        public void QueueRestoreViews(System.Guid jobUID) {
            base.Channel.QueueRestoreViews(jobUID);
        }

        public void QueueArchiveGlobalProject(System.Guid jobUID) {
            base.Channel.QueueArchiveGlobalProject(jobUID);
        }

        public void QueueRestoreGlobalProject(System.Guid jobUID) {
            base.Channel.QueueRestoreGlobalProject(jobUID);
        }
        
        public void QueueScheduleArchives(ArchiveOpcode opCode) {
            base.Channel.QueueScheduleArchives(opCode);
        }
    }
}
