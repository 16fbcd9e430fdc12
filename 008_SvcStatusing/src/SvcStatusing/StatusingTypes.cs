namespace SvcStatusing {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AssnHistoryItemType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Statusing/")]
    public enum AssnHistoryItemType : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DelegationFilterType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Statusing/")]
    public enum DelegationFilterType : int {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadPublishedNoteForTask", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Statusing/", IsWrapped=true)]
    public partial class ReadPublishedNoteForTaskRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Statusing/", Order=0)]
        public System.Guid taskid;
        
        public ReadPublishedNoteForTaskRequest() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadPublishedNoteForTaskResponse", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Statusing/", IsWrapped=true)]
    public partial class ReadPublishedNoteForTaskResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Statusing/", Order=0)]
        public byte[] ReadPublishedNoteForTaskResult;
        
        public ReadPublishedNoteForTaskResponse() {
        }
    }
}
