namespace SvcResource {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ConfigurationName="SvcResource.Resource")]
    public interface Resource {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResources", ReplyAction="*")]
        SvcResource.ResourceDataSet ReadResources(string xmlFilter, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResourceAvailabilityForGrid", ReplyAction="*")]
        System.Data.DataSet ReadResourceAvailabilityForGrid(System.Guid[] resUIDs, System.DateTime startDate, System.DateTime endDate, short timeScale, bool includeProposedBookings);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResourceAssignments", ReplyAction="*")]
        SvcResource.ResourceAssignmentDataSet ReadResourceAssignments(string filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/GetResourceUids", ReplyAction="*")]
        System.Guid[] GetResourceUids(int[] resIDs);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/CreateResources", ReplyAction="*")]
        SvcResource.ResourceDataSet CreateResources(SvcResource.ResourceDataSet rds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/UpdateResources", ReplyAction="*")]
        SvcResource.ResourceDataSet UpdateResources(SvcResource.ResourceDataSet rds, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/DeleteResources", ReplyAction="*")]
        void DeleteResources(System.Guid[] arrayRes, string deletionComment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/CheckOutResources", ReplyAction="*")]
        void CheckOutResources(System.Guid[] array);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/CheckInResources", ReplyAction="*")]
        void CheckInResources(System.Guid[] array, bool force);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadUserList", ReplyAction="*")]
        SvcResource.ResourceDataSet ReadUserList(SvcResource.ResourceActiveFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResourceListByDepartment", ReplyAction="*")]
        SvcResource.ReadResourceListByDepartmentResponse ReadResourceListByDepartment(SvcResource.ReadResourceListByDepartmentRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/GetCurrentUserUid", ReplyAction="*")]
        System.Guid GetCurrentUserUid();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResourceAuthorization", ReplyAction="*")]
        SvcResource.ResourceAuthorizationDataSet ReadResourceAuthorization(System.Guid resourceUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResource", ReplyAction="*")]
        SvcResource.ResourceDataSet ReadResource(System.Guid resourceUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/SetResourceAuthorization", ReplyAction="*")]
        void SetResourceAuthorization(SvcResource.ResourceAuthorizationDataSet users);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ActivateResources", ReplyAction="*")]
        void ActivateResources(System.Guid[] resourceGuids, bool validateOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/DeactivateResources", ReplyAction="*")]
        void DeactivateResources(System.Guid[] resourceGuids, bool validateOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResourceAvailability", ReplyAction="*")]
        System.Data.DataSet ReadResourceAvailability(System.Guid[] resUIDs, System.DateTime startDate, System.DateTime endDate, short timeScale, bool includeProposedBookings);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadDelegation", ReplyAction="*")]
        SvcResource.UserDelegationDataSet ReadDelegation(System.Guid delegationUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadDelegations", ReplyAction="*")]
        SvcResource.UserDelegationDataSet ReadDelegations(SvcResource.DelegationFilter filter, System.Guid resUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/DeleteDelegations", ReplyAction="*")]
        void DeleteDelegations(System.Guid[] delegationsUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/UpdateDelegations", ReplyAction="*")]
        void UpdateDelegations(SvcResource.UserDelegationDataSet ds);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Resource/CreateDelegations", ReplyAction="*")]
        void CreateDelegations(SvcResource.UserDelegationDataSet ds);
    }
}
