namespace SvcAdmin {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CacheType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public enum CacheType : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="LineClassType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public enum LineClassType : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="LineClassState", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public enum LineClassState : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PeriodState", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public enum PeriodState : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public enum AuditType : int {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DatabaseTimeoutType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public enum DatabaseTimeoutType : int {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UserSyncSettings", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public partial class UserSyncSettings : object {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ADSyncERPSettings", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public partial class ADSyncERPSettings : object {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ADSyncERPSettings2", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public partial class ADSyncERPSettings2 : object {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ADSyncGroupSettings", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/")]
    public partial class ADSyncGroupSettings : object {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="SetADSyncReplacementCharacter", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/", IsWrapped=true)]
    public partial class SetADSyncReplacementCharacterRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Order=0)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<char> replacementCharacter;
        
        public SetADSyncReplacementCharacterRequest() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="SetADSyncReplacementCharacterResponse", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/", IsWrapped=true)]
    public partial class SetADSyncReplacementCharacterResponse {
        
        public SetADSyncReplacementCharacterResponse() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="GetADSyncReplacementCharacter", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/", IsWrapped=true)]
    public partial class GetADSyncReplacementCharacterRequest {
        
        public GetADSyncReplacementCharacterRequest() {
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(WrapperName="GetADSyncReplacementCharacterResponse", WrapperNamespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/", IsWrapped=true)]
    public partial class GetADSyncReplacementCharacterResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Order=0)]
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        public System.Nullable<char> GetADSyncReplacementCharacterResult;
        
        public GetADSyncReplacementCharacterResponse() {
        }
    }
}
