namespace SvcObjectLinkProvider {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ObjectLinkProviderDataSet")]
    public partial class ObjectLinkProviderDataSet : System.Data.DataSet {
        
        public ObjectLinkProviderDataSet() {
            this.DataSetName = "ObjectLinkProviderDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProviderDataSet/";
        }
    }
}
