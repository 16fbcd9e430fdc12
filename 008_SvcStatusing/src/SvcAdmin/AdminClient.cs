using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Runtime.Serialization;
using System.ServiceModel;
using System.ServiceModel.Channels;

namespace SvcAdmin
{

	[DebuggerStepThrough]
	[GeneratedCode("System.ServiceModel", "4.0.0.0")]
	public class AdminClient : ClientBase<Admin>, Admin
	{

		public AdminClient()
		{
		}

		public AdminClient(string endpointConfigurationName)
			: base(endpointConfigurationName)
		{
		}

		public AdminClient(string endpointConfigurationName, string remoteAddress)
			: base(endpointConfigurationName, remoteAddress)
		{
		}

		public AdminClient(string endpointConfigurationName, EndpointAddress remoteAddress)
			: base(endpointConfigurationName, remoteAddress)
		{
		}

		public AdminClient(Binding binding, EndpointAddress remoteAddress)
			: base(binding, remoteAddress)
		{
		}

		public VersionsDataSet GetProjectProfessionalMinimumBuildNumbers()
		{
			return Channel.GetProjectProfessionalMinimumBuildNumbers();
		}

		public void SetProjectProfessionalMinimumBuildNumbers(VersionsDataSet versions)
		{
			Channel.SetProjectProfessionalMinimumBuildNumbers(versions);
		}

		public void UpdateUserSyncSetting(UserSyncSettings userSyncSetting)
		{
			Channel.UpdateUserSyncSetting(userSyncSetting);
		}

		[EditorBrowsable(EditorBrowsableState.Advanced)]
		SetADSyncReplacementCharacterResponse Admin.SetADSyncReplacementCharacter(SetADSyncReplacementCharacterRequest request)
		{
			return Channel.SetADSyncReplacementCharacter(request);
		}

		public void SetADSyncReplacementCharacter(char? replacementCharacter)
		{
			SetADSyncReplacementCharacterRequest request = new SetADSyncReplacementCharacterRequest();
			request.replacementCharacter = replacementCharacter;
			SetADSyncReplacementCharacterResponse response = ((Admin)this).SetADSyncReplacementCharacter(request);
		}

		[EditorBrowsable(EditorBrowsableState.Advanced)]
		GetADSyncReplacementCharacterResponse Admin.GetADSyncReplacementCharacter(GetADSyncReplacementCharacterRequest request)
		{
			return Channel.GetADSyncReplacementCharacter(request);
		}

		public char? GetADSyncReplacementCharacter()
		{
			GetADSyncReplacementCharacterRequest request = new GetADSyncReplacementCharacterRequest();
			GetADSyncReplacementCharacterResponse response = ((Admin)this).GetADSyncReplacementCharacter(request);
			return response.GetADSyncReplacementCharacterResult;
		}

		public FiscalPeriodDataSet ReadFiscalPeriods(int fiscalYear)
		{
			return Channel.ReadFiscalPeriods(fiscalYear);
		}

		public FiscalYearDataSet ReadAllDefinedFiscalYears()
		{
			return Channel.ReadAllDefinedFiscalYears();
		}

		public TimeSheetSettingsDataSet ReadTimeSheetSettings()
		{
			return Channel.ReadTimeSheetSettings();
		}

		public void UpdateTimeSheetSettings(TimeSheetSettingsDataSet dsDelta)
		{
			Channel.UpdateTimeSheetSettings(dsDelta);
		}

		public bool IsCachingEnabled(CacheType cacheType)
		{
			return Channel.IsCachingEnabled(cacheType);
		}

		public void EnableCaching(CacheType cacheType, bool enable)
		{
			Channel.EnableCaching(cacheType, enable);
		}

		public TimesheetManagersDataSet ReadTimesheetManagers()
		{
			return Channel.ReadTimesheetManagers();
		}

		public void UpdateTimesheetManagers(TimesheetManagersDataSet managers)
		{
			Channel.UpdateTimesheetManagers(managers);
		}

		public ADSyncERPSettings2 GetActiveDirectorySyncEnterpriseResourcePoolSettings2()
		{
			return Channel.GetActiveDirectorySyncEnterpriseResourcePoolSettings2();
		}

		public void SetActiveDirectorySyncEnterpriseResourcePoolSettings2(ADSyncERPSettings2 settings)
		{
			Channel.SetActiveDirectorySyncEnterpriseResourcePoolSettings2(settings);
		}

		public ADSyncERPSettings GetActiveDirectorySyncEnterpriseResourcePoolSettings()
		{
			return Channel.GetActiveDirectorySyncEnterpriseResourcePoolSettings();
		}

		public void SetActiveDirectorySyncEnterpriseResourcePoolSettings(ADSyncERPSettings settings)
		{
			Channel.SetActiveDirectorySyncEnterpriseResourcePoolSettings(settings);
		}

		public ADSyncGroupSettings GetActiveDirectorySyncGroupSettings()
		{
			return Channel.GetActiveDirectorySyncGroupSettings();
		}

