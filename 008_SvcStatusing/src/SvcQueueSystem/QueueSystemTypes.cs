namespace SvcQueueSystem {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="JobState", Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")]
    public enum JobState : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Success,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="QueueMsgType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")]
    public enum QueueMsgType : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SortColumn", Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")]
    public enum SortColumn : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        QueueTime,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SortOrder", Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")]
    public enum SortOrder : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Descending,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="QueueID", Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")]
    public enum QueueID : int {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="QueuePurgeArchivedJobs", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", IsWrapped=true)]
    public partial class QueuePurgeArchivedJobsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Order=0)]
        public System.Guid jobUid;
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Order=1)]
        public SvcQueueSystem.QueueID queueId;
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Order=2)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<System.Guid> correlationUID;
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Order=3)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<SvcQueueSystem.QueueMsgType> messageType;
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Order=4)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<int> hoursHistory;
        
        public QueuePurgeArchivedJobsRequest() {
        }
    }
}
