namespace SvcStatusing {
    using System;
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class StatusingClient : System.ServiceModel.ClientBase<Statusing>, Statusing {
        
        public StatusingClient() {
        }
        
        public StatusingClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public StatusingClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public StatusingClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public StatusingClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public void SubmitStatusForResource(System.Guid resid, System.Guid[] updateGuids, string comment) {
            base.Channel.SubmitStatusForResource(resid, updateGuids, comment);
        }
        
        public void CreateNewAssignmentWithWork(string sName, System.Guid projGuid, System.Guid taskGuid, System.Guid assnGuid, System.Guid sumTaskGuid, System.DateTime dtStart, System.DateTime dtFinish, double actWork, bool fMilestone, bool fAddToTimesheet, bool fSubmit, string sComment) {
            base.Channel.CreateNewAssignmentWithWork(sName, projGuid, taskGuid, assnGuid, sumTaskGuid, dtStart, dtFinish, actWork, fMilestone, fAddToTimesheet, fSubmit, sComment);
        }
        
        public string ReadTaskDataForAwiopJSON(System.Guid assnUid) {
            return base.Channel.ReadTaskDataForAwiopJSON(assnUid);
        }
        
        public void DeleteStatusingInformationForProject(System.Guid[] projectID, System.DateTime minDate, System.DateTime maxDate) {
            base.Channel.DeleteStatusingInformationForProject(projectID, minDate, maxDate);
        }
        
        public StatusApprovalDataSet ReadStatusApprovalsSubmitted(bool includeTasks) {
            return base.Channel.ReadStatusApprovalsSubmitted(includeTasks);
        }
        
        public StatusApprovalTransactionDetailsDataSet ReadTransactionDetails(System.Guid updateID) {
            return base.Channel.ReadTransactionDetails(updateID);
        }
        
        public StatusApprovalTransactionDetailsDataSet ReadStatusApprovalDetails(System.Guid assignmentID) {
            return base.Channel.ReadStatusApprovalDetails(assignmentID);
        }
        
        public void UpdateStatusApprovals(StatusApprovalDataSet dataSet) {
            base.Channel.UpdateStatusApprovals(dataSet);
        }
        
        public StatusTransactionDataSet QueueApplyStatusApprovals(System.Guid jobID, string comment) {
            return base.Channel.QueueApplyStatusApprovals(jobID, comment);
        }
        
        public StatusApprovalDataSet ReadStatusApprovalsInProcess(System.Guid userID) {
            return base.Channel.ReadStatusApprovalsInProcess(userID);
        }
        
        public void DeleteStatusApprovalHistories(System.Guid[] historyUids) {
            base.Channel.DeleteStatusApprovalHistories(historyUids);
        }
        
        public void UpdateStatus(string changexml) {
            base.Channel.UpdateStatus(changexml);
        }
        
        public void SubmitStatus(System.Guid[] updateGuids, string comment) {
            base.Channel.SubmitStatus(updateGuids, comment);
        }
        
        public int SetAssignmentWorkData(string changeXML) {
            return base.Channel.SetAssignmentWorkData(changeXML);
        }
        
        public void CreateNewAssignment(string sName, System.Guid projGuid, System.Guid taskGuid, System.Guid assnGuid, System.Guid sumTaskGuid, System.DateTime dtStart, System.DateTime dtFinish, bool fAddToTimesheet, bool fSubmit, string sComment) {
            base.Channel.CreateNewAssignment(sName, projGuid, taskGuid, assnGuid, sumTaskGuid, dtStart, dtFinish, fAddToTimesheet, fSubmit, sComment);
        }
        
        public StatusingAssignmentDependenciesDataSet ReadAssignmentDependencies(System.Guid p0) {
            return base.Channel.ReadAssignmentDependencies(p0);
        }
        
        public SummaryTaskPathDataSet ReadSummaryTaskPath(System.Guid p0) {
            return base.Channel.ReadSummaryTaskPath(p0);
        }
        
        public StatusingDataSet ReadStatus(System.Guid assnid, System.DateTime mindate, System.DateTime maxdate) {
            return base.Channel.ReadStatus(assnid, mindate, maxdate);
        }
        
        public StatusingDataSet ReadTeamStatus() {
            return base.Channel.ReadTeamStatus();
        }
        
        public StatusingTimephasedActualsDataSet ReadStatusTimephasedData(System.Guid projid, System.Guid assnid, System.DateTime start, System.DateTime end, long intervalInMinutes) {
            return base.Channel.ReadStatusTimephasedData(projid, assnid, start, end, intervalInMinutes);
        }
        
        public void DelegateAssignments(DelegationDataSet assignmentDataSet, System.DateTime startDate, string comment) {
            base.Channel.DelegateAssignments(assignmentDataSet, startDate, comment);
        }
        
        public void ImportTimesheet(System.Guid periodUID) {
            base.Channel.ImportTimesheet(periodUID);
        }
        
        public void QueueLockDownTasks(System.Guid jobUid, System.Guid projguid, ProjectDataSet delta) {
            base.Channel.QueueLockDownTasks(jobUid, projguid, delta);
        }
        
        public StatusingAssignmentsDataSet ReadAssignments(System.Guid[] assnUIDs) {
            return base.Channel.ReadAssignments(assnUIDs);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        ReadPublishedNoteForTaskResponse Statusing.ReadPublishedNoteForTask(ReadPublishedNoteForTaskRequest request) {
            return base.Channel.ReadPublishedNoteForTask(request);
        }
        
        public byte[] ReadPublishedNoteForTask(System.Guid taskid) {
            ReadPublishedNoteForTaskRequest inValue = new ReadPublishedNoteForTaskRequest();
            inValue.taskid = taskid;
            ReadPublishedNoteForTaskResponse retVal = ((Statusing)(this)).ReadPublishedNoteForTask(inValue);
            return retVal.ReadPublishedNoteForTaskResult;
        }
        
        public AssnHistoryDataSet ReadAssignmentHistory(System.Guid itemid, AssnHistoryItemType itemtype) {
            return base.Channel.ReadAssignmentHistory(itemid, itemtype);
        }
        
        public ScheduleDataSet ReadMySchedule(System.DateTime start, System.DateTime finish) {
            return base.Channel.ReadMySchedule(start, finish);
        }
        
        public DelegationDataSet ReadAssignmentsForDelegation(DelegationFilterType filter, System.Guid filterParameter) {
            return base.Channel.ReadAssignmentsForDelegation(filter, filterParameter);
        }
        
        public ImportTimesheetDataSet ReadImportTimesheetData(System.Guid periodUID) {
            return base.Channel.ReadImportTimesheetData(periodUID);
        }
        
        public int GetNewTaskCount() {
            return base.Channel.GetNewTaskCount();
        }
        
        public StatusingDataSet ReadStatusForResource(System.Guid resid, System.Guid assnid, System.DateTime mindate, System.DateTime maxdate) {
            return base.Channel.ReadStatusForResource(resid, assnid, mindate, maxdate);
        }
    }
}
