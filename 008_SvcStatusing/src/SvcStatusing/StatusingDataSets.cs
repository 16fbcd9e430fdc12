namespace SvcStatusing {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("AssnHistoryDataSet")]
    public partial class AssnHistoryDataSet : System.Data.DataSet {
        
        public AssnHistoryDataSet() {
            this.DataSetName = "AssnHistoryDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/AssnHistoryDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("DelegationDataSet")]
    public partial class DelegationDataSet : System.Data.DataSet {
        
        public DelegationDataSet() {
            this.DataSetName = "DelegationDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/DelegationDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ImportTimesheetDataSet")]
    public partial class ImportTimesheetDataSet : System.Data.DataSet {
        
        public ImportTimesheetDataSet() {
            this.DataSetName = "ImportTimesheetDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ImportTimesheetDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("ScheduleDataSet")]
    public partial class ScheduleDataSet : System.Data.DataSet {
        
        public ScheduleDataSet() {
            this.DataSetName = "ScheduleDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ScheduleDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("StatusApprovalDataSet")]
    public partial class StatusApprovalDataSet : System.Data.DataSet {
        
        public StatusApprovalDataSet() {
            this.DataSetName = "StatusApprovalDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusApprovalDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("StatusApprovalTransactionDetailsDataSet")]
    public partial class StatusApprovalTransactionDetailsDataSet : System.Data.DataSet {
        
        public StatusApprovalTransactionDetailsDataSet() {
            this.DataSetName = "StatusApprovalTransactionDetailsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusApprovalTransactionDetailsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("StatusTransactionDataSet")]
    public partial class StatusTransactionDataSet : System.Data.DataSet {
        
        public StatusTransactionDataSet() {
            this.DataSetName = "StatusTransactionDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusTransactionDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("StatusingAssignmentDependenciesDataSet")]
    public partial class StatusingAssignmentDependenciesDataSet : System.Data.DataSet {
        
        public StatusingAssignmentDependenciesDataSet() {
            this.DataSetName = "StatusingAssignmentDependenciesDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusingAssignmentDependenciesDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("StatusingAssignmentsDataSet")]
    public partial class StatusingAssignmentsDataSet : System.Data.DataSet {
        
        public StatusingAssignmentsDataSet() {
            this.DataSetName = "StatusingAssignmentsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusingAssignmentsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("StatusingTimephasedActualsDataSet")]
    public partial class StatusingTimephasedActualsDataSet : System.Data.DataSet {
        
        public StatusingTimephasedActualsDataSet() {
            this.DataSetName = "StatusingTimephasedActualsDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusingTimephasedActualsDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("SummaryTaskPathDataSet")]
    public partial class SummaryTaskPathDataSet : System.Data.DataSet {
        
        public SummaryTaskPathDataSet() {
            this.DataSetName = "SummaryTaskPathDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/SummaryTaskPathDataSet/";
        }
    }
}
