namespace SvcStatusing {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Statusing/", ConfigurationName="SvcStatusing.Statusing")]
    public interface Statusing {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/SubmitStatusForResource", ReplyAction="*")]
        void SubmitStatusForResource(System.Guid resid, System.Guid[] updateGuids, string comment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/CreateNewAssignmentWithWork", ReplyAction="*")]
        void CreateNewAssignmentWithWork(string sName, System.Guid projGuid, System.Guid taskGuid, System.Guid assnGuid, System.Guid sumTaskGuid, System.DateTime dtStart, System.DateTime dtFinish, double actWork, bool fMilestone, bool fAddToTimesheet, bool fSubmit, string sComment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadTaskDataForAwiopJSON", ReplyAction="*")]
        string ReadTaskDataForAwiopJSON(System.Guid assnUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/DeleteStatusingInformationForProject", ReplyAction="*")]
        void DeleteStatusingInformationForProject(System.Guid[] projectID, System.DateTime minDate, System.DateTime maxDate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadStatusApprovalsSubmitted", ReplyAction="*")]
        StatusApprovalDataSet ReadStatusApprovalsSubmitted(bool includeTasks);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadTransactionDetails", ReplyAction="*")]
        StatusApprovalTransactionDetailsDataSet ReadTransactionDetails(System.Guid updateID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadStatusApprovalDetails", ReplyAction="*")]
        StatusApprovalTransactionDetailsDataSet ReadStatusApprovalDetails(System.Guid assignmentID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/UpdateStatusApprovals", ReplyAction="*")]
        void UpdateStatusApprovals(StatusApprovalDataSet dataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/QueueApplyStatusApprovals", ReplyAction="*")]
        StatusTransactionDataSet QueueApplyStatusApprovals(System.Guid jobID, string comment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadStatusApprovalsInProcess", ReplyAction="*")]
        StatusApprovalDataSet ReadStatusApprovalsInProcess(System.Guid userID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/DeleteStatusApprovalHistories", ReplyAction="*")]
        void DeleteStatusApprovalHistories(System.Guid[] historyUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/UpdateStatus", ReplyAction="*")]
        void UpdateStatus(string changexml);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/SubmitStatus", ReplyAction="*")]
        void SubmitStatus(System.Guid[] updateGuids, string comment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/SetAssignmentWorkData", ReplyAction="*")]
        int SetAssignmentWorkData(string changeXML);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/CreateNewAssignment", ReplyAction="*")]
        void CreateNewAssignment(string sName, System.Guid projGuid, System.Guid taskGuid, System.Guid assnGuid, System.Guid sumTaskGuid, System.DateTime dtStart, System.DateTime dtFinish, bool fAddToTimesheet, bool fSubmit, string sComment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadAssignmentDependencies", ReplyAction="*")]
        StatusingAssignmentDependenciesDataSet ReadAssignmentDependencies(System.Guid p0);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadSummaryTaskPath", ReplyAction="*")]
        SummaryTaskPathDataSet ReadSummaryTaskPath(System.Guid p0);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadStatus", ReplyAction="*")]
        StatusingDataSet ReadStatus(System.Guid assnid, System.DateTime mindate, System.DateTime maxdate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadTeamStatus", ReplyAction="*")]
        StatusingDataSet ReadTeamStatus();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadStatusTimephasedData", ReplyAction="*")]
        StatusingTimephasedActualsDataSet ReadStatusTimephasedData(System.Guid projid, System.Guid assnid, System.DateTime start, System.DateTime end, long intervalInMinutes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/DelegateAssignments", ReplyAction="*")]
        void DelegateAssignments(DelegationDataSet assignmentDataSet, System.DateTime startDate, string comment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ImportTimesheet", ReplyAction="*")]
        void ImportTimesheet(System.Guid periodUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/QueueLockDownTasks", ReplyAction="*")]
        void QueueLockDownTasks(System.Guid jobUid, System.Guid projguid, ProjectDataSet delta);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadAssignments", ReplyAction="*")]
        StatusingAssignmentsDataSet ReadAssignments(System.Guid[] assnUIDs);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadPublishedNoteForTask", ReplyAction="*")]
        ReadPublishedNoteForTaskResponse ReadPublishedNoteForTask(ReadPublishedNoteForTaskRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadAssignmentHistory", ReplyAction="*")]
        AssnHistoryDataSet ReadAssignmentHistory(System.Guid itemid, AssnHistoryItemType itemtype);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadMySchedule", ReplyAction="*")]
        ScheduleDataSet ReadMySchedule(System.DateTime start, System.DateTime finish);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadAssignmentsForDelegation", ReplyAction="*")]
        DelegationDataSet ReadAssignmentsForDelegation(DelegationFilterType filter, System.Guid filterParameter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadImportTimesheetData", ReplyAction="*")]
        ImportTimesheetDataSet ReadImportTimesheetData(System.Guid periodUID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/GetNewTaskCount", ReplyAction="*")]
        int GetNewTaskCount();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Statusing/ReadStatusForResource", ReplyAction="*")]
        StatusingDataSet ReadStatusForResource(System.Guid resid, System.Guid assnid, System.DateTime mindate, System.DateTime maxdate);
    }
}
