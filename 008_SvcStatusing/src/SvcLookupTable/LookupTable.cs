namespace SvcLookupTable {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ConfigurationName="SvcLookupTable.LookupTable")]
    public interface LookupTable {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CheckOutLookupTables", ReplyAction="*")]
        void CheckOutLookupTables(System.Guid[] ltGuids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CheckInLookupTables", ReplyAction="*")]
        void CheckInLookupTables(System.Guid[] ltGuids, bool force);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLookupTablesMultiLang", ReplyAction="*")]
        SvcLookupTable.LookupTableMultiLangDataSet ReadLookupTablesMultiLang(string xmlFilter, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CreateLookupTablesMultiLang", ReplyAction="*")]
        void CreateLookupTablesMultiLang(SvcLookupTable.LookupTableMultiLangDataSet ltds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/DeleteLookupTables", ReplyAction="*")]
        void DeleteLookupTables(System.Guid[] ltGuids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/UpdateLookupTablesMultiLang", ReplyAction="*")]
        void UpdateLookupTablesMultiLang(SvcLookupTable.LookupTableMultiLangDataSet ltds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLookupTables", ReplyAction="*")]
        SvcLookupTable.LookupTableDataSet ReadLookupTables(string xmlFilter, bool autoCheckOut, int language);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLookupTablesByUids", ReplyAction="*")]
        SvcLookupTable.LookupTableDataSet ReadLookupTablesByUids(System.Guid[] ltUidList, bool autoCheckOut, int language);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLookupTablesMultiLangByUids", ReplyAction="*")]
        SvcLookupTable.LookupTableMultiLangDataSet ReadLookupTablesMultiLangByUids(System.Guid[] ltUidList, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CreateLookupTables", ReplyAction="*")]
        void CreateLookupTables(SvcLookupTable.LookupTableDataSet ltds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/UpdateLookupTables", ReplyAction="*")]
        void UpdateLookupTables(SvcLookupTable.LookupTableDataSet ltds, bool validateOnly, bool autoCheckIn, int language);
    }
}
