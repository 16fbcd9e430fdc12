namespace SvcDriver {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Driver/", ConfigurationName="SvcDriver.Driver")]
    public interface Driver {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/CreateDriver", ReplyAction="*")]
        void CreateDriver(DriverDataSet dsDriver);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/ReadDriverList", ReplyAction="*")]
        DriverDataSet ReadDriverList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/ReadDriver", ReplyAction="*")]
        DriverDataSet ReadDriver(System.Guid driverUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/DeleteDrivers", ReplyAction="*")]
        void DeleteDrivers(System.Guid[] driverUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/UpdateDriver", ReplyAction="*")]
        DriverDataSet UpdateDriver(DriverDataSet dsDriver);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/ReadPrioritization", ReplyAction="*")]
        DriverPrioritizationDataSet ReadPrioritization(System.Guid prioritizationUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/CreatePrioritization", ReplyAction="*")]
        DriverPrioritizationDataSet CreatePrioritization(DriverPrioritizationDataSet driverPrioritizationDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/DeletePrioritizations", ReplyAction="*")]
        void DeletePrioritizations(System.Guid[] prioritizationUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/UpdatePrioritization", ReplyAction="*")]
        DriverPrioritizationDataSet UpdatePrioritization(DriverPrioritizationDataSet driverPrioritizationDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Driver/ReadPrioritizationList", ReplyAction="*")]
        DriverPrioritizationDataSet ReadPrioritizationList();
    }
}
