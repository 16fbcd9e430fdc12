namespace SvcWorkflow {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadEnterpriseProjectTypeListByDepartment", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Workflow/", IsWrapped=true)]
    public partial class ReadEnterpriseProjectTypeListByDepartmentRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Workflow/", Order=0)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<System.Guid> departmentUid;
        
        public ReadEnterpriseProjectTypeListByDepartmentRequest() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadEnterpriseProjectTypeListByDepartmentResponse", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Workflow/", IsWrapped=true)]
    public partial class ReadEnterpriseProjectTypeListByDepartmentResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Workflow/", Order=0)]
        public SvcWorkflow.WorkflowDataSet ReadEnterpriseProjectTypeListByDepartmentResult;
        
        public ReadEnterpriseProjectTypeListByDepartmentResponse() {
        }
    }
}
