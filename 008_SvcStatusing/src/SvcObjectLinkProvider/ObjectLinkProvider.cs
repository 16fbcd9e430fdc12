namespace SvcObjectLinkProvider {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/", ConfigurationName="SvcObjectLinkProvider.ObjectLinkProvider")]
    public interface ObjectLinkProvider {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadLinkedWebObjects", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadLinkedWebObjects(System.Guid objectUid, int filterWebObjectTypes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadProjectLinkedWebObjects", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadProjectLinkedWebObjects(System.Guid projectUid, int filterWebObjectTypes, bool includeTaskLinkedObjects);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadTaskLinkedWebObjects", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadTaskLinkedWebObjects(System.Guid taskUid, int filterWebObjectTypes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadSharePointItemLinkedWebObjects", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadSharePointItemLinkedWebObjects(int tpId, System.Guid sharePointListName, int filterWebObjectTypes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadWebObject", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadWebObject(System.Guid webObjectUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadProjectWebObject", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadProjectWebObject(System.Guid projectUid, bool includeTaskObjects);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadTaskWebObject", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadTaskWebObject(System.Guid taskUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadSharePointWebObject", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadSharePointWebObject(int tpId, System.Guid sharePointListName);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadObjectByDescription", ReplyAction="*")]
        SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadObjectByDescription(string description);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/CreateWebObjectLinksByGuid", ReplyAction="*")]
        int CreateWebObjectLinksByGuid(System.Guid webObjectUid, System.Guid[] webObjectUidsToLinkTo, SvcObjectLinkProvider.WebObjectLinkType[] linkTypes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/CreateWebObjectLinks", ReplyAction="*")]
        int CreateWebObjectLinks(SvcObjectLinkProvider.ObjectLinkProviderDataSet primaryDataSet, SvcObjectLinkProvider.ObjectLinkProviderDataSet linkDataSet, SvcObjectLinkProvider.WebObjectLinkType[] linkTypes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadOrCreateWebObjects", ReplyAction="*")]
        void ReadOrCreateWebObjects(ref SvcObjectLinkProvider.ObjectLinkProviderDataSet lookupDataSet);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/DeleteWebObjectLink", ReplyAction="*")]
        int DeleteWebObjectLink(System.Guid webObjectUid1, System.Guid webObjectUid2);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/DeleteProjectWebObjects", ReplyAction="*")]
        void DeleteProjectWebObjects(System.Guid projectUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/DeleteWebObject", ReplyAction="*")]
        void DeleteWebObject(System.Guid webObjectUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/ObjectLinkProvider/ReadObjectLinkType", ReplyAction="*")]
        SvcObjectLinkProvider.WebObjectLinkType ReadObjectLinkType(System.Guid object1, System.Guid object2);
    }
}
