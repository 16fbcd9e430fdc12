namespace SvcSecurity {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PermissionMode", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Security/")]
    public enum PermissionMode : int {
    }
}
