namespace SvcWorkflow {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ResourceDataSet")]
    public partial class ResourceDataSet : System.Data.DataSet {
        
        public ResourceDataSet() {
            this.DataSetName = "ResourceDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ResourceDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("WorkflowDataSet")]
    public partial class WorkflowDataSet : System.Data.DataSet {
        
        public WorkflowDataSet() {
            this.DataSetName = "WorkflowDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/WorkflowDataSet/";
        }
    }
}
