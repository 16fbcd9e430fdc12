namespace SvcPortfolioAnalyses {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/", ConfigurationName="SvcPortfolioAnalyses.PortfolioAnalyses")]
    public interface PortfolioAnalyses {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadOptimizerSolutionList", ReplyAction="*")]
        SvcPortfolioAnalyses.OptimizerSolutionDataSet ReadOptimizerSolutionList(System.Guid analysisUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadOptimizerSolution", ReplyAction="*")]
        SvcPortfolioAnalyses.OptimizerSolutionDataSet ReadOptimizerSolution(System.Guid solutionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/QueueDeleteOptimizerSolutions", ReplyAction="*")]
        void QueueDeleteOptimizerSolutions(System.Guid[] solutionUids, System.Guid[] jobUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/QueueCreateOptimizerSolution", ReplyAction="*")]
        void QueueCreateOptimizerSolution(System.Guid analysisUid, SvcPortfolioAnalyses.OptimizerSolutionDataSet solutionDS, System.Guid jobUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadAnalysis", ReplyAction="*")]
        SvcPortfolioAnalyses.AnalysisDataSet ReadAnalysis(System.Guid analysisUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadAnalysisList", ReplyAction="*")]
        SvcPortfolioAnalyses.AnalysisDataSet ReadAnalysisList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/CreateDependency", ReplyAction="*")]
        SvcPortfolioAnalyses.OptimizerDependencyDataSet CreateDependency(SvcPortfolioAnalyses.OptimizerDependencyDataSet dependencyDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadDependency", ReplyAction="*")]
        SvcPortfolioAnalyses.OptimizerDependencyDataSet ReadDependency(System.Guid dependencyUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/DeleteDependencies", ReplyAction="*")]
        void DeleteDependencies(System.Guid[] dependencyUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/UpdateDependency", ReplyAction="*")]
        SvcPortfolioAnalyses.OptimizerDependencyDataSet UpdateDependency(SvcPortfolioAnalyses.OptimizerDependencyDataSet dependencyDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadDependencyList", ReplyAction="*")]
        SvcPortfolioAnalyses.OptimizerDependencyDataSet ReadDependencyList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadPlannerSolutionList", ReplyAction="*")]
        SvcPortfolioAnalyses.PlannerSolutionDataSet ReadPlannerSolutionList(System.Guid parentSolutionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/ReadPlannerSolution", ReplyAction="*")]
        SvcPortfolioAnalyses.PlannerSolutionDataSet ReadPlannerSolution(System.Guid solutionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/QueueDeletePlannerSolutions", ReplyAction="*")]
        void QueueDeletePlannerSolutions(System.Guid[] solutionUIDs, System.Guid[] jobUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/QueueCreatePlannerSolution", ReplyAction="*")]
        void QueueCreatePlannerSolution(SvcPortfolioAnalyses.PlannerSolutionDataSet plannerSolutionDataSet, System.Guid jobUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/QueueDeleteAnalyses", ReplyAction="*")]
        void QueueDeleteAnalyses(System.Guid[] analysesUIDs, System.Guid[] jobUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/QueueCreateAnalysis", ReplyAction="*")]
        void QueueCreateAnalysis(SvcPortfolioAnalyses.AnalysisDataSet analysisDataSet, System.Guid jobUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/QueueUpdateAnalysis", ReplyAction="*")]
        void QueueUpdateAnalysis(SvcPortfolioAnalyses.AnalysisDataSet analysisDataSet, bool forceRefreshPlannerData, System.Guid jobUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/CommitOptimizerSolution", ReplyAction="*")]
        void CommitOptimizerSolution(System.Guid solutionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/PortfolioAnalyses/CommitPlannerSolution", ReplyAction="*")]
        void CommitPlannerSolution(System.Guid solutionUid);
    }
}
