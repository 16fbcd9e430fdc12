namespace SvcQueueSystem {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ConfigurationName="SvcQueueSystem.QueueSystem")]
    public interface QueueSystem {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/CancelJob", ReplyAction="*")]
        void CancelJob(System.Guid jobUID, bool cancelCorrelationJobs, bool cancelSendIncompleteJobs);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/CancelJobSimple", ReplyAction="*")]
        void CancelJobSimple(System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/CancelCorrelation", ReplyAction="*")]
        void CancelCorrelation(System.Guid correlationUID, bool cancelSendIncompleteJobs);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobCompletionState", ReplyAction="*")]
        JobState GetJobCompletionState(out string errorString, System.Guid jobUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/UnblockCorrelation", ReplyAction="*")]
        void UnblockCorrelation(System.Guid correlationGUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/RetryJob", ReplyAction="*")]
        void RetryJob(System.Guid JobGUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/RetryCorrelation", ReplyAction="*")]
        void RetryCorrelation(System.Guid correlationGUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/QueuePurgeArchivedJobs", ReplyAction="*")]
        QueuePurgeArchivedJobsResponse QueuePurgeArchivedJobs(QueuePurgeArchivedJobsRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetProposedJobWaitTime", ReplyAction="*")]
        int GetProposedJobWaitTime(System.Guid correlationUID, QueueMsgType messageType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobGroupWaitTime", ReplyAction="*")]
        int GetJobGroupWaitTime(System.Guid trackingID, QueueMsgType messageType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobGroupWaitTimeSimple", ReplyAction="*")]
        int GetJobGroupWaitTimeSimple(System.Guid trackingID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobWaitTime", ReplyAction="*")]
        int GetJobWaitTime(System.Guid jobID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadAllJobStatusSimple", ReplyAction="*")]
        QueueStatusDataSet ReadAllJobStatusSimple(System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadAllJobStatus", ReplyAction="*")]
        QueueStatusDataSet ReadAllJobStatus(JobState[] jobStates, QueueMsgType[] messageTypes, System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadProjectJobStatus", ReplyAction="*")]
        QueueStatusDataSet ReadProjectJobStatus(System.Guid[] projectGUIDs, QueueMsgType[] messageTypes, JobState[] JobCompletionStates, System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadMyJobStatus", ReplyAction="*")]
        QueueStatusDataSet ReadMyJobStatus(QueueMsgType[] messageTypes, JobState[] JobCompletionState, System.DateTime fromDate, System.DateTime toDate, int maxRows, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetMyJobCount", ReplyAction="*")]
        int GetMyJobCount(QueueMsgType[] messageTypes, JobState[] JobCompletionState, System.DateTime fromDate, System.DateTime toDate, int maxRows);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadJobStatus", ReplyAction="*")]
        QueueStatusDataSet ReadJobStatus(QueueStatusRequestDataSet qsrDS, bool includeWaitTime, SortColumn sortColumn, SortOrder sortOrder);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadJobStatusSimple", ReplyAction="*")]
        QueueStatusDataSet ReadJobStatusSimple(System.Guid[] jobUIDs, bool includeWaitTime);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobCount", ReplyAction="*")]
        int GetJobCount(System.Guid[] CorrelationGUIDs, JobState[] jobStates, QueueMsgType[] messageTypes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadQueueConfiguration", ReplyAction="*")]
        string ReadQueueConfiguration(QueueID queueId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/SetQueueConfiguration", ReplyAction="*")]
        void SetQueueConfiguration(QueueID queueId, string name, string value);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/PurgeQueueStatistics", ReplyAction="*")]
        void PurgeQueueStatistics(QueueMsgType[] messageTypes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/CancelJobAndCorrelation", ReplyAction="*")]
        void CancelJobAndCorrelation(System.Guid jobUID, bool cancelSendIncompleteJobs);
    }
}
