namespace SvcQueueSystem {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("QueueStatusRequestDataSet")]
    public partial class QueueStatusRequestDataSet : System.Data.DataSet {
        
        public QueueStatusRequestDataSet() {
            this.DataSetName = "QueueStatusRequestDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/QueueStatusRequestDataSet/";
        }
    }
}
