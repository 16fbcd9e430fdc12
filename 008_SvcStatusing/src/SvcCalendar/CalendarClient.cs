namespace SvcCalendar {
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class CalendarClient : System.ServiceModel.ClientBase<Calendar>, Calendar {
        
        public CalendarClient() {
        }
        
        public CalendarClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public CalendarClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public CalendarClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public CalendarClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public void CheckOutCalendars(System.Guid[] array) {
            base.Channel.CheckOutCalendars(array);
        }
        
        public void CheckInCalendars(System.Guid[] array, bool force) {
            base.Channel.CheckInCalendars(array, force);
        }
        
        public void CreateCalendars(CalendarDataSet calendarDataSet, bool validateOnly, bool autoCheckIn) {
            base.Channel.CreateCalendars(calendarDataSet, validateOnly, autoCheckIn);
        }
        
        public void DeleteCalendars(System.Guid[] calendarGuids) {
            base.Channel.DeleteCalendars(calendarGuids);
        }
        
        public CalendarDataSet ListCalendars() {
            return base.Channel.ListCalendars();
        }
        
        public CalendarDataSet ReadCalendars(string filter, bool autoCheckOut) {
            return base.Channel.ReadCalendars(filter, autoCheckOut);
        }
        
        public void UpdateCalendars(CalendarDataSet calendarDataSet, bool validateOnly, bool autoCheckIn) {
            base.Channel.UpdateCalendars(calendarDataSet, validateOnly, autoCheckIn);
        }
    }
}
