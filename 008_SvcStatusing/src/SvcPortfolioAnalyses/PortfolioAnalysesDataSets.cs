namespace SvcPortfolioAnalyses {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("AnalysisDataSet")]
    public partial class AnalysisDataSet : System.Data.DataSet {
        
        public AnalysisDataSet() {
            this.DataSetName = "AnalysisDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/AnalysisDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("OptimizerDependencyDataSet")]
    public partial class OptimizerDependencyDataSet : System.Data.DataSet {
        
        public OptimizerDependencyDataSet() {
            this.DataSetName = "OptimizerDependencyDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/OptimizerDependencyDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("OptimizerSolutionDataSet")]
    public partial class OptimizerSolutionDataSet : System.Data.DataSet {
        
        public OptimizerSolutionDataSet() {
            this.DataSetName = "OptimizerSolutionDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/OptimizerSolutionDataSet/";
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlRootAttribute("PlannerSolutionDataSet")]
    public partial class PlannerSolutionDataSet : System.Data.DataSet {
        
        public PlannerSolutionDataSet() {
            this.DataSetName = "PlannerSolutionDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/PlannerSolutionDataSet/";
        }
    }
}
