namespace SvcEvents {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("EventHandlersDataSet")]
    public partial class EventHandlersDataSet : System.Data.DataSet {
        
        public EventHandlersDataSet() {
            this.DataSetName = "EventHandlersDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/EventHandlersDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("EventsDataSet")]
    public partial class EventsDataSet : System.Data.DataSet {
        
        public EventsDataSet() {
            this.DataSetName = "EventsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/EventsDataSet/";
        }
    }
}
