namespace SvcProject {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SyncEntityUidType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/")]
    public enum SyncEntityUidType : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DataStoreEnum", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/")]
    public enum DataStoreEnum : int {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TaskListImportInfo", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/")]
    public partial class TaskListImportInfo : object {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ImportResult", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/")]
    public partial class ImportResult : object {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="QueueImportTaskLists", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", IsWrapped=true)]
    public partial class QueueImportTaskListsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", Order=0)]
        public SvcProject.TaskListImportInfo[] taskListImportInfo;
        
        public QueueImportTaskListsRequest() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="QueueImportTaskListsResponse", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", IsWrapped=true)]
    public partial class QueueImportTaskListsResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", Order=0)]
        public SvcProject.ImportResult[] QueueImportTaskListsResult;
        
        public QueueImportTaskListsResponse() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadProjectListByDepartment", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", IsWrapped=true)]
    public partial class ReadProjectListByDepartmentRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", Order=0)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<System.Guid> departmentUid;
        
        public ReadProjectListByDepartmentRequest() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="ReadProjectListByDepartmentResponse", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", IsWrapped=true)]
    public partial class ReadProjectListByDepartmentResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Project/", Order=0)]
        public SvcProject.ProjectDataSet ReadProjectListByDepartmentResult;
        
        public ReadProjectListByDepartmentResponse() {
        }
    }
}
