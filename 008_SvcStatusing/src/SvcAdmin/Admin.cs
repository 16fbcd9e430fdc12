namespace SvcAdmin {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ConfigurationName="SvcAdmin.Admin")]
    public interface Admin {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetProjectProfessionalMinimumBuildNumbers", ReplyAction="*")]
        VersionsDataSet GetProjectProfessionalMinimumBuildNumbers();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetProjectProfessionalMinimumBuildNumbers", ReplyAction="*")]
        void SetProjectProfessionalMinimumBuildNumbers(VersionsDataSet versions);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateUserSyncSetting", ReplyAction="*")]
        void UpdateUserSyncSetting(UserSyncSettings userSyncSetting);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetADSyncReplacementCharacter", ReplyAction="*")]
        SetADSyncReplacementCharacterResponse SetADSyncReplacementCharacter(SetADSyncReplacementCharacterRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetADSyncReplacementCharacter", ReplyAction="*")]
        GetADSyncReplacementCharacterResponse GetADSyncReplacementCharacter(GetADSyncReplacementCharacterRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadFiscalPeriods", ReplyAction="*")]
        FiscalPeriodDataSet ReadFiscalPeriods(int fiscalYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadAllDefinedFiscalYears", ReplyAction="*")]
        FiscalYearDataSet ReadAllDefinedFiscalYears();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadTimeSheetSettings", ReplyAction="*")]
        TimeSheetSettingsDataSet ReadTimeSheetSettings();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateTimeSheetSettings", ReplyAction="*")]
        void UpdateTimeSheetSettings(TimeSheetSettingsDataSet dsDelta);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/IsCachingEnabled", ReplyAction="*")]
        bool IsCachingEnabled(CacheType cacheType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/EnableCaching", ReplyAction="*")]
        void EnableCaching(CacheType cacheType, bool enable);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadTimesheetManagers", ReplyAction="*")]
        TimesheetManagersDataSet ReadTimesheetManagers();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateTimesheetManagers", ReplyAction="*")]
        void UpdateTimesheetManagers(TimesheetManagersDataSet managers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetActiveDirectorySyncEnterpriseResourcePoolSettings2", ReplyAction="*")]
        ADSyncERPSettings2 GetActiveDirectorySyncEnterpriseResourcePoolSettings2();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetActiveDirectorySyncEnterpriseResourcePoolSettings2", ReplyAction="*")]
        void SetActiveDirectorySyncEnterpriseResourcePoolSettings2(ADSyncERPSettings2 settings);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetActiveDirectorySyncEnterpriseResourcePoolSettings", ReplyAction="*")]
        ADSyncERPSettings GetActiveDirectorySyncEnterpriseResourcePoolSettings();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetActiveDirectorySyncEnterpriseResourcePoolSettings", ReplyAction="*")]
        void SetActiveDirectorySyncEnterpriseResourcePoolSettings(ADSyncERPSettings settings);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetActiveDirectorySyncGroupSettings", ReplyAction="*")]
        ADSyncGroupSettings GetActiveDirectorySyncGroupSettings();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetActiveDirectorySyncGroupSettings", ReplyAction="*")]
        void SetActiveDirectorySyncGroupSettings(ADSyncGroupSettings settings);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/QueueADSyncJob", ReplyAction="*")]
        void QueueADSyncJob(System.Guid jobUid, bool erpSync, bool groupSync);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadLineClasses", ReplyAction="*")]
        TimesheetLineClassDataSet ReadLineClasses(LineClassType type, LineClassState classState);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadPeriods", ReplyAction="*")]
        TimePeriodDataSet ReadPeriods(PeriodState p0);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/PurgeTimesheetAuditLog", ReplyAction="*")]
        void PurgeTimesheetAuditLog();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadTimesheetAuditLog", ReplyAction="*")]
        TimesheetAuditExportDataSet ReadTimesheetAuditLog(System.DateTime auditStart, System.DateTime auditFinish, System.DateTime periodStart, System.DateTime periodFinish, AuditType auditType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateReportingPeriods", ReplyAction="*")]
        void UpdateReportingPeriods(TimePeriodDataSet dsDelta, bool validationOnly);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateLineClasses", ReplyAction="*")]
        void UpdateLineClasses(TimesheetLineClassDataSet dsDelta);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadPeriodsWithUnsubmittedTimesheet", ReplyAction="*")]
        UnsubmittedTimesheetDataSet ReadPeriodsWithUnsubmittedTimesheet(System.Guid[] periods);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetNotificationAdminInfoNoResult", ReplyAction="*")]
        int SetNotificationAdminInfoNoResult(string WADMIN_ORG_EMAIL_ADDRESS, string WADMIN_NTFY_FROM_EMAIL, string WADMIN_NTFY_EMAIL_TRAILER, string WADMIN_SMTP_SERVER_NAME, int WADMIN_SMTP_SERVER_PORT, string WADMIN_EMAIL_CHARSET);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ListInstalledLanguages", ReplyAction="*")]
        int[] ListInstalledLanguages();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadServerVersion", ReplyAction="*")]
        System.Data.DataSet ReadServerVersion();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadDepartments", ReplyAction="*")]
        DepartmentsDataSet ReadDepartments(int language);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadDepartmentsByEntity", ReplyAction="*")]
        DepartmentsDataSet ReadDepartmentsByEntity(System.Guid entityUid, System.Guid entityTypeUid, int language);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetSingleCurrencyEnforced", ReplyAction="*")]
        bool GetSingleCurrencyEnforced();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetSingleCurrencyEnforced", ReplyAction="*")]
        void SetSingleCurrencyEnforced(bool bEnforced);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetServerCurrency", ReplyAction="*")]
        string GetServerCurrency();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetServerCurrency", ReplyAction="*")]
        void SetServerCurrency(string sCurrency);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadStatusingSettings", ReplyAction="*")]
        StatusingSettingsDataSet ReadStatusingSettings();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateStatusingSettings", ReplyAction="*")]
        void UpdateStatusingSettings(StatusingSettingsDataSet dsDelta);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/QueueApplyResourceCapacityTimeRange", ReplyAction="*")]
        void QueueApplyResourceCapacityTimeRange(System.Guid jobUid, bool forceFullSync);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetDatabaseTimeout", ReplyAction="*")]
        int GetDatabaseTimeout(DatabaseTimeoutType timeoutType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetDatabaseTimeout", ReplyAction="*")]
        void SetDatabaseTimeout(DatabaseTimeoutType timeoutType, int timeout);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/GetCompatibilityMode", ReplyAction="*")]
        int GetCompatibilityMode();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Admin/SetCompatibilityMode", ReplyAction="*")]
        void SetCompatibilityMode(int mode);
    }
}
