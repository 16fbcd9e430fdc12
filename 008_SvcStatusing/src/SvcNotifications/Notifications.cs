namespace SvcNotifications {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Notifications/", ConfigurationName="SvcNotifications.Notifications")]
    public interface Notifications {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Notifications/UpdateAlertSubscriptions", ReplyAction="*")]
        void UpdateAlertSubscriptions(AlertSubscriptionInfoDataSet subscriptionDataset);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Notifications/ReadAlertSubscriptions", ReplyAction="*")]
        AlertSubscriptionInfoDataSet ReadAlertSubscriptions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Notifications/UpdateReminderSubscriptions", ReplyAction="*")]
        void UpdateReminderSubscriptions(ReminderSubscriptionInfoDataSet subscriptionDataset);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Notifications/ReadReminderSubscriptions", ReplyAction="*")]
        ReminderSubscriptionInfoDataSet ReadReminderSubscriptions();
    }
}
