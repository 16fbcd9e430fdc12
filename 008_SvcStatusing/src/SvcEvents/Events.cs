namespace SvcEvents {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Events/", ConfigurationName="SvcEvents.Events")]
    public interface Events {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Events/ReadEventsList", ReplyAction="*")]
        SvcEvents.EventsDataSet ReadEventsList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Events/CreateEventHandlerAssociations", ReplyAction="*")]
        void CreateEventHandlerAssociations(SvcEvents.EventHandlersDataSet eventHandlers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Events/UpdateEventHandlerAssociations", ReplyAction="*")]
        void UpdateEventHandlerAssociations(SvcEvents.EventHandlersDataSet eventHandlers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Events/ReadEventHandlerAssociationsForEvent", ReplyAction="*")]
        SvcEvents.EventHandlersDataSet ReadEventHandlerAssociationsForEvent(SvcEvents.PSEventID eventId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Events/ReadEventHandlerAssociation", ReplyAction="*")]
        SvcEvents.EventHandlersDataSet ReadEventHandlerAssociation(System.Guid eventHandlerUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Events/ReadEventHandlerAssociations", ReplyAction="*")]
        SvcEvents.EventHandlersDataSet ReadEventHandlerAssociations();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Events/DeleteEventHandlerAssociations", ReplyAction="*")]
        void DeleteEventHandlerAssociations(System.Guid[] eventHandlerUids);
    }
}
