namespace SvcResource {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ResourceActiveFilter", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Resource/")]
    public enum ResourceActiveFilter : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DelegationFilter", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Resource/")]
    public enum DelegationFilter : int {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadResourceListByDepartment", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Resource/", IsWrapped=true)]
    public partial class ReadResourceListByDepartmentRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Order=0)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<System.Guid> departmentUid;
        
        public ReadResourceListByDepartmentRequest() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadResourceListByDepartmentResponse", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Resource/", IsWrapped=true)]
    public partial class ReadResourceListByDepartmentResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Order=0)]
        public SvcResource.ResourceDataSet ReadResourceListByDepartmentResult;
        
        public ReadResourceListByDepartmentResponse() {
        }
    }
}
