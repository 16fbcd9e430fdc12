namespace SvcDriver {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public partial class DriverClient : System.ServiceModel.ClientBase<Driver>, Driver {

        public DriverClient() {
        }

        public DriverClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }

        public DriverClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }

        public DriverClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }

        public DriverClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }

        public void CreateDriver(DriverDataSet dsDriver) {
            base.Channel.CreateDriver(dsDriver);
        }

        public DriverDataSet ReadDriverList() {
            return base.Channel.ReadDriverList();
        }

        public DriverDataSet ReadDriver(System.Guid driverUid) {
            return base.Channel.ReadDriver(driverUid);
        }

        public void DeleteDrivers(System.Guid[] driverUids) {
            base.Channel.DeleteDrivers(driverUids);
        }

        public DriverDataSet UpdateDriver(DriverDataSet dsDriver) {
            return base.Channel.UpdateDriver(dsDriver);
        }

        public DriverPrioritizationDataSet ReadPrioritization(System.Guid prioritizationUid) {
            return base.Channel.ReadPrioritization(prioritizationUid);
        }

        public DriverPrioritizationDataSet CreatePrioritization(DriverPrioritizationDataSet driverPrioritizationDataSet) {
            return base.Channel.CreatePrioritization(driverPrioritizationDataSet);
        }

        public void DeletePrioritizations(System.Guid[] prioritizationUids) {
            base.Channel.DeletePrioritizations(prioritizationUids);
        }

        public DriverPrioritizationDataSet UpdatePrioritization(DriverPrioritizationDataSet driverPrioritizationDataSet) {
            return base.Channel.UpdatePrioritization(driverPrioritizationDataSet);
        }

        public DriverPrioritizationDataSet ReadPrioritizationList() {
            return base.Channel.ReadPrioritizationList();
        }
    }
}
