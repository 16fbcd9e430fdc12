#pragma warning disable 1591

namespace SvcLookupTable {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class LookupTableClient : System.ServiceModel.ClientBase<SvcLookupTable.LookupTable>, SvcLookupTable.LookupTable {
        public LookupTableClient() {
        }
        
        public LookupTableClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public LookupTableClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public LookupTableClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public LookupTableClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public void CheckOutLookupTables(System.Guid[] ltGuids) {
            base.Channel.CheckOutLookupTables(ltGuids);
        }
        
        public void CheckInLookupTables(System.Guid[] ltGuids, bool force) {
            base.Channel.CheckInLookupTables(ltGuids, force);
        }
        
        public SvcLookupTable.LookupTableMultiLangDataSet ReadLookupTablesMultiLang(string xmlFilter, bool autoCheckOut) {
            return base.Channel.ReadLookupTablesMultiLang(xmlFilter, autoCheckOut);
        }
        
        public void CreateLookupTablesMultiLang(SvcLookupTable.LookupTableMultiLangDataSet ltds, bool validateOnly, bool autoCheckIn) {
            base.Channel.CreateLookupTablesMultiLang(ltds, validateOnly, autoCheckIn);
        }
        
        public void DeleteLookupTables(System.Guid[] ltGuids) {
            base.Channel.DeleteLookupTables(ltGuids);
        }
        
        public void UpdateLookupTablesMultiLang(SvcLookupTable.LookupTableMultiLangDataSet ltds, bool validateOnly, bool autoCheckIn) {
            base.Channel.UpdateLookupTablesMultiLang(ltds, validateOnly, autoCheckIn);
        }
        
        public SvcLookupTable.LookupTableDataSet ReadLookupTables(string xmlFilter, bool autoCheckOut, int language) {
            return base.Channel.ReadLookupTables(xmlFilter, autoCheckOut, language);
        }
        
        public SvcLookupTable.LookupTableDataSet ReadLookupTablesByUids(System.Guid[] ltUidList, bool autoCheckOut, int language) {
            return base.Channel.ReadLookupTablesByUids(ltUidList, autoCheckOut, language);
        }
        
        public SvcLookupTable.LookupTableMultiLangDataSet ReadLookupTablesMultiLangByUids(System.Guid[] ltUidList, bool autoCheckOut) {
            return base.Channel.ReadLookupTablesMultiLangByUids(ltUidList, autoCheckOut);
        }
        
        public void CreateLookupTables(SvcLookupTable.LookupTableDataSet ltds, bool validateOnly, bool autoCheckIn) {
            base.Channel.CreateLookupTables(ltds, validateOnly, autoCheckIn);
        }
        
        public void UpdateLookupTables(SvcLookupTable.LookupTableDataSet ltds, bool validateOnly, bool autoCheckIn, int language) {
            base.Channel.UpdateLookupTables(ltds, validateOnly, autoCheckIn, language);
        }
    }
}

#pragma warning restore 1591
