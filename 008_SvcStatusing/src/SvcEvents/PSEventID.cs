namespace SvcEvents {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PSEventID", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Events/")]
    public enum PSEventID : int {
    }
}
