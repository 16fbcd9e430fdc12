namespace SvcCustomFields {
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public partial class CustomFieldsClient : System.ServiceModel.ClientBase<CustomFields>, CustomFields {
        /// <remarks/>
        public CustomFieldsClient() {
        }
        
        /// <remarks/>
        public CustomFieldsClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        /// <remarks/>
        public CustomFieldsClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public CustomFieldsClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public CustomFieldsClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        /// <remarks/>
        public void CheckOutCustomFields(System.Guid[] array) {
            base.Channel.CheckOutCustomFields(array);
        }
        
        /// <remarks/>
        public void CheckInCustomFields(System.Guid[] array, bool force) {
            base.Channel.CheckInCustomFields(array, force);
        }
        
        /// <remarks/>
        public CustomFieldDataSet ReadCustomFields(string xmlFilter, bool autoCheckOut) {
            return base.Channel.ReadCustomFields(xmlFilter, autoCheckOut);
        }
        
        /// <remarks/>
        public CustomFieldDataSet ReadCustomFieldsByMdPropUids(System.Guid[] md_prop_uids, bool autoCheckOut) {
            return base.Channel.ReadCustomFieldsByMdPropUids(md_prop_uids, autoCheckOut);
        }
        
        /// <remarks/>
        public CustomFieldDataSet ReadCustomFieldsByEntity(System.Guid entityUid) {
            return base.Channel.ReadCustomFieldsByEntity(entityUid);
        }
        
        /// <remarks/>
        public void CreateCustomFields(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn) {
            base.Channel.CreateCustomFields(cfds, validateOnly, autoCheckIn);
        }
        
        /// <remarks/>
        public void UpdateCustomFields(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn) {
            base.Channel.UpdateCustomFields(cfds, validateOnly, autoCheckIn);
        }
        
        /// <remarks/>
        public void DeleteCustomFields(System.Guid[] CustomFieldIDs) {
            base.Channel.DeleteCustomFields(CustomFieldIDs);
        }
        
        /// <remarks/>
        public void CreateCustomFields2(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn) {
            base.Channel.CreateCustomFields2(cfds, validateOnly, autoCheckIn);
        }
        
        /// <remarks/>
        public void UpdateCustomFields2(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn) {
            base.Channel.UpdateCustomFields2(cfds, validateOnly, autoCheckIn);
        }
        
        /// <remarks/>
        public CustomFieldDataSet ReadCustomFields2(string xmlFilter, bool autoCheckOut) {
            return base.Channel.ReadCustomFields2(xmlFilter, autoCheckOut);
        }
        
        /// <remarks/>
        public CustomFieldDataSet ReadCustomFieldsByMdPropUids2(System.Guid[] md_prop_uids, bool autoCheckOut) {
            return base.Channel.ReadCustomFieldsByMdPropUids2(md_prop_uids, autoCheckOut);
        }
        
        /// <remarks/>
        public CustomFieldDataSet ReadCustomFieldsByEntity2(System.Guid entityUid) {
            return base.Channel.ReadCustomFieldsByEntity2(entityUid);
        }
    }
}
