namespace SvcWorkflow {
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
        public class WorkflowClient : System.ServiceModel.ClientBase<Workflow>, Workflow {
            
            public WorkflowClient() {
            }
            
            public WorkflowClient(string endpointConfigurationName) : 
                    base(endpointConfigurationName) {
            }
            
            public WorkflowClient(string endpointConfigurationName, string remoteAddress) : 
                    base(endpointConfigurationName, remoteAddress) {
            }
            
            public WorkflowClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                    base(endpointConfigurationName, remoteAddress) {
            }
            
            public WorkflowClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                    base(binding, remoteAddress) {
            }
            
            public WorkflowDataSet ReadWorkflowPhaseList() {
                return base.Channel.ReadWorkflowPhaseList();
            }
            
            public WorkflowDataSet ReadWorkflowPhase(System.Guid workflowPhaseUid) {
                return base.Channel.ReadWorkflowPhase(workflowPhaseUid);
            }
            
            public void CreateWorkflowPhase(WorkflowDataSet workflowDS) {
                base.Channel.CreateWorkflowPhase(workflowDS);
            }
            
            public WorkflowDataSet UpdateWorkflowPhase(WorkflowDataSet workflowDS) {
                return base.Channel.UpdateWorkflowPhase(workflowDS);
            }
            
            public void DeleteWorkflowPhases(System.Guid[] workflowPhaseUid) {
                base.Channel.DeleteWorkflowPhases(workflowPhaseUid);
            }
            
            public WorkflowDataSet ReadWorkflowStageList() {
                return base.Channel.ReadWorkflowStageList();
            }
            
            public WorkflowDataSet ReadWorkflowStage(System.Guid workflowStageUid) {
                return base.Channel.ReadWorkflowStage(workflowStageUid);
            }
            
            public void CreateWorkflowStage(WorkflowDataSet workflowDS) {
                base.Channel.CreateWorkflowStage(workflowDS);
            }
            
            public WorkflowDataSet UpdateWorkflowStage(WorkflowDataSet workflowDS) {
                return base.Channel.UpdateWorkflowStage(workflowDS);
            }
            
            public void DeleteWorkflowStages(System.Guid[] workflowStageUid) {
                base.Channel.DeleteWorkflowStages(workflowStageUid);
            }
            
            public void RunProjectWorkflow(System.Guid projectUid) {
                base.Channel.RunProjectWorkflow(projectUid);
            }
            
            public WorkflowDataSet ReadWorkflows() {
                return base.Channel.ReadWorkflows();
            }
            
            public WorkflowDataSet ReadWorkflowStatus(System.Guid projUid, bool readAllStagesAndPhases) {
                return base.Channel.ReadWorkflowStatus(projUid, readAllStagesAndPhases);
            }
            
            public ResourceDataSet ReadWorkflowProxyUser() {
                return base.Channel.ReadWorkflowProxyUser();
            }
            
            public void UpdateWorkflowProxyUser(System.Guid resUid) {
                base.Channel.UpdateWorkflowProxyUser(resUid);
            }
            
            public WorkflowDataSet ReadEnterpriseProjectTypeList() {
                return base.Channel.ReadEnterpriseProjectTypeList();
            }
            
            [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
            ReadEnterpriseProjectTypeListByDepartmentResponse Workflow.ReadEnterpriseProjectTypeListByDepartment(ReadEnterpriseProjectTypeListByDepartmentRequest request) {
                return base.Channel.ReadEnterpriseProjectTypeListByDepartment(request);
            }
            
            public WorkflowDataSet ReadEnterpriseProjectTypeListByDepartment(System.Nullable<System.Guid> departmentUid) {
                ReadEnterpriseProjectTypeListByDepartmentRequest inValue = new ReadEnterpriseProjectTypeListByDepartmentRequest();
                inValue.departmentUid = departmentUid;
                ReadEnterpriseProjectTypeListByDepartmentResponse retVal = ((Workflow)(this)).ReadEnterpriseProjectTypeListByDepartment(inValue);
                return retVal.ReadEnterpriseProjectTypeListByDepartmentResult;
            }
            
            public WorkflowDataSet ReadEnterpriseProjectType(System.Guid enterpriseProjectTypeUid) {
                return base.Channel.ReadEnterpriseProjectType(enterpriseProjectTypeUid);
            }
            
            public void CreateEnterpriseProjectType(WorkflowDataSet workflowDS) {
                base.Channel.CreateEnterpriseProjectType(workflowDS);
            }
            
            public WorkflowDataSet UpdateEnterpriseProjectType(WorkflowDataSet workflowDS) {
                return base.Channel.UpdateEnterpriseProjectType(workflowDS);
            }
            
            public void DeleteEnterpriseProjectTypes(System.Guid[] enterpriseProjectTypeUid) {
                base.Channel.DeleteEnterpriseProjectTypes(enterpriseProjectTypeUid);
            }
            
            public void SetWorkflowStageStatusInformation(System.Guid projUid, System.Guid workflowStageUid, string statusInformation, int stageStatusValue, bool append) {
                base.Channel.SetWorkflowStageStatusInformation(projUid, workflowStageUid, statusInformation, stageStatusValue, append);
            }
            
            public void UpdateProjectWorkflow(System.Guid projectUid, System.Guid enterpriseProjectTypeUid) {
                base.Channel.UpdateProjectWorkflow(projectUid, enterpriseProjectTypeUid);
            }
            
            public int ReadStrategicImpactBehaviorForCurrentWorkflowStage(System.Guid projectUid) {
                return base.Channel.ReadStrategicImpactBehaviorForCurrentWorkflowStage(projectUid);
            }
            
            public void QueueUpdateProjectWorkflows(WorkflowDataSet dsWorkflow) {
                base.Channel.QueueUpdateProjectWorkflows(dsWorkflow);
            }
            
            public WorkflowDataSet ReadAvailableEnterpriseProjectTypes() {
                return base.Channel.ReadAvailableEnterpriseProjectTypes();
            }
        }
}