		public void SetActiveDirectorySyncGroupSettings(ADSyncGroupSettings settings)
		{
			Channel.SetActiveDirectorySyncGroupSettings(settings);
		}

		public void QueueADSyncJob(Guid jobUid, bool erpSync, bool groupSync)
		{
			Channel.QueueADSyncJob(jobUid, erpSync, groupSync);
		}

		public TimesheetLineClassDataSet ReadLineClasses(LineClassType type, LineClassState classState)
		{
			return Channel.ReadLineClasses(type, classState);
		}

		public TimePeriodDataSet ReadPeriods(PeriodState p0)
		{
			return Channel.ReadPeriods(p0);
		}

		public void PurgeTimesheetAuditLog()
		{
			Channel.PurgeTimesheetAuditLog();
		}

		public TimesheetAuditExportDataSet ReadTimesheetAuditLog(DateTime auditStart, DateTime auditFinish, DateTime periodStart, DateTime periodFinish, AuditType auditType)
		{
			return Channel.ReadTimesheetAuditLog(auditStart, auditFinish, periodStart, periodFinish, auditType);
		}

		public void UpdateReportingPeriods(TimePeriodDataSet dsDelta, bool validationOnly)
		{
			Channel.UpdateReportingPeriods(dsDelta, validationOnly);
		}

		public void UpdateLineClasses(TimesheetLineClassDataSet dsDelta)
		{
			Channel.UpdateLineClasses(dsDelta);
		}

		public UnsubmittedTimesheetDataSet ReadPeriodsWithUnsubmittedTimesheet(Guid[] periods)
		{
			return Channel.ReadPeriodsWithUnsubmittedTimesheet(periods);
		}

		public int SetNotificationAdminInfoNoResult(string WADMIN_ORG_EMAIL_ADDRESS, string WADMIN_NTFY_FROM_EMAIL, string WADMIN_NTFY_EMAIL_TRAILER, string WADMIN_SMTP_SERVER_NAME, int WADMIN_SMTP_SERVER_PORT, string WADMIN_EMAIL_CHARSET)
		{
			return Channel.SetNotificationAdminInfoNoResult(WADMIN_ORG_EMAIL_ADDRESS, WADMIN_NTFY_FROM_EMAIL, WADMIN_NTFY_EMAIL_TRAILER, WADMIN_SMTP_SERVER_NAME, WADMIN_SMTP_SERVER_PORT, WADMIN_EMAIL_CHARSET);
		}

		public int[] ListInstalledLanguages()
		{
			return Channel.ListInstalledLanguages();
		}

		public DataSet ReadServerVersion()
		{
			return Channel.ReadServerVersion();
		}

		public DepartmentsDataSet ReadDepartments(int language)
		{
			return Channel.ReadDepartments(language);
		}

		public DepartmentsDataSet ReadDepartmentsByEntity(Guid entityUid, Guid entityTypeUid, int language)
		{
			return Channel.ReadDepartmentsByEntity(entityUid, entityTypeUid, language);
		}

		public bool GetSingleCurrencyEnforced()
		{
			return Channel.GetSingleCurrencyEnforced();
		}

		public void SetSingleCurrencyEnforced(bool bEnforced)
		{
			Channel.SetSingleCurrencyEnforced(bEnforced);
		}

		public string GetServerCurrency()
		{
			return Channel.GetServerCurrency();
		}

		public void SetServerCurrency(string sCurrency)
		{
			Channel.SetServerCurrency(sCurrency);
		}

		public StatusingSettingsDataSet ReadStatusingSettings()
		{
			return Channel.ReadStatusingSettings();
		}

		public void UpdateStatusingSettings(StatusingSettingsDataSet dsDelta)
		{
			Channel.UpdateStatusingSettings(dsDelta);
		}

		public void QueueApplyResourceCapacityTimeRange(Guid jobUid, bool forceFullSync)
		{
			Channel.QueueApplyResourceCapacityTimeRange(jobUid, forceFullSync);
		}

		public int GetDatabaseTimeout(DatabaseTimeoutType timeoutType)
		{
			return Channel.GetDatabaseTimeout(timeoutType);
		}

		public void SetDatabaseTimeout(DatabaseTimeoutType timeoutType, int timeout)
		{
			Channel.SetDatabaseTimeout(timeoutType, timeout);
		}

		public int GetCompatibilityMode()
		{
			return Channel.GetCompatibilityMode();
		}

		public void SetCompatibilityMode(int mode)
		{
			Channel.SetCompatibilityMode(mode);
		}

	}

}

namespace SvcArchive
{

	[GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
	[DebuggerStepThrough]
	[DataContract(Name = "DefaultServerFault", Namespace = "http://Microsoft.Office.Project.Interfaces/")]
	[KnownType(typeof(ServerExecutionFault))]
	public class DefaultServerFault : ServerFault
	{

		public DefaultServerFault()
		{
		}

	}

}
