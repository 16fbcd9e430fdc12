namespace SvcSecurity {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("PermissionDataSet")]
    public partial class PermissionDataSet : System.Data.DataSet {
        
        public PermissionDataSet() {
            this.DataSetName = "PermissionDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/PermissionDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SecurityCategoriesDataSet")]
    public partial class SecurityCategoriesDataSet : System.Data.DataSet {
        
        public SecurityCategoriesDataSet() {
            this.DataSetName = "SecurityCategoriesDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SecurityCategoriesDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SecurityGroupsDataSet")]
    public partial class SecurityGroupsDataSet : System.Data.DataSet {
        
        public SecurityGroupsDataSet() {
            this.DataSetName = "SecurityGroupsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SecurityGroupsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SecurityOrganizationalPermissionsDataSet")]
    public partial class SecurityOrganizationalPermissionsDataSet : System.Data.DataSet {
        
        public SecurityOrganizationalPermissionsDataSet() {
            this.DataSetName = "SecurityOrganizationalPermissionsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SecurityOrganizationalPermissionsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SecurityProjectCategoriesDataSet")]
    public partial class SecurityProjectCategoriesDataSet : System.Data.DataSet {
        
        public SecurityProjectCategoriesDataSet() {
            this.DataSetName = "SecurityProjectCategoriesDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SecurityProjectCategoriesDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SecurityTemplatesDataSet")]
    public partial class SecurityTemplatesDataSet : System.Data.DataSet {
        
        public SecurityTemplatesDataSet() {
            this.DataSetName = "SecurityTemplatesDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SecurityTemplatesDataSet/";
        }
    }
}
