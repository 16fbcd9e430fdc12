namespace SvcQueueSystem {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public partial class QueueSystemClient : System.ServiceModel.ClientBase<QueueSystem>, QueueSystem {

        public QueueSystemClient() {
        }
        
        public QueueSystemClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public QueueSystemClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public QueueSystemClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public QueueSystemClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public void CancelJob(System.Guid jobUID, bool cancelCorrelationJobs, bool cancelSendIncompleteJobs) {
            base.Channel.CancelJob(jobUID, cancelCorrelationJobs, cancelSendIncompleteJobs);
        }
        
        public void CancelJobSimple(System.Guid jobUID) {
            base.Channel.CancelJobSimple(jobUID);
        }
        
        public void CancelCorrelation(System.Guid correlationUID, bool cancelSendIncompleteJobs) {
            base.Channel.CancelCorrelation(correlationUID, cancelSendIncompleteJobs);
        }
        
        public JobState GetJobCompletionState(out string errorString, System.Guid jobUID) {
            return base.Channel.GetJobCompletionState(out errorString, jobUID);
        }
        
        public void UnblockCorrelation(System.Guid correlationGUID) {
            base.Channel.UnblockCorrelation(correlationGUID);
        }
        
        public void RetryJob(System.Guid JobGUID) {
            base.Channel.RetryJob(JobGUID);
        }
        
        public void RetryCorrelation(System.Guid correlationGUID) {
            base.Channel.RetryCorrelation(correlationGUID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        QueuePurgeArchivedJobsResponse QueueSystem.QueuePurgeArchivedJobs(QueuePurgeArchivedJobsRequest request) {
            return base.Channel.QueuePurgeArchivedJobs(request);
        }
        
        public void QueuePurgeArchivedJobs(System.Guid jobUid, QueueID queueId, System.Nullable<System.Guid> correlationUID, System.Nullable<QueueMsgType> messageType, System.Nullable<int> hoursHistory) {
            QueuePurgeArchivedJobsRequest inValue = new QueuePurgeArchivedJobsRequest();
            inValue.jobUid = jobUid;
            inValue.queueId = queueId;
            inValue.correlationUID = correlationUID;
            inValue.messageType = messageType;
            inValue.hoursHistory = hoursHistory;
            QueuePurgeArchivedJobsResponse retVal = ((QueueSystem)(this)).QueuePurgeArchivedJobs(inValue);
        }
        
        public int GetProposedJobWaitTime(System.Guid correlationUID, QueueMsgType messageType) {
            return base.Channel.GetProposedJobWaitTime(correlationUID, messageType);
        }
        
        public int GetJobGroupWaitTime(System.Guid trackingID, QueueMsgType messageType) {
            return base.Channel.GetJobGroupWaitTime(trackingID, messageType);
        }
        
        public int GetJobGroupWaitTimeSimple(System.Guid trackingID) {
            return base.Channel.GetJobGroupWaitTimeSimple(trackingID);
        }
        
        public int GetJobWaitTime(System.Guid jobID) {
            return base.Channel.GetJobWaitTime(jobID);
        }
        
        public QueueStatusDataSet ReadAllJobStatusSimple(System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder) {
            return base.Channel.ReadAllJobStatusSimple(fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder);
        }
        
        public QueueStatusDataSet ReadAllJobStatus(JobState[] jobStates, QueueMsgType[] messageTypes, System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder) {
            return base.Channel.ReadAllJobStatus(jobStates, messageTypes, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder);
        }
        
        public QueueStatusDataSet ReadProjectJobStatus(System.Guid[] projectGUIDs, QueueMsgType[] messageTypes, JobState[] JobCompletionStates, System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder) {
            return base.Channel.ReadProjectJobStatus(projectGUIDs, messageTypes, JobCompletionStates, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder);
        }
        
        public QueueStatusDataSet ReadMyJobStatus(QueueMsgType[] messageTypes, JobState[] JobCompletionState, System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder) {
            return base.Channel.ReadMyJobStatus(messageTypes, JobCompletionState, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder);
        }
        
        public int GetMyJobCount(QueueMsgType[] messageTypes, JobState[] JobCompletionState, System.DateTime fromDate, System.DateTime toDate, int maxRows) {
            return base.Channel.GetMyJobCount(messageTypes, JobCompletionState, fromDate, toDate, maxRows);
        }
        
        public QueueStatusDataSet ReadJobStatus(QueueStatusRequestDataSet qsrDS, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder) {
            return base.Channel.ReadJobStatus(qsrDS, includeWaitTime, sortColumn, sortOrder);
        }
        
        public QueueStatusDataSet ReadJobStatusSimple(System.Guid[] jobUIDs, bool includeWaitTime) {
            return base.Channel.ReadJobStatusSimple(jobUIDs, includeWaitTime);
        }
        
        public int GetJobCount(System.Guid[] CorrelationGUIDs, JobState[] jobStates, QueueMsgType[] messageTypes) {
            return base.Channel.GetJobCount(CorrelationGUIDs, jobStates, messageTypes);
        }
        
        public string ReadQueueConfiguration(QueueID queueId) {
            return base.Channel.ReadQueueConfiguration(queueId);
        }
        
        public void SetQueueConfiguration(QueueID queueId, string name, string value) {
            base.Channel.SetQueueConfiguration(queueId, name, value);
        }
        
        public void PurgeQueueStatistics(QueueMsgType[] messageTypes) {
            base.Channel.PurgeQueueStatistics(messageTypes);
        }
        
        public void CancelJobAndCorrelation(System.Guid jobUID, bool cancelSendIncompleteJobs) {
            base.Channel.CancelJobAndCorrelation(jobUID, cancelSendIncompleteJobs);
        }
    }
}
