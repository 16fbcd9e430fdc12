#pragma warning disable 1591

namespace SvcNotifications {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public class NotificationsClient : System.ServiceModel.ClientBase<Notifications>, Notifications {
        public NotificationsClient() {
        }

        public NotificationsClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }

        public NotificationsClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }

        public NotificationsClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public NotificationsClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public void UpdateAlertSubscriptions(AlertSubscriptionInfoDataSet subscriptionDataset) {
            base.Channel.UpdateAlertSubscriptions(subscriptionDataset);
        }
        
        public AlertSubscriptionInfoDataSet ReadAlertSubscriptions() {
            return base.Channel.ReadAlertSubscriptions();
        }
        
        public void UpdateReminderSubscriptions(ReminderSubscriptionInfoDataSet subscriptionDataset) {
            base.Channel.UpdateReminderSubscriptions(subscriptionDataset);
        }
        
        public ReminderSubscriptionInfoDataSet ReadReminderSubscriptions() {
            return base.Channel.ReadReminderSubscriptions();
        }
    }
}
#pragma warning restore 1591
