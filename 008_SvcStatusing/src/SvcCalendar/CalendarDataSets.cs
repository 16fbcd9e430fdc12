namespace SvcCalendar {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("CalendarDataSet")]
    public partial class CalendarDataSet : System.Data.DataSet {
        
        public CalendarDataSet() {
            this.DataSetName = "CalendarDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/CalendarDataSet/";
        }
    }
}
