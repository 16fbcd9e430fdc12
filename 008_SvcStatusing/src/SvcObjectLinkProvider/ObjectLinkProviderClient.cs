#pragma warning disable 1591

namespace SvcObjectLinkProvider {
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class ObjectLinkProviderClient : System.ServiceModel.ClientBase<SvcObjectLinkProvider.ObjectLinkProvider>, SvcObjectLinkProvider.ObjectLinkProvider {
        public ObjectLinkProviderClient() {
        }
        
        public ObjectLinkProviderClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public ObjectLinkProviderClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public ObjectLinkProviderClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public ObjectLinkProviderClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }

        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadLinkedWebObjects(System.Guid objectUid, int filterWebObjectTypes) {
            return base.Channel.ReadLinkedWebObjects(objectUid, filterWebObjectTypes);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadProjectLinkedWebObjects(System.Guid projectUid, int filterWebObjectTypes, bool includeTaskLinkedObjects) {
            return base.Channel.ReadProjectLinkedWebObjects(projectUid, filterWebObjectTypes, includeTaskLinkedObjects);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadTaskLinkedWebObjects(System.Guid taskUid, int filterWebObjectTypes) {
            return base.Channel.ReadTaskLinkedWebObjects(taskUid, filterWebObjectTypes);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadSharePointItemLinkedWebObjects(int tpId, System.Guid sharePointListName, int filterWebObjectTypes) {
            return base.Channel.ReadSharePointItemLinkedWebObjects(tpId, sharePointListName, filterWebObjectTypes);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadWebObject(System.Guid webObjectUid) {
            return base.Channel.ReadWebObject(webObjectUid);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadProjectWebObject(System.Guid projectUid, bool includeTaskObjects) {
            return base.Channel.ReadProjectWebObject(projectUid, includeTaskObjects);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadTaskWebObject(System.Guid taskUid) {
            return base.Channel.ReadTaskWebObject(taskUid);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadSharePointWebObject(int tpId, System.Guid sharePointListName) {
            return base.Channel.ReadSharePointWebObject(tpId, sharePointListName);
        }
        
        public SvcObjectLinkProvider.ObjectLinkProviderDataSet ReadObjectByDescription(string description) {
            return base.Channel.ReadObjectByDescription(description);
        }
        
        public int CreateWebObjectLinksByGuid(System.Guid webObjectUid, System.Guid[] webObjectUidsToLinkTo, SvcObjectLinkProvider.WebObjectLinkType[] linkTypes) {
            return base.Channel.CreateWebObjectLinksByGuid(webObjectUid, webObjectUidsToLinkTo, linkTypes);
        }
        
        public int CreateWebObjectLinks(SvcObjectLinkProvider.ObjectLinkProviderDataSet primaryDataSet, SvcObjectLinkProvider.ObjectLinkProviderDataSet linkDataSet, SvcObjectLinkProvider.WebObjectLinkType[] linkTypes) {
            return base.Channel.CreateWebObjectLinks(primaryDataSet, linkDataSet, linkTypes);
        }
        
        public void ReadOrCreateWebObjects(ref SvcObjectLinkProvider.ObjectLinkProviderDataSet lookupDataSet) {
            base.Channel.ReadOrCreateWebObjects(ref lookupDataSet);
        }
        
        public int DeleteWebObjectLink(System.Guid webObjectUid1, System.Guid webObjectUid2) {
            return base.Channel.DeleteWebObjectLink(webObjectUid1, webObjectUid2);
        }
        
        public void DeleteProjectWebObjects(System.Guid projectUid) {
            base.Channel.DeleteProjectWebObjects(projectUid);
        }
        
        public void DeleteWebObject(System.Guid webObjectUid) {
            base.Channel.DeleteWebObject(webObjectUid);
        }
        
        public SvcObjectLinkProvider.WebObjectLinkType ReadObjectLinkType(System.Guid object1, System.Guid object2) {
            return base.Channel.ReadObjectLinkType(object1, object2);
        }
    }
}

#pragma warning restore 1591
