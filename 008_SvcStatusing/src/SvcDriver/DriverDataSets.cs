namespace SvcDriver {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("DriverDataSet")]
    public partial class DriverDataSet : System.Data.DataSet {
        
        public DriverDataSet() {
            this.DataSetName = "DriverDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/DriverDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("DriverPrioritizationDataSet")]
    public partial class DriverPrioritizationDataSet : System.Data.DataSet {
        
        public DriverPrioritizationDataSet() {
            this.DataSetName = "DriverPrioritizationDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/DriverPrioritizationDataSet/";
        }
    }
}
