namespace SvcNotifications {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("AlertSubscriptionInfoDataSet")]
    public partial class AlertSubscriptionInfoDataSet : System.Data.DataSet {
        
        public AlertSubscriptionInfoDataSet() {
            this.DataSetName = "AlertSubscriptionInfoDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/AlertSubscriptionInfoDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ReminderSubscriptionInfoDataSet")]
    public partial class ReminderSubscriptionInfoDataSet : System.Data.DataSet {
        
        public ReminderSubscriptionInfoDataSet() {
            this.DataSetName = "ReminderSubscriptionInfoDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ReminderSubscriptionInfoDataSet/";
        }
    }
}
