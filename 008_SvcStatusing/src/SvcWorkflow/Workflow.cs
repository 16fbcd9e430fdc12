namespace SvcWorkflow {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Workflow/", ConfigurationName="SvcWorkflow.Workflow")]
    public interface Workflow {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadWorkflowPhaseList", ReplyAction="*")]
        WorkflowDataSet ReadWorkflowPhaseList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadWorkflowPhase", ReplyAction="*")]
        WorkflowDataSet ReadWorkflowPhase(System.Guid workflowPhaseUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/CreateWorkflowPhase", ReplyAction="*")]
        void CreateWorkflowPhase(WorkflowDataSet workflowDS);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/UpdateWorkflowPhase", ReplyAction="*")]
        WorkflowDataSet UpdateWorkflowPhase(WorkflowDataSet workflowDS);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/DeleteWorkflowPhases", ReplyAction="*")]
        void DeleteWorkflowPhases(System.Guid[] workflowPhaseUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadWorkflowStageList", ReplyAction="*")]
        WorkflowDataSet ReadWorkflowStageList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadWorkflowStage", ReplyAction="*")]
        WorkflowDataSet ReadWorkflowStage(System.Guid workflowStageUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/CreateWorkflowStage", ReplyAction="*")]
        void CreateWorkflowStage(WorkflowDataSet workflowDS);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/UpdateWorkflowStage", ReplyAction="*")]
        WorkflowDataSet UpdateWorkflowStage(WorkflowDataSet workflowDS);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/DeleteWorkflowStages", ReplyAction="*")]
        void DeleteWorkflowStages(System.Guid[] workflowStageUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/RunProjectWorkflow", ReplyAction="*")]
        void RunProjectWorkflow(System.Guid projectUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadWorkflows", ReplyAction="*")]
        WorkflowDataSet ReadWorkflows();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadWorkflowStatus", ReplyAction="*")]
        WorkflowDataSet ReadWorkflowStatus(System.Guid projUid, bool readAllStagesAndPhases);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadWorkflowProxyUser", ReplyAction="*")]
        ResourceDataSet ReadWorkflowProxyUser();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/UpdateWorkflowProxyUser", ReplyAction="*")]
        void UpdateWorkflowProxyUser(System.Guid resUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadEnterpriseProjectTypeList", ReplyAction="*")]
        WorkflowDataSet ReadEnterpriseProjectTypeList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadEnterpriseProjectTypeListByDepartment", ReplyAction="*")]
        ReadEnterpriseProjectTypeListByDepartmentResponse ReadEnterpriseProjectTypeListByDepartment(ReadEnterpriseProjectTypeListByDepartmentRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadEnterpriseProjectType", ReplyAction="*")]
        WorkflowDataSet ReadEnterpriseProjectType(System.Guid enterpriseProjectTypeUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/CreateEnterpriseProjectType", ReplyAction="*")]
        void CreateEnterpriseProjectType(WorkflowDataSet workflowDS);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/UpdateEnterpriseProjectType", ReplyAction="*")]
        WorkflowDataSet UpdateEnterpriseProjectType(WorkflowDataSet workflowDS);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/DeleteEnterpriseProjectTypes", ReplyAction="*")]
        void DeleteEnterpriseProjectTypes(System.Guid[] enterpriseProjectTypeUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/SetWorkflowStageStatusInformation", ReplyAction="*")]
        void SetWorkflowStageStatusInformation(System.Guid projUid, System.Guid workflowStageUid, string statusInformation, int stageStatusValue, bool append);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/UpdateProjectWorkflow", ReplyAction="*")]
        void UpdateProjectWorkflow(System.Guid projectUid, System.Guid enterpriseProjectTypeUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadStrategicImpactBehaviorForCurrentWorkflowStage", ReplyAction="*")]
        int ReadStrategicImpactBehaviorForCurrentWorkflowStage(System.Guid projectUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/QueueUpdateProjectWorkflows", ReplyAction="*")]
        void QueueUpdateProjectWorkflows(WorkflowDataSet dsWorkflow);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Workflow/ReadAvailableEnterpriseProjectTypes", ReplyAction="*")]
        WorkflowDataSet ReadAvailableEnterpriseProjectTypes();
    }
}
