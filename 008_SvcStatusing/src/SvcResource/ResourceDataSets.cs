namespace SvcResource {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ResourceAssignmentDataSet")]
    public partial class ResourceAssignmentDataSet : System.Data.DataSet {
        
        public ResourceAssignmentDataSet() {
            this.DataSetName = "ResourceAssignmentDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ResourceAssignmentDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ResourceAuthorizationDataSet")]
    public partial class ResourceAuthorizationDataSet : System.Data.DataSet {
        
        public ResourceAuthorizationDataSet() {
            this.DataSetName = "ResourceAuthorizationDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ResourceAuthorizationDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("UserDelegationDataSet")]
    public partial class UserDelegationDataSet : System.Data.DataSet {
        
        public UserDelegationDataSet() {
            this.DataSetName = "UserDelegationDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/UserDelegationDataSet/";
        }
    }
}
