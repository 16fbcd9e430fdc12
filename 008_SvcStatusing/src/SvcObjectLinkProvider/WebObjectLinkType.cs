namespace SvcObjectLinkProvider {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="WebObjectLinkType", Namespace="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/")]
    public enum WebObjectLinkType : int {
    }
}
