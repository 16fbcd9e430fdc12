namespace SvcAdmin {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("DepartmentsDataSet")]
    public partial class DepartmentsDataSet : System.Data.DataSet {
        
        public DepartmentsDataSet() {
            this.DataSetName = "DepartmentsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/DepartmentsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("FiscalPeriodDataSet")]
    public partial class FiscalPeriodDataSet : System.Data.DataSet {
        
        public FiscalPeriodDataSet() {
            this.DataSetName = "FiscalPeriodDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/FiscalPeriodDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("FiscalYearDataSet")]
    public partial class FiscalYearDataSet : System.Data.DataSet {
        
        public FiscalYearDataSet() {
            this.DataSetName = "FiscalYearDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/FiscalYearDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("StatusingSettingsDataSet")]
    public partial class StatusingSettingsDataSet : System.Data.DataSet {
        
        public StatusingSettingsDataSet() {
            this.DataSetName = "StatusingSettingsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusingSettingsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("TimePeriodDataSet")]
    public partial class TimePeriodDataSet : System.Data.DataSet {
        
        public TimePeriodDataSet() {
            this.DataSetName = "TimePeriodDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/TimePeriodDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("TimeSheetSettingsDataSet")]
    public partial class TimeSheetSettingsDataSet : System.Data.DataSet {
        
        public TimeSheetSettingsDataSet() {
            this.DataSetName = "TimeSheetSettingsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/TimeSheetSettingsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("TimesheetAuditExportDataSet")]
    public partial class TimesheetAuditExportDataSet : System.Data.DataSet {
        
        public TimesheetAuditExportDataSet() {
            this.DataSetName = "TimesheetAuditExportDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/TimesheetAuditExportDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("TimesheetLineClassDataSet")]
    public partial class TimesheetLineClassDataSet : System.Data.DataSet {
        
        public TimesheetLineClassDataSet() {
            this.DataSetName = "TimesheetLineClassDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/TimesheetLineClassDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("TimesheetManagersDataSet")]
    public partial class TimesheetManagersDataSet : System.Data.DataSet {
        
        public TimesheetManagersDataSet() {
            this.DataSetName = "TimesheetManagersDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/TimesheetManagersDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("UnsubmittedTimesheetDataSet")]
    public partial class UnsubmittedTimesheetDataSet : System.Data.DataSet {
        
        public UnsubmittedTimesheetDataSet() {
            this.DataSetName = "UnsubmittedTimesheetDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/UnsubmittedTimesheetDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("VersionsDataSet")]
    public partial class VersionsDataSet : System.Data.DataSet {
        
        public VersionsDataSet() {
            this.DataSetName = "VersionsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/VersionsDataSet/";
        }
    }
}
