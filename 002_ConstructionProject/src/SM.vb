Imports System.ComponentModel
Imports Microsoft.Office.Interop

''' <summary>
''' Settings manager: the one place the add-in reads its settings from. Paths come from TPPath,
''' named settings from the two settings stores (shared and per-user), flags of the add-in from
''' its registry key, and the working copies below are filled by LoadSettings each time the
''' settings store is loaded.
''' </summary>
Friend NotInheritable Class SM
    Inherits TPPath

    Private Sub New()
    End Sub

#Region "Stores and users"
    ''' <summary>Shared (organisation) settings; Connect.SettingsInit creates it.</summary>
    Friend Shared settingsStoreManager As SettingsStore
    ''' <summary>Per-user settings; Connect.SettingsInit creates it.</summary>
    Friend Shared usersSettingsStoreManager As SettingsStore

    Friend Shared CurrentUser As User
    Friend Shared UserList As BindingList(Of User)

    Friend Shared Smeta As New SmetaSettings
    Friend Shared RBM As New RBMSettings

    Private Shared _proxySet As ProxySettings
    ''' <summary>Proxy settings, read from the add-in's registry key on first use.</summary>
    Friend Shared ReadOnly Property ProxySet As ProxySettings
        Get
            If _proxySet Is Nothing Then _proxySet = New ProxySettings
            Return _proxySet
        End Get
    End Property

    Private Shared _contactFieldList As BindingList(Of SsContactField)
    ''' <summary>
    ''' CRM contact fields. Setting Nothing makes the next read fetch the list again from the
    ''' database; with no connection the list is empty.
    ''' </summary>
    Friend Shared Property ContactFieldList As BindingList(Of SsContactField)
        Get
            If _contactFieldList Is Nothing Then
                If UltraXLS.CommonMisc.db IsNot Nothing Then
                    _contactFieldList = SsContactField.GetList()
                Else
                    _contactFieldList = New BindingList(Of SsContactField)
                End If
            End If
            Return _contactFieldList
        End Get
        Set(value As BindingList(Of SsContactField))
            _contactFieldList = value
        End Set
    End Property

    Private Shared _computerID As String
    ''' <summary>Identifies this computer to the licence service: a hash of the machine name.</summary>
    Friend Shared ReadOnly Property ComputerID As String
        Get
            If _computerID Is Nothing Then
                _computerID = HashSvc.HexString(HashSvc.Hash16(Environment.MachineName.ToUpperInvariant() & "\" & Environment.UserDomainName.ToUpperInvariant()))
            End If
            Return _computerID
        End Get
    End Property

    ''' <summary>
    ''' Interface language as an EnumLanguage name (RU, EN, UK). The "Language" value of the add-in's
    ''' key wins; otherwise the current UI culture decides, and any other language gives EN.
    ''' </summary>
    Friend Shared ReadOnly Property Language As String
        Get
            Dim lang As String = RegString("Language")
            If lang = String.Empty Then lang = Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName
            Dim value As EnumLanguage
            If [Enum].TryParse(lang, True, value) AndAlso [Enum].IsDefined(GetType(EnumLanguage), value) AndAlso value <> EnumLanguage.Any Then
                Return value.ToString()
            End If
            Return EnumLanguage.EN.ToString()
        End Get
    End Property
#End Region

#Region "Registry"
    Friend Const RegIsSettingsInWeb As String = "IsSettingsInWeb"
    Friend Const RegSettingsFolder As String = "SettingsFolder"
    Friend Const RegSharedSettingsFolder As String = "SharedSettingsFolder"
    Private Const RegDirectorySharing As String = "DirectorySharingPath"

    Private Shared Function RegString(name As String) As String
        Dim value As Object = My.Computer.Registry.GetValue(TPRegistry.appRegistryKey, name, Nothing)
        If value Is Nothing Then Return String.Empty
        Return value.ToString()
    End Function

    Private Shared Function RegBool(name As String) As Boolean
        Dim value As String = RegString(name)
        Dim result As Boolean
        If Boolean.TryParse(value, result) Then Return result
        Dim number As Integer
        If Integer.TryParse(value, number) Then Return number <> 0
        Return False
    End Function

    ''' <summary>The shared root folder as stored in the add-in's registry key.</summary>
    Friend Shared Property RegDirectorySharingPath As String
        Get
            Return RegString(RegDirectorySharing)
        End Get
        Set(value As String)
            My.Computer.Registry.SetValue(TPRegistry.appRegistryKey, RegDirectorySharing, If(value, String.Empty))
        End Set
    End Property

    ''' <summary>Whether configurations are kept on the web service (Connect resets it at every start).</summary>
    Friend Shared IsSettingsInWeb As Boolean = False
    ''' <summary>Set while the web service cannot be reached.</summary>
    Friend Shared UseLocalMode As Boolean = False

    ''' <summary>Test environment: the "IsTestEnv" value of the add-in's key.</summary>
    Friend Shared ReadOnly Property IsTestEnv As Boolean
        Get
            Return RegBool("IsTestEnv")
        End Get
    End Property

    Friend Shared ReadOnly Property tesSqlServer As String
        Get
            Return RegString("tesSqlServer")
        End Get
    End Property
    Friend Shared ReadOnly Property tesDbName As String
        Get
            Return RegString("tesDbName")
        End Get
    End Property
    Friend Shared ReadOnly Property tesSqlUser As String
        Get
            Return RegString("tesSqlUser")
        End Get
    End Property
    Friend Shared ReadOnly Property tesSqlPassword As String
        Get
            Return RegString("tesSqlPassword")
        End Get
    End Property

    ''' <summary>
    ''' False until Connect's start has copied the distribution configurations once; stored in the
    ''' add-in's key so the copy happens on the first start only.
    ''' </summary>
    Friend Shared Property IsFirsInstallation As Boolean
        Get
            Return RegBool("IsFirsInstallation")
        End Get
        Set(value As Boolean)
            My.Computer.Registry.SetValue(TPRegistry.appRegistryKey, "IsFirsInstallation", value.ToString())
        End Set
    End Property
#End Region

#Region "Run state"
    ''' <summary>Suppresses the host event handlers while the add-in itself changes projects.</summary>
    Friend Shared SilenceMode As Boolean = False
    ''' <summary>"---" means not read yet: TP_Smeta.RegFilePath then reads it from the registry.</summary>
    Friend Shared SmetaFilePath As String = "---"
    Friend Shared SmetaTemplateXmlFileName As String = "SmetaTemplate"
    Friend Shared exportType As ExcelExportType = ExcelExportType.OneSchema
    Friend Shared isSucceed As Boolean = True
    ''' <summary>-1: no summary task chosen, the whole project is used.</summary>
    Friend Shared SummaryTaskId As Integer = -1
    Friend Shared RBMKeepProjCalc As Boolean = False
    Friend Shared RBMProjCalcCopy As ResourceBudget.ProjectCalculator
    Friend Shared CurrLicense As String = String.Empty
    Friend Shared CurrLicenseExpDate As Date? = Nothing
    Friend Shared SyncFolders As SyncFolderList
    Friend Shared ActiveProjectFieldSettings As String = String.Empty
    ''' <summary>The task table the add-in applies and edits.</summary>
    Friend Const TableEntry As String = "Entry"
#End Region

#Region "Custom fields (filled by LoadSettings)"
    Friend Shared cfCost As String = String.Empty, CostFieldId As Integer
    Friend Shared cfCostWeightKoeff As String = String.Empty, CostWeightKoeffFieldId As Integer
    Friend Shared cfDebug As String = String.Empty, DebugFieldId As Integer
    Friend Shared cfDurNorm As String = String.Empty, DurNormFieldId As Integer
    Friend Shared cfLevel As String = String.Empty, LevelFieldId As Integer
    Friend Shared cfMinDuration As String = String.Empty, MinDurationFieldId As Integer
    Friend Shared cfNSubProj As String = String.Empty, NSubProjFieldId As Integer
    Friend Shared cfProdVol As String = String.Empty, ProdVolFieldId As Integer
    Friend Shared cfProjEPS As String = String.Empty, ProjEPSFieldId As Integer
    Friend Shared cfProjResp As String = String.Empty, ProjRespFieldId As Integer
    Friend Shared cfTaskEPS As String = String.Empty, TaskEPSFieldId As Integer
    Friend Shared cfTaskResp As String = String.Empty, TaskRespFieldId As Integer
    Friend Shared cfTemplate As String = String.Empty, TemplateFieldId As Integer
    Friend Shared cfTemplate2 As String = String.Empty, Template2FieldId As Integer
    Friend Shared cfWSS As String = String.Empty, WSSFieldId As Integer
    Friend Shared cfWeightKoeff As String = String.Empty, WeightKoeffFieldId As Integer
    Friend Shared cfWork As String = String.Empty, WorkFieldId As Integer
    Friend Shared FullCodeFieldId, ShortCodeFieldId, PercentWorkCompleteFieldId As Integer
    Friend Shared Group_FieldId, Position_FieldId, TaskType_FieldId, TypeConnect_FieldId As Integer
    Friend Shared Responsible_FieldId, BlockResourceGroup_FieldId As Integer
    Friend Shared Excel_DocsSchema_FieldId, Excel_UniqueID_FieldId As Integer

    ' Resource budget assignment fields.
    Friend Shared cfRBActualMode As String = String.Empty
    Friend Shared cfRBAssnResKind As String = String.Empty
    Friend Shared cfRBCalcMode As String = String.Empty
    Friend Shared cfRBCorrection As String = String.Empty
    Friend Shared cfRBFixedExpense As String = String.Empty
    Friend Shared cfRBFormula As String = String.Empty
    Friend Shared cfRBNormCode As String = String.Empty
    Friend Shared cfRBProductivity As String = String.Empty
    Friend Shared cfRBQuantity As String = String.Empty
    Friend Shared cfRBRate As String = String.Empty
    Friend Shared cfRBUtilization As String = String.Empty

    ''' <summary>Names of the fields copied between tasks (comma separated lists).</summary>
    Friend Shared CustomFields As String = String.Empty
    Friend Shared TaskCustomFields As String = String.Empty
    Friend Shared workVolGroupName As String = String.Empty
#End Region

#Region "Turbo Risk Manager"
    Friend Shared iter As Integer = 1000
    Friend Shared reserve As Double = 0
    Friend Shared estimateBudg As Boolean = False
    Friend Shared optimizeCalc As Boolean = False
    Friend Shared roundToDays As Boolean = False
    Friend Shared useEvents As Boolean = False
    Friend Shared reserveTask As Boolean = False

    ''' <summary>The field reserved in the field settings for a risk role ("RISK.TRM…"), or Nothing.</summary>
    Private Shared Function ReservedField(reservedBy As String) As String
        If FieldSettings Is Nothing OrElse FieldSettings.Columns.Count = 0 Then Return Nothing
        For Each row As DataRow In FieldSettings.Rows
            If row.RowState = DataRowState.Deleted Then Continue For
            If Not IsDBNull(row(SettingsTable.Const_ReservedBy)) AndAlso CStr(row(SettingsTable.Const_ReservedBy)) = reservedBy Then
                Return CStr(row(SettingsTable.Const_FieldName))
            End If
        Next
        Return Nothing
    End Function
    Friend Shared ReadOnly Property cfTRMOptDuration As String
        Get
            Return ReservedField("RISK.TRMOptDuration")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMEstDuration As String
        Get
            Return ReservedField("RISK.TRMEstDuration")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMPesDuration As String
        Get
            Return ReservedField("RISK.TRMPesDuration")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMPreciseDuration As String
        Get
            Return ReservedField("RISK.TRMPreciseDuration")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMDurationDisp As String
        Get
            Return ReservedField("RISK.TRMDurationDisp")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMOptCost As String
        Get
            Return ReservedField("RISK.TRMOptCost")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMEstCost As String
        Get
            Return ReservedField("RISK.TRMEstCost")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMPesCost As String
        Get
            Return ReservedField("RISK.TRMPesCost")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMPreciseCost As String
        Get
            Return ReservedField("RISK.TRMPreciseCost")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMCostDisp As String
        Get
            Return ReservedField("RISK.TRMCostDisp")
        End Get
    End Property
    Friend Shared ReadOnly Property cfTRMOutlineCode As String
        Get
            Return ReservedField("RISK.TRMOutlineCode")
        End Get
    End Property
#End Region

#Region "Store-backed settings"
    Private Shared Function GetSetting(name As String, Optional store As SettingsStore = Nothing) As String
        If store Is Nothing Then store = settingsStoreManager
        If store Is Nothing Then Return String.Empty
        Return store.GetItem(name)
    End Function

    Private Shared Function GetSettingBool(name As String, Optional defaultValue As Boolean = False) As Boolean
        If settingsStoreManager Is Nothing Then Return defaultValue
        Return settingsStoreManager.GetBool(name, defaultValue)
    End Function

    Private Shared Sub SetSetting(name As String, value As String)
        settingsStoreManager.SetItem(name, value)
        settingsStoreManager.Save()
    End Sub

    Friend Shared ReadOnly Property Not_ShowFirstStartScreen As Boolean
        Get
            Return GetSettingBool("Not_ShowFirstStartScreen")
        End Get
    End Property
    Friend Shared ReadOnly Property UseEpPlusReport As Boolean
        Get
            Return GetSettingBool("UseEpPlusReport")
        End Get
    End Property
    Friend Shared ReadOnly Property UltraVisible As Boolean
        Get
            Return GetSettingBool("ShowUltraRibbon")
        End Get
    End Property
    Friend Shared ReadOnly Property UltraDontPublishDetailResources As Boolean
        Get
            Return GetSettingBool("UltraDontPublishDetailResources")
        End Get
    End Property
    Friend Shared ReadOnly Property TemplFolder As String
        Get
            Return GetSetting("TemplFolder")
        End Get
    End Property
    Friend Shared ReadOnly Property DefaultTemplateName As String
        Get
            Return GetSetting("DefaultTemplateName")
        End Get
    End Property
    Friend Shared ReadOnly Property woTempl As Boolean
        Get
            Return GetSettingBool("woTempl")
        End Get
    End Property
    Friend Shared ReadOnly Property DeadlineTaskName As String
        Get
            Return GetSetting("DeadlineTaskName")
        End Get
    End Property
    Friend Shared ReadOnly Property resMove As String
        Get
            Return GetSetting("resMove")
        End Get
    End Property
    Friend Shared ReadOnly Property nameIsNumber As Boolean
        Get
            Return GetSettingBool("nameIsNumber")
        End Get
    End Property
    Friend Shared ReadOnly Property needRound As Boolean
        Get
            Return GetSettingBool("needRound")
        End Get
    End Property
    ''' <summary>Percent added to the optimistic duration; empty or not a number gives 0.</summary>
    Friend Shared ReadOnly Property minDuration As Double
        Get
            Return ToDouble(GetSetting("minDuration"))
        End Get
    End Property
    Friend Shared ReadOnly Property maxDuration As Double
        Get
            Return ToDouble(GetSetting("maxDuration"))
        End Get
    End Property
    Friend Shared ReadOnly Property MSPDB_Draft As String
        Get
            Dim name As String = GetSetting("MSPDB_Draft")
            Return If(name = String.Empty, "ProjectServer_Draft", name)
        End Get
    End Property
    Friend Shared ReadOnly Property CheckUpdates_check As String
        Get
            Return GetSetting("CheckUpdates_check")
        End Get
    End Property
    Friend Shared ReadOnly Property CheckUpdates_notify As Boolean
        Get
            Return GetSettingBool("CheckUpdates_notify")
        End Get
    End Property
    Friend Shared ReadOnly Property CheckUpdates_url As String
        Get
            Return GetSetting("CheckUpdates_url")
        End Get
    End Property
    Friend Shared ReadOnly Property LinkedPositionExpression As String
        Get
            Return GetSetting("LinkedPositionExpression")
        End Get
    End Property
    Friend Shared ReadOnly Property SmetaLoadResAuto As Boolean
        Get
            Return GetSettingBool("SmetaLoadResAuto")
        End Get
    End Property
    Friend Shared ReadOnly Property SmetaLoadResAuto_All As Boolean
        Get
            Return GetSettingBool("SmetaLoadResAuto_All")
        End Get
    End Property
    Friend Shared ReadOnly Property SmetaLoadResAuto_Mat As Boolean
        Get
            Return GetSettingBool("SmetaLoadResAuto_Mat")
        End Get
    End Property
    Friend Shared ReadOnly Property SmetaLoadResAuto_Mech As Boolean
        Get
            Return GetSettingBool("SmetaLoadResAuto_Mech")
        End Get
    End Property
    Friend Shared ReadOnly Property SmetaLoadResAuto_Pos As Boolean
        Get
            Return GetSettingBool("SmetaLoadResAuto_Pos")
        End Get
    End Property
    Friend Shared ReadOnly Property SmetaLoadResAuto_Work As Boolean
        Get
            Return GetSettingBool("SmetaLoadResAuto_Work")
        End Get
    End Property

    Friend Shared Property ConstructionTemplate As String
        Get
            Return GetSetting("ConstructionTemplate")
        End Get
        Set(value As String)
            SetSetting("ConstructionTemplate", value)
        End Set
    End Property
    Friend Shared Property TaskToLoadSmeta As String
        Get
            Return GetSetting("TaskToLoadSmeta")
        End Get
        Set(value As String)
            SetSetting("TaskToLoadSmeta", value)
        End Set
    End Property
    Friend Shared Property STMFolder As String
        Get
            Return GetSetting("STMFolder")
        End Get
        Set(value As String)
            SetSetting("STMFolder", value)
        End Set
    End Property
    ''' <summary>Time unit of the master project's publication; weeks when not set.</summary>
    Friend Shared Property MasterPublishPeriod As MSProject.PjTimescaleUnit
        Get
            Dim value As String = GetSetting("MasterPublishPeriod")
            If IsNumeric(value) Then Return CType(CInt(value), MSProject.PjTimescaleUnit)
            Return MSProject.PjTimescaleUnit.pjTimescaleWeeks
        End Get
        Set(value As MSProject.PjTimescaleUnit)
            SetSetting("MasterPublishPeriod", CInt(value).ToString())
        End Set
    End Property

    ' Per-user settings.
    Friend Shared ReadOnly Property MyGroup As String
        Get
            Return GetSetting("MyGroup", usersSettingsStoreManager)
        End Get
    End Property
    Friend Shared ReadOnly Property MyResource As String
        Get
            Return GetSetting("MyResource", usersSettingsStoreManager)
        End Get
    End Property
    Friend Shared Property inboxProjectPath As String
        Get
            Return GetSetting("inboxProject", usersSettingsStoreManager)
        End Get
        Set(value As String)
            usersSettingsStoreManager.SetItem("inboxProject", value)
        End Set
    End Property
    ''' <summary>The folder received documents are saved to: the stored folder, else the user's inbox folder.</summary>
    Friend Shared ReadOnly Property incomingDocsFolder As String
        Get
            Dim folder As String = GetSetting("incomingDocsFolder")
            If folder = String.Empty Then folder = InboxFolderPath
            Return folder
        End Get
    End Property
    ''' <summary>The exchange-forms folder: the stored folder, else the local-folders root.</summary>
    Friend Shared ReadOnly Property LFExFormFolderPath As String
        Get
            Dim folder As String = GetSetting("LFExFormFolder")
            If folder = String.Empty Then folder = LFFolderPath.TrimEnd("\"c)
            Return folder
        End Get
    End Property

    ' Mail.
    Friend Shared ReadOnly Property smtpHost As String
        Get
            Return GetSetting("smtpHost")
        End Get
    End Property
    Friend Shared ReadOnly Property smtpPort As String
        Get
            Return GetSetting("smtpPort")
        End Get
    End Property
    Friend Shared ReadOnly Property smtpUser As String
        Get
            Return GetSetting("smtpUser")
        End Get
    End Property
    Friend Shared ReadOnly Property smtpPassword As String
        Get
            Return CryptManager.Decrypt(GetSetting("smtpPassword"))
        End Get
    End Property
    Friend Shared ReadOnly Property smtpEmail As String
        Get
            Return GetSetting("smtpEmail")
        End Get
    End Property
    Friend Shared ReadOnly Property smtpSsl As Boolean
        Get
            Return GetSettingBool("smtpSsl")
        End Get
    End Property
    Friend Shared ReadOnly Property smtpAutorization As Boolean
        Get
            Return GetSettingBool("smtpAutorization")
        End Get
    End Property
    Friend Shared ReadOnly Property pop3Host As String
        Get
            Return GetSetting("pop3Host")
        End Get
    End Property
    Friend Shared ReadOnly Property pop3Port As String
        Get
            Return GetSetting("pop3Port")
        End Get
    End Property
    Friend Shared ReadOnly Property pop3User As String
        Get
            Return GetSetting("pop3User")
        End Get
    End Property
    Friend Shared ReadOnly Property pop3Password As String
        Get
            Return CryptManager.Decrypt(GetSetting("pop3Password"))
        End Get
    End Property
    Friend Shared ReadOnly Property pop3Ssl As Boolean
        Get
            Return GetSettingBool("pop3Ssl")
        End Get
    End Property
    Friend Shared ReadOnly Property imapHost As String
        Get
            Return GetSetting("imapHost")
        End Get
    End Property
    Friend Shared ReadOnly Property imapPort As String
        Get
            Return GetSetting("imapPort")
        End Get
    End Property
    Friend Shared ReadOnly Property imapUser As String
        Get
            Return GetSetting("imapUser")
        End Get
    End Property
    Friend Shared ReadOnly Property imapPassword As String
        Get
            Return CryptManager.Decrypt(GetSetting("imapPassword"))
        End Get
    End Property
    Friend Shared ReadOnly Property imapSsl As Boolean
        Get
            Return GetSettingBool("imapSsl")
        End Get
    End Property
    ''' <summary>UID of the last mail read from the IMAP inbox; 0 when none was read.</summary>
    Friend Shared Property imapLastMessageUID As Integer
        Get
            Dim value As String = GetSetting("lastMessageUID")
            If IsNumeric(value) Then Return CInt(value)
            Return 0
        End Get
        Set(value As Integer)
            SetSetting("lastMessageUID", value.ToString())
        End Set
    End Property

    ' Document services.
    Friend Shared ReadOnly Property communicationType As String
        Get
            Dim value As String = GetSetting("communicationType")
            Return If(value = String.Empty, "LocalFolders", value)
        End Get
    End Property
    Friend Shared ReadOnly Property lfReadyForImportRestr As Boolean
        Get
            Return GetSettingBool("lfReadyForImportRestr")
        End Get
    End Property
    Friend Shared ReadOnly Property sdUser As String
        Get
            Return GetSetting("sdUser")
        End Get
    End Property
    Friend Shared ReadOnly Property sdPassword As String
        Get
            Return CryptManager.Decrypt(GetSetting("sdPassword"))
        End Get
    End Property
    Friend Shared ReadOnly Property sdFolderPath As String
        Get
            Return GetSetting("sdFolderPath")
        End Get
    End Property
    Friend Shared ReadOnly Property sdReadyForImportRestr As Boolean
        Get
            Return GetSettingBool("sdReadyForImportRestr")
        End Get
    End Property
    Friend Shared ReadOnly Property spSiteUrl As String
        Get
            Return GetSetting("spSiteUrl")
        End Get
    End Property
    Friend Shared ReadOnly Property spUser As String
        Get
            Return GetSetting("spUser")
        End Get
    End Property
    Friend Shared ReadOnly Property spPassword As String
        Get
            Return CryptManager.Decrypt(GetSetting("spPassword"))
        End Get
    End Property
    Friend Shared ReadOnly Property spLib As String
        Get
            Return GetSetting("spLib")
        End Get
    End Property
    Friend Shared ReadOnly Property spReadyForImportRestr As Boolean
        Get
            Return GetSettingBool("spReadyForImportRestr")
        End Get
    End Property
    Friend Shared ReadOnly Property spReadyColumn As String
        Get
            Return GetSetting("spReadyColumn")
        End Get
    End Property
    Friend Shared ReadOnly Property spReadyValue As String
        Get
            Return GetSetting("spReadyValue")
        End Get
    End Property
    Friend Shared ReadOnly Property spoSiteUrl As String
        Get
            Return GetSetting("spoSiteUrl")
        End Get
    End Property
    Friend Shared ReadOnly Property spoUser As String
        Get
            Return GetSetting("spoUser")
        End Get
    End Property
    Friend Shared ReadOnly Property spoPassword As String
        Get
            Return CryptManager.Decrypt(GetSetting("spoPassword"))
        End Get
    End Property
    Friend Shared ReadOnly Property spoLib As String
        Get
            Return GetSetting("spoLib")
        End Get
    End Property
    Friend Shared ReadOnly Property spoReadyForImportRestr As Boolean
        Get
            Return GetSettingBool("spoReadyForImportRestr")
        End Get
    End Property
    Friend Shared ReadOnly Property spoReadyColumn As String
        Get
            Return GetSetting("spoReadyColumn")
        End Get
    End Property

    Private Shared Function ToDouble(value As String) As Double
        Dim result As Double
        If Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, result) Then Return result
        If Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, result) Then Return result
        Return 0
    End Function
#End Region

#Region "Loading"
    ''' <summary>
    ''' Fills the working copies from the shared settings store. SettingsStore.Load calls it after
    ''' every load; before the store exists it does nothing.
    ''' </summary>
    Friend Shared Sub LoadSettings()
        Dim store As SettingsStore = settingsStoreManager
        If store Is Nothing Then Exit Sub

        store.FillSettingValue("cfCost", cfCost, CostFieldId)
        store.FillSettingValue("cfCostWeightKoeff", cfCostWeightKoeff, CostWeightKoeffFieldId)
        store.FillSettingValue("cfDebug", cfDebug, DebugFieldId)
        store.FillSettingValue("cfDurNorm", cfDurNorm, DurNormFieldId)
        store.FillSettingValue("cfLevel", cfLevel, LevelFieldId)
        store.FillSettingValue("cfMinDuration", cfMinDuration, MinDurationFieldId)
        store.FillSettingValue("cfNSubProj", cfNSubProj, NSubProjFieldId)
        store.FillSettingValue("cfProdVol", cfProdVol, ProdVolFieldId)
        store.FillSettingValue("cfProjEPS", cfProjEPS, ProjEPSFieldId)
        store.FillSettingValue("cfProjResp", cfProjResp, ProjRespFieldId)
        store.FillSettingValue("cfTaskEPS", cfTaskEPS, TaskEPSFieldId)
        store.FillSettingValue("cfTaskResp", cfTaskResp, TaskRespFieldId)
        store.FillSettingValue("cfTemplate", cfTemplate, TemplateFieldId)
        store.FillSettingValue("cfTemplate2", cfTemplate2, Template2FieldId)
        store.FillSettingValue("cfWSS", cfWSS, WSSFieldId)
        store.FillSettingValue("cfWeightKoeff", cfWeightKoeff, WeightKoeffFieldId)
        store.FillSettingValue("cfWork", cfWork, WorkFieldId)

        Dim name As String = String.Empty
        store.FillSettingValue("cfFullCode", name, FullCodeFieldId)
        store.FillSettingValue("cfShortCode", name, ShortCodeFieldId)
        store.FillSettingValue("cfPercentWorkComplete", name, PercentWorkCompleteFieldId)
        store.FillSettingValue("cfGroup", name, Group_FieldId)
        store.FillSettingValue("cfPosition", name, Position_FieldId)
        store.FillSettingValue("cfTaskType", name, TaskType_FieldId)
        store.FillSettingValue("cfTypeConnect", name, TypeConnect_FieldId)
        store.FillSettingValue("cfSupervisor", name, Responsible_FieldId)
        store.FillSettingValue("cfResourceGroup", name, BlockResourceGroup_FieldId)
        store.FillSettingValue("cf_Excel_DocsSchema", name, Excel_DocsSchema_FieldId)
        store.FillSettingValue("cf_Excel_UniqueID", name, Excel_UniqueID_FieldId)

        cfRBActualMode = store.GetItem("cfRBActualMode")
        cfRBAssnResKind = store.GetItem("cfRBAssnResKind")
        cfRBCalcMode = store.GetItem("cfRBCalcMode")
        cfRBCorrection = store.GetItem("cfRBCorrection")
        cfRBFixedExpense = store.GetItem("cfRBFixedExpense")
        cfRBFormula = store.GetItem("cfRBFormula")
        cfRBNormCode = store.GetItem("cfRBNormCode")
        cfRBProductivity = store.GetItem("cfRBProductivity")
        cfRBQuantity = store.GetItem("cfRBQuantity")
        cfRBRate = store.GetItem("cfRBRate")
        cfRBUtilization = store.GetItem("cfRBUtilization")

        CustomFields = store.GetItem("CustomFields")
        TaskCustomFields = store.GetItem("TaskCustomFields")
        workVolGroupName = My.Resources.ObjectDependentStrings.workVolResName

        Dim iterText As String = store.GetItem("TRM_iter")
        If IsNumeric(iterText) Then iter = CInt(iterText)
        reserve = ToDouble(store.GetItem("TRM_reserve")) / 100
        estimateBudg = store.GetBool("TRM_estimateBudg", False)
        optimizeCalc = store.GetBool("TRM_optimizeCalc", False)
        roundToDays = store.GetBool("TRM_roundToDays", False)
        useEvents = store.GetBool("TRM_useEvents", False)
        reserveTask = store.GetBool("TRM_reserveTask", False)

        SyncFolders = New SyncFolderList(store.GetItem("SyncFolders"))

        Smeta.LoadSettings()
        RBM.LoadSettings()
    End Sub

    ''' <summary>Writes the synchronised folders back to the shared store.</summary>
    Friend Shared Sub SaveSyncFolders()
        If SyncFolders Is Nothing Then Exit Sub
        SetSetting("SyncFolders", SyncFolders.ToString())
    End Sub
#End Region

#Region "Field settings"
    ''' <summary>Field settings of the whole organisation (CustomFieldSet.xml).</summary>
    Friend Shared GlobalFieldSettings As SettingsTable
    ''' <summary>Field settings of the file bound to the project (ActiveProjectFieldSettings), or Nothing.</summary>
    Friend Shared LocalFieldSettings As SettingsTable
    Private Shared _fieldSettings As SettingsTable

    ''' <summary>The settings in force: the project's own when bound and loaded, else the global ones.</summary>
    Friend Shared ReadOnly Property FieldSettings As SettingsTable
        Get
            If _fieldSettings Is Nothing Then InitCFSettings(False, False, Nothing, False)
            Return _fieldSettings
        End Get
    End Property

    ''' <summary>
    ''' (Re)reads the field settings. The global table is read when missing or when reload is set;
    ''' the project table is read again when reload is set. A failed read goes to onError when
    ''' given, and is shown when showErrors is set. notifyLocal shows a failed read of the project
    ''' file.
    ''' </summary>
    Friend Shared Sub InitCFSettings(showErrors As Boolean, reload As Boolean, onError As Action(Of Exception), notifyLocal As Boolean)
        Try
            If GlobalFieldSettings Is Nothing OrElse reload Then
                If (IO.File.Exists(DefaultSettingsPath & "\" & cfSettingsXml)) AndAlso (Not IO.File.Exists(GlobalFieldSettingsFile)) Then
                    IO.File.Copy(DefaultSettingsPath & "\" & cfSettingsXml, GlobalFieldSettingsFile)
                End If
                Dim table As New SettingsTable("CustomFieldSet")
                If Not table.LoadFromXMl(GlobalFieldSettingsFile, "CustomFieldSet") Then
                    Throw New Exception(My.Resources.strings.ERR_CANT_READ_CUSTOMFIELDS_GLOBAL)
                End If
                GlobalFieldSettings = table
            End If
        Catch ex As Exception
            If GlobalFieldSettings Is Nothing Then GlobalFieldSettings = New SettingsTable("CustomFieldSet")
            If onError IsNot Nothing Then onError(ex)
            If showErrors AndAlso onError Is Nothing Then MsgBox(ex.Message)
        End Try

        If reload OrElse (LocalFieldSettings Is Nothing AndAlso ActiveProjectFieldSettings <> String.Empty) Then
            LocalFieldSettings = Nothing
            If ActiveProjectFieldSettings <> String.Empty Then
                Dim path As String = LocalFieldSettingsPath & IO.Path.DirectorySeparatorChar & ActiveProjectFieldSettings
                Dim table As New SettingsTable("VisualColumns")
                If table.LoadFromXMl(path, "VisualColumns") Then
                    LocalFieldSettings = table
                ElseIf notifyLocal OrElse showErrors Then
                    MsgBox(String.Format(My.Resources.strings.ERR_CANT_READ_CUSTOMFIELDS_LOCAL, path))
                End If
            End If
        End If

        _fieldSettings = If(LocalFieldSettings, GlobalFieldSettings)
    End Sub

    Friend Shared Sub handleSettingsLoadEx(ex As Exception)
        MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.strings.TurboPlanner)
    End Sub

    Friend Shared Sub CustomFieldSetExeption(path As String)
        MsgBox(String.Format(My.Resources.strings.ERR_CANT_READ_CUSTOMFIELDS_LOCAL, path), MsgBoxStyle.Exclamation, My.Resources.strings.TurboPlanner)
    End Sub

    ''' <summary>Ribbon command: loads a field set from a file chosen by the user.</summary>
    Friend Shared Sub LoadCFSetButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Using dlg As New OpenFileDialog
            dlg.InitialDirectory = LocalFieldSettingsPath
            dlg.Filter = My.Resources.strings.FileXml
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            If FieldSettings.LoadFromXMl(dlg.FileName, "CustomFieldSet", True) Then
                Modules.VisualColumns.LoadSettings()
            Else
                CustomFieldSetExeption(dlg.FileName)
            End If
        End Using
    End Sub
#End Region

#Region "Helpers"
    ''' <summary>The file name of a path written with either separator.</summary>
    Friend Shared Function GetFileName(path As String) As String
        If path Is Nothing Then Return String.Empty
        Return path.Substring(path.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
    End Function

    ''' <summary>Whether a network connection is up (no remote host is called).</summary>
    Friend Shared Function CheckInternetConnection() As Boolean
        Return System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
    End Function
#End Region

End Class
