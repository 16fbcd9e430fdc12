namespace SvcEvents {
	using System;
	using System.Diagnostics;
	using System.ServiceModel;
	using System.Xml.Serialization;
	
	
	[System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
	[System.Diagnostics.DebuggerStepThroughAttribute()]
	public class EventsClient : System.ServiceModel.ClientBase<SvcEvents.Events>, SvcEvents.Events {
		
		public EventsClient() {
		}
		
		public EventsClient(string endpointConfigurationName) : 
				base(endpointConfigurationName) {
		}
		
		public EventsClient(string endpointConfigurationName, string remoteAddress) : 
				base(endpointConfigurationName, remoteAddress) {
		}
		
		public EventsClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
				base(endpointConfigurationName, remoteAddress) {
		}
		
		public EventsClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
				base(binding, remoteAddress) {
		}
		
		public SvcEvents.EventsDataSet ReadEventsList() {
			return base.Channel.ReadEventsList();
		}
		
		public void CreateEventHandlerAssociations(SvcEvents.EventHandlersDataSet eventHandlers) {
			base.Channel.CreateEventHandlerAssociations(eventHandlers);
		}
		
		public void UpdateEventHandlerAssociations(SvcEvents.EventHandlersDataSet eventHandlers) {
			base.Channel.UpdateEventHandlerAssociations(eventHandlers);
		}
		
		public SvcEvents.EventHandlersDataSet ReadEventHandlerAssociationsForEvent(SvcEvents.PSEventID eventId) {
			return base.Channel.ReadEventHandlerAssociationsForEvent(eventId);
		}
		
		public SvcEvents.EventHandlersDataSet ReadEventHandlerAssociation(System.Guid eventHandlerUid) {
			return base.Channel.ReadEventHandlerAssociation(eventHandlerUid);
		}
		
		public SvcEvents.EventHandlersDataSet ReadEventHandlerAssociations() {
			return base.Channel.ReadEventHandlerAssociations();
		}
		
		public void DeleteEventHandlerAssociations(System.Guid[] eventHandlerUids) {
			base.Channel.DeleteEventHandlerAssociations(eventHandlerUids);
		}
	}
}
