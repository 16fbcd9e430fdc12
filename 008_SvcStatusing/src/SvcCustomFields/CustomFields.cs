namespace SvcCustomFields {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ConfigurationName="SvcCustomFields.CustomFields")]
    public interface CustomFields {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/CheckOutCustomFields", ReplyAction="*")]
        void CheckOutCustomFields(System.Guid[] array);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/CheckInCustomFields", ReplyAction="*")]
        void CheckInCustomFields(System.Guid[] array, bool force);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCustomFields", ReplyAction="*")]
        CustomFieldDataSet ReadCustomFields(string xmlFilter, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCustomFieldsByMdPropUids", ReplyAction="*")]
        CustomFieldDataSet ReadCustomFieldsByMdPropUids(System.Guid[] md_prop_uids, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCustomFieldsByEntity", ReplyAction="*")]
        CustomFieldDataSet ReadCustomFieldsByEntity(System.Guid entityUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/CreateCustomFields", ReplyAction="*")]
        void CreateCustomFields(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/UpdateCustomFields", ReplyAction="*")]
        void UpdateCustomFields(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/DeleteCustomFields", ReplyAction="*")]
        void DeleteCustomFields(System.Guid[] CustomFieldIDs);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/CreateCustomFields2", ReplyAction="*")]
        void CreateCustomFields2(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/UpdateCustomFields2", ReplyAction="*")]
        void UpdateCustomFields2(CustomFieldDataSet cfds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCustomFields2", ReplyAction="*")]
        CustomFieldDataSet ReadCustomFields2(string xmlFilter, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCustomFieldsByMdPropUids2", ReplyAction="*")]
        CustomFieldDataSet ReadCustomFieldsByMdPropUids2(System.Guid[] md_prop_uids, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCustomFieldsByEntity2", ReplyAction="*")]
        CustomFieldDataSet ReadCustomFieldsByEntity2(System.Guid entityUid);
    }
}
