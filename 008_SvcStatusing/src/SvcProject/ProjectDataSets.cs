namespace SvcProject {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ProjectContextDataSet")]
    public partial class ProjectContextDataSet : System.Data.DataSet {
        
        public ProjectContextDataSet() {
            this.DataSetName = "ProjectContextDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectContextDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ProjectImpactDataSet")]
    public partial class ProjectImpactDataSet : System.Data.DataSet {
        
        public ProjectImpactDataSet() {
            this.DataSetName = "ProjectImpactDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectImpactDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ProjectRelationsDataSet")]
    public partial class ProjectRelationsDataSet : System.Data.DataSet {
        
        public ProjectRelationsDataSet() {
            this.DataSetName = "ProjectRelationsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectRelationsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ProjectTeamDataSet")]
    public partial class ProjectTeamDataSet : System.Data.DataSet {
        
        public ProjectTeamDataSet() {
            this.DataSetName = "ProjectTeamDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectTeamDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SyncDataSet")]
    public partial class SyncDataSet : System.Data.DataSet {
        
        public SyncDataSet() {
            this.DataSetName = "SyncDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SyncDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SyncErrorsDataSet")]
    public partial class SyncErrorsDataSet : System.Data.DataSet {
        
        public SyncErrorsDataSet() {
            this.DataSetName = "SyncErrorsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SyncErrorsDataSet/";
        }
    }
}
