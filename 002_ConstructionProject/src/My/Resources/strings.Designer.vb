Namespace My.Resources

    '''<summary>
    '''    A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class strings

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ConstructionProject.strings", GetType(strings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property ALL() As String
            Get
                Return ResourceManager.GetString("ALL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property bCreateFormNameFormula_FormulaEditorDesc() As String
            Get
                Return ResourceManager.GetString("bCreateFormNameFormula_FormulaEditorDesc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property bCreateFormNameFormula_FormulaEditorHead() As String
            Get
                Return ResourceManager.GetString("bCreateFormNameFormula_FormulaEditorHead", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BTN_FirstStartPage() As String
            Get
                Return ResourceManager.GetString("BTN_FirstStartPage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BTN_FirstStartPage_screentip() As String
            Get
                Return ResourceManager.GetString("BTN_FirstStartPage_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL() As String
            Get
                Return ResourceManager.GetString("CANCEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL_Action() As String
            Get
                Return ResourceManager.GetString("CANCEL_Action", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMMON_CompletedSuccess() As String
            Get
                Return ResourceManager.GetString("COMMON_CompletedSuccess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Common_Finished() As String
            Get
                Return ResourceManager.GetString("Common_Finished", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Common_No() As String
            Get
                Return ResourceManager.GetString("Common_No", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Common_Yes() As String
            Get
                Return ResourceManager.GetString("Common_Yes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ConstructionProject() As String
            Get
                Return ResourceManager.GetString("ConstructionProject", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CP_SampleExFormLocation() As String
            Get
                Return ResourceManager.GetString("CP_SampleExFormLocation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CP_SampleExFormLocation_GetSMRActuals() As String
            Get
                Return ResourceManager.GetString("CP_SampleExFormLocation_GetSMRActuals", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CP_SampleExFormLocation_GetUsualActuals() As String
            Get
                Return ResourceManager.GetString("CP_SampleExFormLocation_GetUsualActuals", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CP_SampleLocation() As String
            Get
                Return ResourceManager.GetString("CP_SampleLocation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CP_SampleReports_for_usual_project() As String
            Get
                Return ResourceManager.GetString("CP_SampleReports_for_usual_project", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPReports() As String
            Get
                Return ResourceManager.GetString("CPReports", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPTools() As String
            Get
                Return ResourceManager.GetString("CPTools", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_bt_LoginRequest() As String
            Get
                Return ResourceManager.GetString("CPUL_bt_LoginRequest", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_bt_LoginRequest2() As String
            Get
                Return ResourceManager.GetString("CPUL_bt_LoginRequest2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_bt_ManageLic() As String
            Get
                Return ResourceManager.GetString("CPUL_bt_ManageLic", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_bt_ManageLic_BuyOne() As String
            Get
                Return ResourceManager.GetString("CPUL_bt_ManageLic_BuyOne", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_EnterSQST() As String
            Get
                Return ResourceManager.GetString("CPUL_EnterSQST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicBuy() As String
            Get
                Return ResourceManager.GetString("CPUL_LicBuy", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicPeriod_1_month() As String
            Get
                Return ResourceManager.GetString("CPUL_LicPeriod_1_month", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicPeriod_3_months() As String
            Get
                Return ResourceManager.GetString("CPUL_LicPeriod_3_months", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicPeriod_6_months() As String
            Get
                Return ResourceManager.GetString("CPUL_LicPeriod_6_months", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicPeriod_Two_months_free() As String
            Get
                Return ResourceManager.GetString("CPUL_LicPeriod_Two_months_free", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicPeriod_TwoYears() As String
            Get
                Return ResourceManager.GetString("CPUL_LicPeriod_TwoYears", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicPeriod_UNLIMITED() As String
            Get
                Return ResourceManager.GetString("CPUL_LicPeriod_UNLIMITED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicPeriod_Year() As String
            Get
                Return ResourceManager.GetString("CPUL_LicPeriod_Year", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicTotalZEROpay() As String
            Get
                Return ResourceManager.GetString("CPUL_LicTotalZEROpay", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicTry() As String
            Get
                Return ResourceManager.GetString("CPUL_LicTry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPUL_LicUnlimitedAquired() As String
            Get
                Return ResourceManager.GetString("CPUL_LicUnlimitedAquired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreateExcelSchema_SummaryRows_pass() As String
            Get
                Return ResourceManager.GetString("CreateExcelSchema_SummaryRows_pass", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreateTemplate() As String
            Get
                Return ResourceManager.GetString("CreateTemplate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_CANCELCHANGE() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_CANCELCHANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_DLVCARD() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_DLVCARD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_MYDLV() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_MYDLV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_MYTEMPLATES() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_MYTEMPLATES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_RECEIVE() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_RECEIVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_SELECTDLV() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_SELECTDLV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_SEND() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_SEND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_STATUS() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_STATUS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLV_BTN_TEST() As String
            Get
                Return ResourceManager.GetString("DLV_BTN_TEST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_enable_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_enable_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_FullPath_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_FullPath_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_Hash_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_Hash_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_ID_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_ID_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_LastChanged_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_LastChanged_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_LastChangedLocal_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_LastChangedLocal_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_LoadPriority_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_LoadPriority_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_LoadType_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_LoadType_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_MoveToArchve_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_MoveToArchve_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_NotFound_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_NotFound_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_Period_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_Period_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_Processed_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_Processed_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_ProjID_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_ProjID_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_ResourceUID_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_ResourceUID_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_SchemaName_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_SchemaName_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_StatusID_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_StatusID_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DocsCol_StatusName_h() As String
            Get
                Return ResourceManager.GetString("DocsCol_StatusName_h", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCSERVICES_FILENOTFOUND() As String
            Get
                Return ResourceManager.GetString("DOCSERVICES_FILENOTFOUND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCSERVICES_STATUS_NOTFOUND() As String
            Get
                Return ResourceManager.GetString("DOCSERVICES_STATUS_NOTFOUND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCSERVICES_STATUS_PROCESSING() As String
            Get
                Return ResourceManager.GetString("DOCSERVICES_STATUS_PROCESSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCSERVICES_STATUS_READY() As String
            Get
                Return ResourceManager.GetString("DOCSERVICES_STATUS_READY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCSERVICES_STATUS_RECEIVED() As String
            Get
                Return ResourceManager.GetString("DOCSERVICES_STATUS_RECEIVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCSERVICES_STATUS_SENT() As String
            Get
                Return ResourceManager.GetString("DOCSERVICES_STATUS_SENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCSERVICES_STATUS_SENT_BY_EMAIL() As String
            Get
                Return ResourceManager.GetString("DOCSERVICES_STATUS_SENT_BY_EMAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Document() As String
            Get
                Return ResourceManager.GetString("Document", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERR_CANT_READ_CUSTOMFIELDS_GLOBAL() As String
            Get
                Return ResourceManager.GetString("ERR_CANT_READ_CUSTOMFIELDS_GLOBAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERR_CANT_READ_CUSTOMFIELDS_LOCAL() As String
            Get
                Return ResourceManager.GetString("ERR_CANT_READ_CUSTOMFIELDS_LOCAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERR_NOT_DEFINED_FIELDSTABLE_GLOBAL() As String
            Get
                Return ResourceManager.GetString("ERR_NOT_DEFINED_FIELDSTABLE_GLOBAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERR_NOT_DEFINED_FIELDSTABLE_LOCAL() As String
            Get
                Return ResourceManager.GetString("ERR_NOT_DEFINED_FIELDSTABLE_LOCAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERROR_OCCURED() As String
            Get
                Return ResourceManager.GetString("ERROR_OCCURED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_BALANCEREPORT() As String
            Get
                Return ResourceManager.GetString("EXCEL_BALANCEREPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_CheckedDocs() As String
            Get
                Return ResourceManager.GetString("Excel_CheckedDocs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_CheckingLocalFoldersUpdates() As String
            Get
                Return ResourceManager.GetString("Excel_CheckingLocalFoldersUpdates", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_CheckingSharepointUpdates() As String
            Get
                Return ResourceManager.GetString("Excel_CheckingSharepointUpdates", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_CheckingSkyDriveUpdates() As String
            Get
                Return ResourceManager.GetString("Excel_CheckingSkyDriveUpdates", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ConnectingToLocalFolders() As String
            Get
                Return ResourceManager.GetString("Excel_ConnectingToLocalFolders", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ConnectingToMailServer() As String
            Get
                Return ResourceManager.GetString("Excel_ConnectingToMailServer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ConnectingToSD() As String
            Get
                Return ResourceManager.GetString("Excel_ConnectingToSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ConnectingToSharepoint() As String
            Get
                Return ResourceManager.GetString("Excel_ConnectingToSharepoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_CURDATE() As String
            Get
                Return ResourceManager.GetString("EXCEL_CURDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_CURPERIODFINISH() As String
            Get
                Return ResourceManager.GetString("EXCEL_CURPERIODFINISH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_CURPERIODSTART() As String
            Get
                Return ResourceManager.GetString("EXCEL_CURPERIODSTART", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_DetTaskNotFoundError() As String
            Get
                Return ResourceManager.GetString("Excel_DetTaskNotFoundError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_DISCOUNTRATE() As String
            Get
                Return ResourceManager.GetString("EXCEL_DISCOUNTRATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_DocsSentToSkyDrive() As String
            Get
                Return ResourceManager.GetString("Excel_DocsSentToSkyDrive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_EmailNotDefined() As String
            Get
                Return ResourceManager.GetString("Excel_EmailNotDefined", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_CH_PeriodFinish() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_CH_PeriodFinish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_CH_PeriodStart() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_CH_PeriodStart", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_CH_Resource() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_CH_Resource", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_CH_Ssuffix() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_CH_Ssuffix", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_False() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_False", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_Flag_No() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_Flag_No", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_Flag_Yes() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_Flag_Yes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NoTasksToShow() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NoTasksToShow", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_4() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_CurDate() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_CurDate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_DataTable() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_DataTable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_FHeader() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_FHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_Headers() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_Headers", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_Project() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_Project", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_TaskLevel() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_TaskLevel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_NR_Tasks() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_NR_Tasks", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_TaskSheet() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_TaskSheet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_EpReport_True() As String
            Get
                Return ResourceManager.GetString("EXCEL_EpReport_True", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_ExchangeForm_Hours() As String
            Get
                Return ResourceManager.GetString("EXCEL_ExchangeForm_Hours", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_Export() As String
            Get
                Return ResourceManager.GetString("Excel_Export", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportByEmail() As String
            Get
                Return ResourceManager.GetString("Excel_ExportByEmail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportByExchange() As String
            Get
                Return ResourceManager.GetString("Excel_ExportByExchange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportByRequest() As String
            Get
                Return ResourceManager.GetString("Excel_ExportByRequest", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportBySchema() As String
            Get
                Return ResourceManager.GetString("Excel_ExportBySchema", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportByWBS() As String
            Get
                Return ResourceManager.GetString("Excel_ExportByWBS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportDocsToFile() As String
            Get
                Return ResourceManager.GetString("Excel_ExportDocsToFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportingDoc() As String
            Get
                Return ResourceManager.GetString("Excel_ExportingDoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportingDoc_Creating() As String
            Get
                Return ResourceManager.GetString("Excel_ExportingDoc_Creating", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportingDoc_Done() As String
            Get
                Return ResourceManager.GetString("Excel_ExportingDoc_Done", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportReport() As String
            Get
                Return ResourceManager.GetString("Excel_ExportReport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportReport_Type_Assg() As String
            Get
                Return ResourceManager.GetString("Excel_ExportReport_Type_Assg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportReport_Type_Task() As String
            Get
                Return ResourceManager.GetString("Excel_ExportReport_Type_Task", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportToFile() As String
            Get
                Return ResourceManager.GetString("Excel_ExportToFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportToLocalFolders() As String
            Get
                Return ResourceManager.GetString("Excel_ExportToLocalFolders", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportToSharepoint() As String
            Get
                Return ResourceManager.GetString("Excel_ExportToSharepoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportToSharepointOnline() As String
            Get
                Return ResourceManager.GetString("Excel_ExportToSharepointOnline", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ExportToSkyDrive() As String
            Get
                Return ResourceManager.GetString("Excel_ExportToSkyDrive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_FILEINFO() As String
            Get
                Return ResourceManager.GetString("EXCEL_FILEINFO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_FINISH() As String
            Get
                Return ResourceManager.GetString("EXCEL_FINISH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_Header_RemWork() As String
            Get
                Return ResourceManager.GetString("EXCEL_Header_RemWork", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_Header_Status() As String
            Get
                Return ResourceManager.GetString("EXCEL_Header_Status", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_Header_Total() As String
            Get
                Return ResourceManager.GetString("EXCEL_Header_Total", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_Import() As String
            Get
                Return ResourceManager.GetString("Excel_Import", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportByEmail() As String
            Get
                Return ResourceManager.GetString("Excel_ImportByEmail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportByExchange() As String
            Get
                Return ResourceManager.GetString("Excel_ImportByExchange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportFromFile() As String
            Get
                Return ResourceManager.GetString("Excel_ImportFromFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportFromLocalFolders() As String
            Get
                Return ResourceManager.GetString("Excel_ImportFromLocalFolders", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportFromSharepoint() As String
            Get
                Return ResourceManager.GetString("Excel_ImportFromSharepoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportFromSharepointOnline() As String
            Get
                Return ResourceManager.GetString("Excel_ImportFromSharepointOnline", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportFromSkyDrive() As String
            Get
                Return ResourceManager.GetString("Excel_ImportFromSkyDrive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportFromTrackingList() As String
            Get
                Return ResourceManager.GetString("Excel_ImportFromTrackingList", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportingDoc() As String
            Get
                Return ResourceManager.GetString("Excel_ImportingDoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportingDocFromFile() As String
            Get
                Return ResourceManager.GetString("Excel_ImportingDocFromFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ImportingDocsFromMail() As String
            Get
                Return ResourceManager.GetString("Excel_ImportingDocsFromMail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_InvalidDocFormat() As String
            Get
                Return ResourceManager.GetString("Excel_InvalidDocFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_IRR() As String
            Get
                Return ResourceManager.GetString("EXCEL_IRR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_LAYER() As String
            Get
                Return ResourceManager.GetString("EXCEL_LAYER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_LAYER_TaskID() As String
            Get
                Return ResourceManager.GetString("EXCEL_LAYER_TaskID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_LOAD() As String
            Get
                Return ResourceManager.GetString("EXCEL_LOAD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_NewMessagesProcessed() As String
            Get
                Return ResourceManager.GetString("Excel_NewMessagesProcessed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_NodeDep() As String
            Get
                Return ResourceManager.GetString("EXCEL_NodeDep", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_NotReceivedDocs() As String
            Get
                Return ResourceManager.GetString("Excel_NotReceivedDocs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_NPV() As String
            Get
                Return ResourceManager.GetString("EXCEL_NPV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_ONSUMTASK() As String
            Get
                Return ResourceManager.GetString("EXCEL_ONSUMTASK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_PROJINFO() As String
            Get
                Return ResourceManager.GetString("EXCEL_PROJINFO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_READYFLAG() As String
            Get
                Return ResourceManager.GetString("EXCEL_READYFLAG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ReceivedDocs() As String
            Get
                Return ResourceManager.GetString("Excel_ReceivedDocs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_ReceivingDocsFromMail() As String
            Get
                Return ResourceManager.GetString("Excel_ReceivingDocsFromMail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_RESNAME() As String
            Get
                Return ResourceManager.GetString("EXCEL_RESNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_RESOURCEUID() As String
            Get
                Return ResourceManager.GetString("EXCEL_RESOURCEUID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_SavingDocs() As String
            Get
                Return ResourceManager.GetString("Excel_SavingDocs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_SCHEMA() As String
            Get
                Return ResourceManager.GetString("EXCEL_SCHEMA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_SCHEMACOPY() As String
            Get
                Return ResourceManager.GetString("EXCEL_SCHEMACOPY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_SendingDocs() As String
            Get
                Return ResourceManager.GetString("Excel_SendingDocs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_SKIP() As String
            Get
                Return ResourceManager.GetString("EXCEL_SKIP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_SkyDriveFolderError() As String
            Get
                Return ResourceManager.GetString("Excel_SkyDriveFolderError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_START() As String
            Get
                Return ResourceManager.GetString("EXCEL_START", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_SubprojectTaskDetError() As String
            Get
                Return ResourceManager.GetString("Excel_SubprojectTaskDetError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_TASKNAME() As String
            Get
                Return ResourceManager.GetString("EXCEL_TASKNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCEL_UID() As String
            Get
                Return ResourceManager.GetString("EXCEL_UID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Excel_unable_to_import() As String
            Get
                Return ResourceManager.GetString("Excel_unable_to_import", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExchangeForm_ResBalanceHeader() As String
            Get
                Return ResourceManager.GetString("ExchangeForm_ResBalanceHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExchangeForm_ResIncomeHeader() As String
            Get
                Return ResourceManager.GetString("ExchangeForm_ResIncomeHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExchangeForm_ResOutcomeHeader() As String
            Get
                Return ResourceManager.GetString("ExchangeForm_ResOutcomeHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExchangeForm_ResTurnoverHeader() As String
            Get
                Return ResourceManager.GetString("ExchangeForm_ResTurnoverHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExForm_Comments_header() As String
            Get
                Return ResourceManager.GetString("ExForm_Comments_header", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExForm_Dev_header() As String
            Get
                Return ResourceManager.GetString("ExForm_Dev_header", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExForm_Fact_header() As String
            Get
                Return ResourceManager.GetString("ExForm_Fact_header", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExForm_Plan_header() As String
            Get
                Return ResourceManager.GetString("ExForm_Plan_header", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXP_MPX() As String
            Get
                Return ResourceManager.GetString("EXP_MPX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXP_MSPDI() As String
            Get
                Return ResourceManager.GetString("EXP_MSPDI", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXP_MSPDI_screentip() As String
            Get
                Return ResourceManager.GetString("EXP_MSPDI_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExportSchema_NotSelected() As String
            Get
                Return ResourceManager.GetString("ExportSchema_NotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPto() As String
            Get
                Return ResourceManager.GetString("EXPto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeedBack_Message() As String
            Get
                Return ResourceManager.GetString("FeedBack_Message", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeedBack_MessageCaption() As String
            Get
                Return ResourceManager.GetString("FeedBack_MessageCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeedBack_MessageLen() As String
            Get
                Return ResourceManager.GetString("FeedBack_MessageLen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeedBack_SubjectLen() As String
            Get
                Return ResourceManager.GetString("FeedBack_SubjectLen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeedBack_Title() As String
            Get
                Return ResourceManager.GetString("FeedBack_Title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FieldName_ID() As String
            Get
                Return ResourceManager.GetString("FieldName_ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Cost() As String
            Get
                Return ResourceManager.GetString("Fields_Cost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Date() As String
            Get
                Return ResourceManager.GetString("Fields_Date", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Duration() As String
            Get
                Return ResourceManager.GetString("Fields_Duration", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Finish() As String
            Get
                Return ResourceManager.GetString("Fields_Finish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Flag() As String
            Get
                Return ResourceManager.GetString("Fields_Flag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Number() As String
            Get
                Return ResourceManager.GetString("Fields_Number", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_OutlineCode() As String
            Get
                Return ResourceManager.GetString("Fields_OutlineCode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Start() As String
            Get
                Return ResourceManager.GetString("Fields_Start", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fields_Text() As String
            Get
                Return ResourceManager.GetString("Fields_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileMPP() As String
            Get
                Return ResourceManager.GetString("FileMPP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileName_blank() As String
            Get
                Return ResourceManager.GetString("FileName_blank", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileName_invalid() As String
            Get
                Return ResourceManager.GetString("FileName_invalid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileName_lenth() As String
            Get
                Return ResourceManager.GetString("FileName_lenth", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileOpenXml() As String
            Get
                Return ResourceManager.GetString("FileOpenXml", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileXml() As String
            Get
                Return ResourceManager.GetString("FileXml", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilrterOper_AND() As String
            Get
                Return ResourceManager.GetString("FilrterOper_AND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterName_GreaterOrEqual() As String
            Get
                Return ResourceManager.GetString("FilterName_GreaterOrEqual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterName_LessOrEqual() As String
            Get
                Return ResourceManager.GetString("FilterName_LessOrEqual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FName_Date() As String
            Get
                Return ResourceManager.GetString("FName_Date", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FName_Duration() As String
            Get
                Return ResourceManager.GetString("FName_Duration", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FName_Finish() As String
            Get
                Return ResourceManager.GetString("FName_Finish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FName_Start() As String
            Get
                Return ResourceManager.GetString("FName_Start", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetFieldValue() As String
            Get
                Return ResourceManager.GetString("GetFieldValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetPhone() As String
            Get
                Return ResourceManager.GetString("GetPhone", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetPhoneInfo() As String
            Get
                Return ResourceManager.GetString("GetPhoneInfo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_format_custom() As String
            Get
                Return ResourceManager.GetString("GL_format_custom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_format_dev() As String
            Get
                Return ResourceManager.GetString("GL_format_dev", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_format_short() As String
            Get
                Return ResourceManager.GetString("GL_format_short", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_format_verbose() As String
            Get
                Return ResourceManager.GetString("GL_format_verbose", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_lvl_debug() As String
            Get
                Return ResourceManager.GetString("GL_lvl_debug", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_lvl_err() As String
            Get
                Return ResourceManager.GetString("GL_lvl_err", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_lvl_fat() As String
            Get
                Return ResourceManager.GetString("GL_lvl_fat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_lvl_info() As String
            Get
                Return ResourceManager.GetString("GL_lvl_info", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_lvl_warn() As String
            Get
                Return ResourceManager.GetString("GL_lvl_warn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_all() As String
            Get
                Return ResourceManager.GetString("GL_mod_all", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_events() As String
            Get
                Return ResourceManager.GetString("GL_mod_events", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_forms() As String
            Get
                Return ResourceManager.GetString("GL_mod_forms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_other() As String
            Get
                Return ResourceManager.GetString("GL_mod_other", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_PPI() As String
            Get
                Return ResourceManager.GetString("GL_mod_PPI", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_rbm() As String
            Get
                Return ResourceManager.GetString("GL_mod_rbm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_Smeta() As String
            Get
                Return ResourceManager.GetString("GL_mod_Smeta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_mod_vc() As String
            Get
                Return ResourceManager.GetString("GL_mod_vc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_title() As String
            Get
                Return ResourceManager.GetString("GL_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GL_title_lastcalc() As String
            Get
                Return ResourceManager.GetString("GL_title_lastcalc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HelpFile() As String
            Get
                Return ResourceManager.GetString("HelpFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMP_OTHERS() As String
            Get
                Return ResourceManager.GetString("IMP_OTHERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMP_OTHERS_screentip() As String
            Get
                Return ResourceManager.GetString("IMP_OTHERS_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMP_PRIMAVERA_DB() As String
            Get
                Return ResourceManager.GetString("IMP_PRIMAVERA_DB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMP_PRIMAVERA_FILE() As String
            Get
                Return ResourceManager.GetString("IMP_PRIMAVERA_FILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPEX_MPXJsave() As String
            Get
                Return ResourceManager.GetString("IMPEX_MPXJsave", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPfrom() As String
            Get
                Return ResourceManager.GetString("IMPfrom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAB_COMPATIABLEMACROVERSION() As String
            Get
                Return ResourceManager.GetString("LAB_COMPATIABLEMACROVERSION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAB_ERROR() As String
            Get
                Return ResourceManager.GetString("LAB_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAB_MACROVERSIONONSERVER() As String
            Get
                Return ResourceManager.GetString("LAB_MACROVERSIONONSERVER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAB_TPBUILDINFO() As String
            Get
                Return ResourceManager.GetString("LAB_TPBUILDINFO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LicenceLessThen30days() As String
            Get
                Return ResourceManager.GetString("LicenceLessThen30days", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LicenseExpired() As String
            Get
                Return ResourceManager.GetString("LicenseExpired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LICINFO() As String
            Get
                Return ResourceManager.GetString("LICINFO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Milestones() As String
            Get
                Return ResourceManager.GetString("Milestones", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Milestones_My() As String
            Get
                Return ResourceManager.GetString("Milestones_My", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSExcel_Formula_MATCH() As String
            Get
                Return ResourceManager.GetString("MSExcel_Formula_MATCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSG_ACTKEY_LABEL() As String
            Get
                Return ResourceManager.GetString("MSG_ACTKEY_LABEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSG_CLIENTINSTID_LABEL() As String
            Get
                Return ResourceManager.GetString("MSG_CLIENTINSTID_LABEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSG_COPYANDSENDIDENT() As String
            Get
                Return ResourceManager.GetString("MSG_COPYANDSENDIDENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSG_COPYANDSENDIDENT_CP() As String
            Get
                Return ResourceManager.GetString("MSG_COPYANDSENDIDENT_CP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSG_NOTANUMBER() As String
            Get
                Return ResourceManager.GetString("MSG_NOTANUMBER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property No_upload() As String
            Get
                Return ResourceManager.GetString("No_upload", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NorveRio() As String
            Get
                Return ResourceManager.GetString("NorveRio", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OpenFileDialogFilter_MSP() As String
            Get
                Return ResourceManager.GetString("OpenFileDialogFilter_MSP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Path_ProjPortfolio() As String
            Get
                Return ResourceManager.GetString("Path_ProjPortfolio", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Path_ProjPortfolioNew() As String
            Get
                Return ResourceManager.GetString("Path_ProjPortfolioNew", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Path_SchemaImportExport() As String
            Get
                Return ResourceManager.GetString("Path_SchemaImportExport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Path_SchemaTemplate() As String
            Get
                Return ResourceManager.GetString("Path_SchemaTemplate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Path_Template() As String
            Get
                Return ResourceManager.GetString("Path_Template", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD_Change() As String
            Get
                Return ResourceManager.GetString("PERIOD_Change", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Periods_ClosedStatus() As String
            Get
                Return ResourceManager.GetString("Periods_ClosedStatus", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Periods_firstPeriodIdBox() As String
            Get
                Return ResourceManager.GetString("Periods_firstPeriodIdBox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Periods_insertedPeriodLabel() As String
            Get
                Return ResourceManager.GetString("Periods_insertedPeriodLabel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Periods_OpenStatus() As String
            Get
                Return ResourceManager.GetString("Periods_OpenStatus", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Periods_periodCountBox() As String
            Get
                Return ResourceManager.GetString("Periods_periodCountBox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Periods_periodDurationBox() As String
            Get
                Return ResourceManager.GetString("Periods_periodDurationBox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Periods_periodStartBox() As String
            Get
                Return ResourceManager.GetString("Periods_periodStartBox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjUnit_pjDay() As String
            Get
                Return ResourceManager.GetString("PjUnit_pjDay", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjUnit_pjHour() As String
            Get
                Return ResourceManager.GetString("PjUnit_pjHour", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjUnit_pjMinute() As String
            Get
                Return ResourceManager.GetString("PjUnit_pjMinute", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjUnit_pjMonthUnit() As String
            Get
                Return ResourceManager.GetString("PjUnit_pjMonthUnit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjUnit_pjWeek() As String
            Get
                Return ResourceManager.GetString("PjUnit_pjWeek", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PM_StatusHeader() As String
            Get
                Return ResourceManager.GetString("PM_StatusHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn1_PjCalc() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn1_PjCalc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn1_PjCalc_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn1_PjCalc_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn10_GreateNewCP() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn10_GreateNewCP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn10_GreateNewCP_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn10_GreateNewCP_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn11_ConvertExistingToCP() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn11_ConvertExistingToCP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn11_ConvertExistingToCP_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn11_ConvertExistingToCP_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn2_SMR_TaskData() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn2_SMR_TaskData", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn2_SMR_TaskData_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn2_SMR_TaskData_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn3_PS_Setup() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn3_PS_Setup", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn3_PS_Setup_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn3_PS_Setup_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn4_PLT_TaskData() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn4_PLT_TaskData", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn4_PLT_TaskData_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn4_PLT_TaskData_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn5_Proc_TaskData() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn5_Proc_TaskData", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn5_Proc_TaskData_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn5_Proc_TaskData_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn7_Help() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn7_Help", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_Btn7_Help_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Btn7_Help_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_Plat_Task() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_Plat_Task", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_Plat_Task_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_Plat_Task_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_Plat_TaskCell() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_Plat_TaskCell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_Proc_Task() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_Proc_Task", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_Proc_Task_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_Proc_Task_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_Proc_TaskCell() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_Proc_TaskCell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_MatResource() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_MatResource", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_MatResourceCell() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_MatResourceCell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_Task() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_Task", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_Task_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_Task_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskCell() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_TaskCell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskConvert() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_TaskConvert", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskConvert_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_TaskConvert_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskConvertCell() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_TaskConvertCell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskConvertCell_screentip() As String
            Get
                Return ResourceManager.GetString("DALREBEX_CM_SMR_TaskConvertCell_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PmLocation_Select() As String
            Get
                Return ResourceManager.GetString("PmLocation_Select", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PmResourceKind_Select() As String
            Get
                Return ResourceManager.GetString("PmResourceKind_Select", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PmScale_Select() As String
            Get
                Return ResourceManager.GetString("PmScale_Select", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PortfolioSTM() As String
            Get
                Return ResourceManager.GetString("PortfolioSTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PPInterop_SetFieldValue_ResourceName() As String
            Get
                Return ResourceManager.GetString("PPInterop_SetFieldValue_ResourceName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_AssignRes() As String
            Get
                Return ResourceManager.GetString("RB_BTN_AssignRes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_AssignVol() As String
            Get
                Return ResourceManager.GetString("RB_BTN_AssignVol", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_CalculateFact() As String
            Get
                Return ResourceManager.GetString("RB_BTN_CalculateFact", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_CalculateFactAllPeriods() As String
            Get
                Return ResourceManager.GetString("RB_BTN_CalculateFactAllPeriods", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_CalculateFactWithoutPeriod() As String
            Get
                Return ResourceManager.GetString("RB_BTN_CalculateFactWithoutPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_CalculateFactWithPeriod() As String
            Get
                Return ResourceManager.GetString("RB_BTN_CalculateFactWithPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_CalculatePlan() As String
            Get
                Return ResourceManager.GetString("RB_BTN_CalculatePlan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_ClearLocal() As String
            Get
                Return ResourceManager.GetString("RB_BTN_ClearLocal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_ClearLocalSelected() As String
            Get
                Return ResourceManager.GetString("RB_BTN_ClearLocalSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_Colorize() As String
            Get
                Return ResourceManager.GetString("RB_BTN_Colorize", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_CreateRes() As String
            Get
                Return ResourceManager.GetString("RB_BTN_CreateRes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_EditRes() As String
            Get
                Return ResourceManager.GetString("RB_BTN_EditRes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_EditTask() As String
            Get
                Return ResourceManager.GetString("RB_BTN_EditTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterCC() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterCC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterComponent() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterComponent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterDlvLimit() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterDlvLimit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterDriver() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterDriver", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterFinLimit() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterFinLimit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterHelper() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterHelper", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterItem() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterItem", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterMachine() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterMachine", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterMaterial() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterMaterial", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterMaterialSet() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterMaterialSet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterMC() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterMC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterPayment() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterPayment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterTeam() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterTeam", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterVolume() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterVolume", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterWC() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterWC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_FilterWork() As String
            Get
                Return ResourceManager.GetString("RB_BTN_FilterWork", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_ProjSettings() As String
            Get
                Return ResourceManager.GetString("RB_BTN_ProjSettings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_ReloadNorms() As String
            Get
                Return ResourceManager.GetString("RB_BTN_ReloadNorms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_ResetFilter() As String
            Get
                Return ResourceManager.GetString("RB_BTN_ResetFilter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_ShowLog() As String
            Get
                Return ResourceManager.GetString("RB_BTN_ShowLog", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_ShowTaskLog() As String
            Get
                Return ResourceManager.GetString("RB_BTN_ShowTaskLog", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RB_BTN_TPSys() As String
            Get
                Return ResourceManager.GetString("RB_BTN_TPSys", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb_Clear() As String
            Get
                Return ResourceManager.GetString("rb_Clear", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb_PM() As String
            Get
                Return ResourceManager.GetString("rb_PM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb_Publish() As String
            Get
                Return ResourceManager.GetString("rb_Publish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb_ResourceManager() As String
            Get
                Return ResourceManager.GetString("rb_ResourceManager", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb_RM() As String
            Get
                Return ResourceManager.GetString("rb_RM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb_Settings() As String
            Get
                Return ResourceManager.GetString("rb_Settings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb_Sync() As String
            Get
                Return ResourceManager.GetString("rb_Sync", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBAssign() As String
            Get
                Return ResourceManager.GetString("RBAssign", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBCalculateFact() As String
            Get
                Return ResourceManager.GetString("RBCalculateFact", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBCalculation() As String
            Get
                Return ResourceManager.GetString("RBCalculation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBClearLocal() As String
            Get
                Return ResourceManager.GetString("RBClearLocal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBLog() As String
            Get
                Return ResourceManager.GetString("RBLog", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_Deliverables() As String
            Get
                Return ResourceManager.GetString("RBN_Deliverables", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_ExchengeForms() As String
            Get
                Return ResourceManager.GetString("RBN_ExchengeForms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_Extras() As String
            Get
                Return ResourceManager.GetString("RBN_Extras", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_DALREBEX_Calc() As String
            Get
                Return ResourceManager.GetString("RBN_DALREBEX_Calc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_DALREBEX_Edit() As String
            Get
                Return ResourceManager.GetString("RBN_DALREBEX_Edit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_DALREBEX_Help() As String
            Get
                Return ResourceManager.GetString("RBN_DALREBEX_Help", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_DALREBEX_Projects() As String
            Get
                Return ResourceManager.GetString("RBN_DALREBEX_Projects", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_DALREBEX_Server() As String
            Get
                Return ResourceManager.GetString("RBN_DALREBEX_Server", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_ResLeveling() As String
            Get
                Return ResourceManager.GetString("RBN_ResLeveling", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_Settings() As String
            Get
                Return ResourceManager.GetString("RBN_Settings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_TopDown() As String
            Get
                Return ResourceManager.GetString("RBN_TopDown", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_UltraOther() As String
            Get
                Return ResourceManager.GetString("RBN_UltraOther", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_UltraRL() As String
            Get
                Return ResourceManager.GetString("RBN_UltraRL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_UltraSynchDB() As String
            Get
                Return ResourceManager.GetString("RBN_UltraSynchDB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBN_VisualColumns() As String
            Get
                Return ResourceManager.GetString("RBN_VisualColumns", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBNormPool() As String
            Get
                Return ResourceManager.GetString("RBNormPool", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RBSettings() As String
            Get
                Return ResourceManager.GetString("RBSettings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportProgress() As String
            Get
                Return ResourceManager.GetString("ReportProgress", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportProgress_EpReport_ExcelOpenning() As String
            Get
                Return ResourceManager.GetString("ReportProgress_EpReport_ExcelOpenning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportTestFirsStart() As String
            Get
                Return ResourceManager.GetString("ReportTestFirsStart", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportTestUpdate() As String
            Get
                Return ResourceManager.GetString("ReportTestUpdate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportType_Assignment() As String
            Get
                Return ResourceManager.GetString("ReportType_Assignment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportType_Task() As String
            Get
                Return ResourceManager.GetString("ReportType_Task", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportUnloadTime() As String
            Get
                Return ResourceManager.GetString("ReportUnloadTime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReportUnloadTimeTest() As String
            Get
                Return ResourceManager.GetString("ReportUnloadTimeTest", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResourceKindManager() As String
            Get
                Return ResourceManager.GetString("ResourceKindManager", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reversal_AsIs() As String
            Get
                Return ResourceManager.GetString("Reversal_AsIs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reversal_Convert() As String
            Get
                Return ResourceManager.GetString("Reversal_Convert", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reversal_Create() As String
            Get
                Return ResourceManager.GetString("Reversal_Create", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RPT_Main() As String
            Get
                Return ResourceManager.GetString("RPT_Main", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SettingsMains_SettingsHeader() As String
            Get
                Return ResourceManager.GetString("SettingsMains_SettingsHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ShowProgress_BtnCancel() As String
            Get
                Return ResourceManager.GetString("ShowProgress_BtnCancel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ShowProgress_MessageCur() As String
            Get
                Return ResourceManager.GetString("ShowProgress_MessageCur", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_FiePath() As String
            Get
                Return ResourceManager.GetString("SMETA_FiePath", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_FileSelect() As String
            Get
                Return ResourceManager.GetString("SMETA_FileSelect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_ResourcesSumTask() As String
            Get
                Return ResourceManager.GetString("SMETA_ResourcesSumTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_TopLvl() As String
            Get
                Return ResourceManager.GetString("SMETA_TopLvl", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT1() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT2() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT3() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT4() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT5() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT6() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT7() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT8() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_VIDZT9() As String
            Get
                Return ResourceManager.GetString("SMETA_VIDZT9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaCardProject() As String
            Get
                Return ResourceManager.GetString("SmetaCardProject", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaEdit() As String
            Get
                Return ResourceManager.GetString("SmetaEdit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaFavouriteRes() As String
            Get
                Return ResourceManager.GetString("SmetaFavouriteRes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaFavouriteRes_screentip() As String
            Get
                Return ResourceManager.GetString("SmetaFavouriteRes_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaFileOpen_screentip() As String
            Get
                Return ResourceManager.GetString("SmetaFileOpen_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaFilePath() As String
            Get
                Return ResourceManager.GetString("SmetaFilePath", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaGetActual() As String
            Get
                Return ResourceManager.GetString("SmetaGetActual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaGetActual_screentip() As String
            Get
                Return ResourceManager.GetString("SmetaGetActual_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaIntegr() As String
            Get
                Return ResourceManager.GetString("SmetaIntegr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaLoad() As String
            Get
                Return ResourceManager.GetString("SmetaLoad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaLoad_screentip() As String
            Get
                Return ResourceManager.GetString("SmetaLoad_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaLoadPMNorms() As String
            Get
                Return ResourceManager.GetString("SmetaLoadPMNorms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaLoadPMRasc() As String
            Get
                Return ResourceManager.GetString("SmetaLoadPMRasc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaLoadPMRef() As String
            Get
                Return ResourceManager.GetString("SmetaLoadPMRef", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaLocationReference() As String
            Get
                Return ResourceManager.GetString("SmetaLocationReference", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaNormReference() As String
            Get
                Return ResourceManager.GetString("SmetaNormReference", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaPM() As String
            Get
                Return ResourceManager.GetString("SmetaPM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaProjectReference() As String
            Get
                Return ResourceManager.GetString("SmetaProjectReference", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaResourceKindReference() As String
            Get
                Return ResourceManager.GetString("SmetaResourceKindReference", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSaveARPSToDB() As String
            Get
                Return ResourceManager.GetString("SmetaSaveARPSToDB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaScaleReference() As String
            Get
                Return ResourceManager.GetString("SmetaScaleReference", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSendActual() As String
            Get
                Return ResourceManager.GetString("SmetaSendActual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSendActual_screentip() As String
            Get
                Return ResourceManager.GetString("SmetaSendActual_screentip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSS() As String
            Get
                Return ResourceManager.GetString("SmetaSS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSApplyIzm() As String
            Get
                Return ResourceManager.GetString("SmetaSSApplyIzm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSFixSTM() As String
            Get
                Return ResourceManager.GetString("SmetaSSFixSTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSFixSTMNode() As String
            Get
                Return ResourceManager.GetString("SmetaSSFixSTMNode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSFixSTMNodeTC() As String
            Get
                Return ResourceManager.GetString("SmetaSSFixSTMNodeTC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSGoToSmeta() As String
            Get
                Return ResourceManager.GetString("SmetaSSGoToSmeta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSGoToSmetaTC() As String
            Get
                Return ResourceManager.GetString("SmetaSSGoToSmetaTC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSInsertSmetaSubproject() As String
            Get
                Return ResourceManager.GetString("SmetaSSInsertSmetaSubproject", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSLoadSTMToProj() As String
            Get
                Return ResourceManager.GetString("SmetaSSLoadSTMToProj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSLocalSmetaCards() As String
            Get
                Return ResourceManager.GetString("SmetaSSLocalSmetaCards", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaSSSTM() As String
            Get
                Return ResourceManager.GetString("SmetaSSSTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmetaUploadFact() As String
            Get
                Return ResourceManager.GetString("SmetaUploadFact", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SRV_Admin() As String
            Get
                Return ResourceManager.GetString("SRV_Admin", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SRV_Users() As String
            Get
                Return ResourceManager.GetString("SRV_Users", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STMReference() As String
            Get
                Return ResourceManager.GetString("STMReference", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STMReference_SelectLevel() As String
            Get
                Return ResourceManager.GetString("STMReference_SelectLevel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STR_EMPTY() As String
            Get
                Return ResourceManager.GetString("STR_EMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_CANT_FIND_IN_TRACKING_MANAGER() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_CANT_FIND_IN_TRACKING_MANAGER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_CANT_GET_FILENAME() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_CANT_GET_FILENAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_FILE_SKIPPED() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_FILE_SKIPPED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_FOLDER_NOT_FOUND() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_FOLDER_NOT_FOUND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_FROM() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_FROM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_NO_RECIPIENTS() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_NO_RECIPIENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_NOTHING_RECIEVED() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_NOTHING_RECIEVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_NOTHING_SENT() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_NOTHING_SENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_RECIEVE_ERRORS() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_RECIEVE_ERRORS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_RECIEVE_RESULTS_TITLE() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_RECIEVE_RESULTS_TITLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_RECIEVE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_RECIEVE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_RECIEVED() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_RECIEVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_SEND_ERRORS() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_SEND_ERRORS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_SEND_RESULTS_TITLE() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_SEND_RESULTS_TITLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_SEND_SUCCESS() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_SEND_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_SENT() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_SENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_SENT_RESULTS_TITLE() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_SENT_RESULTS_TITLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCFOLDERS_TO() As String
            Get
                Return ResourceManager.GetString("SYNCFOLDERS_TO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Template_changed() As String
            Get
                Return ResourceManager.GetString("Template_changed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Template_listBlank() As String
            Get
                Return ResourceManager.GetString("Template_listBlank", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Template_otherCompany() As String
            Get
                Return ResourceManager.GetString("Template_otherCompany", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Template_select() As String
            Get
                Return ResourceManager.GetString("Template_select", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TemplateApplayError() As String
            Get
                Return ResourceManager.GetString("TemplateApplayError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToFix() As String
            Get
                Return ResourceManager.GetString("ToFix", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_ADDLINKS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_ADDLINKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_CHANGEUSER() As String
            Get
                Return ResourceManager.GetString("TP_BTN_CHANGEUSER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_CLOSEPERIOD() As String
            Get
                Return ResourceManager.GetString("TP_BTN_CLOSEPERIOD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_CREPROG() As String
            Get
                Return ResourceManager.GetString("TP_BTN_CREPROG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_CRESUBPROJ() As String
            Get
                Return ResourceManager.GetString("TP_BTN_CRESUBPROJ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_CRETASKSGROUP() As String
            Get
                Return ResourceManager.GetString("TP_BTN_CRETASKSGROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_CRETS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_CRETS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_DELLINKS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_DELLINKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_EDITVISCOLS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_EDITVISCOLS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_EXPORTXER() As String
            Get
                Return ResourceManager.GetString("TP_BTN_EXPORTXER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_FEEDBACK() As String
            Get
                Return ResourceManager.GetString("TP_BTN_FEEDBACK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_INTEGRITYCHECK() As String
            Get
                Return ResourceManager.GetString("TP_BTN_INTEGRITYCHECK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_LOADCFSET() As String
            Get
                Return ResourceManager.GetString("TP_BTN_LOADCFSET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_LOADFROMEXCELXML() As String
            Get
                Return ResourceManager.GetString("TP_BTN_LOADFROMEXCELXML", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_LOADFROMMAILER() As String
            Get
                Return ResourceManager.GetString("TP_BTN_LOADFROMMAILER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_LOADTEMPL() As String
            Get
                Return ResourceManager.GetString("TP_BTN_LOADTEMPL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_LOADTS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_LOADTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_LOG() As String
            Get
                Return ResourceManager.GetString("TP_BTN_LOG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_OPENSUBPROJ() As String
            Get
                Return ResourceManager.GetString("TP_BTN_OPENSUBPROJ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_OPTIMIZETEMPL() As String
            Get
                Return ResourceManager.GetString("TP_BTN_OPTIMIZETEMPL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_PCTRECALC() As String
            Get
                Return ResourceManager.GetString("TP_BTN_PCTRECALC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_PUBLISH() As String
            Get
                Return ResourceManager.GetString("TP_BTN_PUBLISH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RECALC() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RECALC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RECALCANDSAVE() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RECALCANDSAVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RECALCMULTIRES() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RECALCMULTIRES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RECALCSUBTASKS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RECALCSUBTASKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RESERVEDFIELDS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RESERVEDFIELDS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RESTSCORRECTION() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RESTSCORRECTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RL_ADDLINKS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RL_ADDLINKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_RL_DELLINKS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_RL_DELLINKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_SAVEASEXCELXML() As String
            Get
                Return ResourceManager.GetString("TP_BTN_SAVEASEXCELXML", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_SELECTRECALC() As String
            Get
                Return ResourceManager.GetString("TP_BTN_SELECTRECALC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_SETCFALIASES() As String
            Get
                Return ResourceManager.GetString("TP_BTN_SETCFALIASES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_TPSETTINGS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_TPSETTINGS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_UNDOSUBPROJ() As String
            Get
                Return ResourceManager.GetString("TP_BTN_UNDOSUBPROJ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_UPDPRJCARD() As String
            Get
                Return ResourceManager.GetString("TP_BTN_UPDPRJCARD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_UPDVISCOLS() As String
            Get
                Return ResourceManager.GetString("TP_BTN_UPDVISCOLS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_BTN_USERMANAGMENT() As String
            Get
                Return ResourceManager.GetString("TP_BTN_USERMANAGMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_DD_CHANGEUSER() As String
            Get
                Return ResourceManager.GetString("TP_DD_CHANGEUSER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_FIELDTITLE_COST() As String
            Get
                Return ResourceManager.GetString("TP_FIELDTITLE_COST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_FIELDTITLE_EPS() As String
            Get
                Return ResourceManager.GetString("TP_FIELDTITLE_EPS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TP_FIELDTITLE_WEIGHTKOEFF() As String
            Get
                Return ResourceManager.GetString("TP_FIELDTITLE_WEIGHTKOEFF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPRegistryClear_DeletedMsg() As String
            Get
                Return ResourceManager.GetString("TPRegistryClear_DeletedMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPRegistryClear_Question() As String
            Get
                Return ResourceManager.GetString("TPRegistryClear_Question", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPRegistryClear_Question_Title() As String
            Get
                Return ResourceManager.GetString("TPRegistryClear_Question_Title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPRegistryClear_Savebackup() As String
            Get
                Return ResourceManager.GetString("TPRegistryClear_Savebackup", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPRegistryClear_SaveBcp_Filter() As String
            Get
                Return ResourceManager.GetString("TPRegistryClear_SaveBcp_Filter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPResourceBudget() As String
            Get
                Return ResourceManager.GetString("TPResourceBudget", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPSmeta() As String
            Get
                Return ResourceManager.GetString("TPSmeta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TPUltra() As String
            Get
                Return ResourceManager.GetString("TPUltra", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_CalculatedCost() As String
            Get
                Return ResourceManager.GetString("TRM_CalculatedCost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_CostDispertion() As String
            Get
                Return ResourceManager.GetString("TRM_CostDispertion", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_DurCalculated() As String
            Get
                Return ResourceManager.GetString("TRM_DurCalculated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_DurDispertion() As String
            Get
                Return ResourceManager.GetString("TRM_DurDispertion", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_ERR_INVALIDDATA() As String
            Get
                Return ResourceManager.GetString("TRM_ERR_INVALIDDATA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_ERROR_ADDBUTTON() As String
            Get
                Return ResourceManager.GetString("TRM_ERROR_ADDBUTTON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_ERROR_NO_ACTIVE_PROJECT() As String
            Get
                Return ResourceManager.GetString("TRM_ERROR_NO_ACTIVE_PROJECT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_ERROR_NO_CUSTOMFIELD() As String
            Get
                Return ResourceManager.GetString("TRM_ERROR_NO_CUSTOMFIELD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_ExpectedCost() As String
            Get
                Return ResourceManager.GetString("TRM_ExpectedCost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_ExpectedDur() As String
            Get
                Return ResourceManager.GetString("TRM_ExpectedDur", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_LAB_DISPNOTE() As String
            Get
                Return ResourceManager.GetString("TRM_LAB_DISPNOTE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_LAB_PRECISE_PROFILE() As String
            Get
                Return ResourceManager.GetString("TRM_LAB_PRECISE_PROFILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MONTECARLO_BUTTONNAME() As String
            Get
                Return ResourceManager.GetString("TRM_MONTECARLO_BUTTONNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MSG_CALCCOMPLEATED() As String
            Get
                Return ResourceManager.GetString("TRM_MSG_CALCCOMPLEATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MSG_ERRITERNUM() As String
            Get
                Return ResourceManager.GetString("TRM_MSG_ERRITERNUM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MSG_GETITER() As String
            Get
                Return ResourceManager.GetString("TRM_MSG_GETITER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MSG_LIC_TOOMANYITERS() As String
            Get
                Return ResourceManager.GetString("TRM_MSG_LIC_TOOMANYITERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MSG_LIC_TOOMANYTASKS() As String
            Get
                Return ResourceManager.GetString("TRM_MSG_LIC_TOOMANYTASKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MSG_NOEXPORTEDTASKS() As String
            Get
                Return ResourceManager.GetString("TRM_MSG_NOEXPORTEDTASKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_MSG_NORISKTASKS() As String
            Get
                Return ResourceManager.GetString("TRM_MSG_NORISKTASKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_OptimisticCostEstim() As String
            Get
                Return ResourceManager.GetString("TRM_OptimisticCostEstim", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_OptimisticDurEstim() As String
            Get
                Return ResourceManager.GetString("TRM_OptimisticDurEstim", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_PessimCostEstim() As String
            Get
                Return ResourceManager.GetString("TRM_PessimCostEstim", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_PessimisticDurEstim() As String
            Get
                Return ResourceManager.GetString("TRM_PessimisticDurEstim", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_PrecCost() As String
            Get
                Return ResourceManager.GetString("TRM_PrecCost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_PrecDur() As String
            Get
                Return ResourceManager.GetString("TRM_PrecDur", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_RESERVETASKNAME() As String
            Get
                Return ResourceManager.GetString("TRM_RESERVETASKNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_Sceenario() As String
            Get
                Return ResourceManager.GetString("TRM_Sceenario", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_SCENARIO_EST() As String
            Get
                Return ResourceManager.GetString("TRM_SCENARIO_EST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_SCENARIO_EV() As String
            Get
                Return ResourceManager.GetString("TRM_SCENARIO_EV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_SCENARIO_PES() As String
            Get
                Return ResourceManager.GetString("TRM_SCENARIO_PES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRM_WARN_READONLY_FIELD() As String
            Get
                Return ResourceManager.GetString("TRM_WARN_READONLY_FIELD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TurboPlanner() As String
            Get
                Return ResourceManager.GetString("TurboPlanner", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeDistribution_id0() As String
            Get
                Return ResourceManager.GetString("TypeDistribution_id0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeDistribution_id1() As String
            Get
                Return ResourceManager.GetString("TypeDistribution_id1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeDistribution_id2() As String
            Get
                Return ResourceManager.GetString("TypeDistribution_id2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ultra() As String
            Get
                Return ResourceManager.GetString("Ultra", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserChoiceAddButtonCaption() As String
            Get
                Return ResourceManager.GetString("UserChoiceAddButtonCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserChoiceAddCaption() As String
            Get
                Return ResourceManager.GetString("UserChoiceAddCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserChoiceAutorizButtonCaption() As String
            Get
                Return ResourceManager.GetString("UserChoiceAutorizButtonCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserChoiceAutorizCaption() As String
            Get
                Return ResourceManager.GetString("UserChoiceAutorizCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserChoiceEditButtonCaption() As String
            Get
                Return ResourceManager.GetString("UserChoiceEditButtonCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserChoiceEditCaption() As String
            Get
                Return ResourceManager.GetString("UserChoiceEditCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Users() As String
            Get
                Return ResourceManager.GetString("Users", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
