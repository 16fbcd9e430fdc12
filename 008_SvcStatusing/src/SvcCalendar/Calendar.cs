namespace SvcCalendar {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Calendar/", ConfigurationName="SvcCalendar.Calendar")]
    public interface Calendar {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Calendar/CheckOutCalendars", ReplyAction="*")]
        void CheckOutCalendars(System.Guid[] array);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Calendar/CheckInCalendars", ReplyAction="*")]
        void CheckInCalendars(System.Guid[] array, bool force);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Calendar/CreateCalendars", ReplyAction="*")]
        void CreateCalendars(CalendarDataSet calendarDataSet, bool validateOnly, bool autoCheckIn);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Calendar/DeleteCalendars", ReplyAction="*")]
        void DeleteCalendars(System.Guid[] calendarGuids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Calendar/ListCalendars", ReplyAction="*")]
        CalendarDataSet ListCalendars();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Calendar/ReadCalendars", ReplyAction="*")]
        CalendarDataSet ReadCalendars(string filter, bool autoCheckOut);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Calendar/UpdateCalendars", ReplyAction="*")]
        void UpdateCalendars(CalendarDataSet calendarDataSet, bool validateOnly, bool autoCheckIn);
    }
}
