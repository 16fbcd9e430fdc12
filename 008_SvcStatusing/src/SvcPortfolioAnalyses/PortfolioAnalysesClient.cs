namespace SvcPortfolioAnalyses {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public class PortfolioAnalysesClient : System.ServiceModel.ClientBase<SvcPortfolioAnalyses.PortfolioAnalyses>, SvcPortfolioAnalyses.PortfolioAnalyses {
        
        public PortfolioAnalysesClient() {
        }
        
        public PortfolioAnalysesClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public PortfolioAnalysesClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public PortfolioAnalysesClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public PortfolioAnalysesClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public SvcPortfolioAnalyses.OptimizerSolutionDataSet ReadOptimizerSolutionList(System.Guid analysisUid) {
            return base.Channel.ReadOptimizerSolutionList(analysisUid);
        }
        
        public SvcPortfolioAnalyses.OptimizerSolutionDataSet ReadOptimizerSolution(System.Guid solutionUid) {
            return base.Channel.ReadOptimizerSolution(solutionUid);
        }
        
        public void QueueDeleteOptimizerSolutions(System.Guid[] solutionUids, System.Guid[] jobUids) {
            base.Channel.QueueDeleteOptimizerSolutions(solutionUids, jobUids);
        }
        
        public void QueueCreateOptimizerSolution(System.Guid analysisUid, SvcPortfolioAnalyses.OptimizerSolutionDataSet solutionDS, System.Guid jobUid) {
            base.Channel.QueueCreateOptimizerSolution(analysisUid, solutionDS, jobUid);
        }
        
        public SvcPortfolioAnalyses.AnalysisDataSet ReadAnalysis(System.Guid analysisUid) {
            return base.Channel.ReadAnalysis(analysisUid);
        }
        
        public SvcPortfolioAnalyses.AnalysisDataSet ReadAnalysisList() {
            return base.Channel.ReadAnalysisList();
        }
        
        public SvcPortfolioAnalyses.OptimizerDependencyDataSet CreateDependency(SvcPortfolioAnalyses.OptimizerDependencyDataSet dependencyDataSet) {
            return base.Channel.CreateDependency(dependencyDataSet);
        }
        
        public SvcPortfolioAnalyses.OptimizerDependencyDataSet ReadDependency(System.Guid dependencyUid) {
            return base.Channel.ReadDependency(dependencyUid);
        }
        
        public void DeleteDependencies(System.Guid[] dependencyUids) {
            base.Channel.DeleteDependencies(dependencyUids);
        }
        
        public SvcPortfolioAnalyses.OptimizerDependencyDataSet UpdateDependency(SvcPortfolioAnalyses.OptimizerDependencyDataSet dependencyDataSet) {
            return base.Channel.UpdateDependency(dependencyDataSet);
        }
        
        public SvcPortfolioAnalyses.OptimizerDependencyDataSet ReadDependencyList() {
            return base.Channel.ReadDependencyList();
        }
        
        public SvcPortfolioAnalyses.PlannerSolutionDataSet ReadPlannerSolutionList(System.Guid parentSolutionUid) {
            return base.Channel.ReadPlannerSolutionList(parentSolutionUid);
        }
        
        public SvcPortfolioAnalyses.PlannerSolutionDataSet ReadPlannerSolution(System.Guid solutionUid) {
            return base.Channel.ReadPlannerSolution(solutionUid);
        }
        
        public void QueueDeletePlannerSolutions(System.Guid[] solutionUIDs, System.Guid[] jobUids) {
            base.Channel.QueueDeletePlannerSolutions(solutionUIDs, jobUids);
        }
        
        public void QueueCreatePlannerSolution(SvcPortfolioAnalyses.PlannerSolutionDataSet plannerSolutionDataSet, System.Guid jobUid) {
            base.Channel.QueueCreatePlannerSolution(plannerSolutionDataSet, jobUid);
        }
        
        public void QueueDeleteAnalyses(System.Guid[] analysesUIDs, System.Guid[] jobUids) {
            base.Channel.QueueDeleteAnalyses(analysesUIDs, jobUids);
        }
        
        public void QueueCreateAnalysis(SvcPortfolioAnalyses.AnalysisDataSet analysisDataSet, System.Guid jobUid) {
            base.Channel.QueueCreateAnalysis(analysisDataSet, jobUid);
        }
        
        public void QueueUpdateAnalysis(SvcPortfolioAnalyses.AnalysisDataSet analysisDataSet, bool forceRefreshPlannerData, System.Guid jobUid) {
            base.Channel.QueueUpdateAnalysis(analysisDataSet, forceRefreshPlannerData, jobUid);
        }
        
        public void CommitOptimizerSolution(System.Guid solutionUid) {
            base.Channel.CommitOptimizerSolution(solutionUid);
        }
        
        public void CommitPlannerSolution(System.Guid solutionUid) {
            base.Channel.CommitPlannerSolution(solutionUid);
        }
    }
}
