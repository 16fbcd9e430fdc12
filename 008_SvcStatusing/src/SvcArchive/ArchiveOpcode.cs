namespace SvcArchive {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArchiveOpcode", Namespace="http://schemas.microsoft.com/office/project/server/webservices/Archive/")]
    public enum ArchiveOpcode : int {
    }
}
