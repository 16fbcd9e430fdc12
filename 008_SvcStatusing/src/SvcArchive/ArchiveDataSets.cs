namespace SvcArchive {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ArchiveScheduleDataSet")]
    public partial class ArchiveScheduleDataSet : System.Data.DataSet {
        
        public ArchiveScheduleDataSet() {
            this.DataSetName = "ArchiveScheduleDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ArchiveScheduleDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ArchivedProjectsDataSet")]
    public partial class ArchivedProjectsDataSet : System.Data.DataSet {
        
        public ArchivedProjectsDataSet() {
            this.DataSetName = "ArchivedProjectsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ArchivedProjectsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ProjectArchiveRetentionDataSet")]
    public partial class ProjectArchiveRetentionDataSet : System.Data.DataSet {
        
        public ProjectArchiveRetentionDataSet() {
            this.DataSetName = "ProjectArchiveRetentionDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectArchiveRetentionDataSet/";
        }
    }
}
