Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class images
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ConstructionProject.images", GetType(images).Assembly)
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
        
        Friend Shared ReadOnly Property AddMRToProj() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AddMRToProj", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property blank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BTN_FirstStartPage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BTN_FirstStartPage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreateProgCard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CreateProgCard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreateProjCard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CreateProjCard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreateTemplate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CreateTemplate", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DatesChange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DatesChange", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Deliverables() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Deliverables", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_CANCELCHANGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_CANCELCHANGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_DLVCARD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_DLVCARD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_MYDLV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_MYDLV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_MYTEMPLATES() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_MYTEMPLATES", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_RECEIVE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_RECEIVE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_SELECTDLV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_SELECTDLV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_SEND() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_SEND", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_BTN_STATUS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DLV_BTN_STATUS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvApproveReq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvApproveReq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvChangeReq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvChangeReq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvDepMaster() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvDepMaster", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvDepMaster2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvDepMaster2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvDepSlave() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvDepSlave", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvDepSlave2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvDepSlave2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvRcv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvRcv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvSend() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvSend", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvState() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvState", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvStatusAccepted() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvStatusAccepted", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvStatusInProgress() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvStatusInProgress", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DlvStatusReady() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlvStatusReady", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_Export() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_Export", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportByEmail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportByEmail", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportByExchange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportByExchange", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportByRequest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportByRequest", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportBySchema() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportBySchema", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportBySchema1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportBySchema1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportDocsToFile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportDocsToFile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportToFile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportToFile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportToSharepoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportToSharepoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportToSharepointOnline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportToSharepointOnline", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ExportToSkyDrive() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ExportToSkyDrive", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_Import() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_Import", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ImportByEmail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ImportByEmail", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ImportByExchange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ImportByExchange", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ImportFromFile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ImportFromFile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ImportFromSharepoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ImportFromSharepoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ImportFromSharepointOnline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ImportFromSharepointOnline", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ImportFromSkyDrive() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ImportFromSkyDrive", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Excel_ImportFromTrackingList() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel_ImportFromTrackingList", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EXP_MPX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EXP_MPX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EXP_MSPDI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EXP_MSPDI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GoToDlvLink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GoToDlvLink", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Graph() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Graph", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IMP_OTHERS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IMP_OTHERS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IMP_PRIMAVERA_DB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IMP_PRIMAVERA_DB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IMP_PRIMAVERA_FILE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IMP_PRIMAVERA_FILE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImportManager() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ImportManager", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoadMS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LoadMS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoadProjects() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LoadProjects", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MoneyUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MoneyUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OpenFile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OpenFile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OpenProjCard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OpenProjCard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OpenProjCard2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OpenProjCard2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pie_Chart_New() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pie_Chart_New", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Btn10_GreateNewCP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_Btn10_GreateNewCP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Btn11_ConvertExistingToCP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_Btn11_ConvertExistingToCP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Btn2_SMR_TaskData() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_Btn2_SMR_TaskData", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Btn4_PLT_TaskData() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_Btn4_PLT_TaskData", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Btn5_Proc_TaskData() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_Btn5_Proc_TaskData", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_Plat_Task() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_Plat_Task", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_Plat_TaskCell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_Plat_TaskCell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_Proc_Task() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_Proc_Task", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_Proc_TaskCell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_Proc_TaskCell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_SMR_MatResource() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_SMR_MatResource", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_SMR_MatResourceCell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_SMR_MatResourceCell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_SMR_Task() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_SMR_Task", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskCell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_SMR_TaskCell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskConvert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_SMR_TaskConvert", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_CM_SMR_TaskConvertCell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALREBEX_CM_SMR_TaskConvertCell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Question2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Question2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_AssignRes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_AssignRes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_AssignVol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_AssignVol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_CalcNorms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_CalcNorms", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_CalculateFact() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_CalculateFact", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_CalculatePlan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_CalculatePlan", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_ClearLocal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_ClearLocal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_ClearLocalSelected() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_ClearLocalSelected", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_Colorize() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_Colorize", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_CreateRes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_CreateRes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_EditNorms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_EditNorms", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_EditRes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_EditRes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_EditTask() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_EditTask", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterCC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterCC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterComponent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterComponent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterDlvLimit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterDlvLimit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterDriver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterDriver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterFinLimit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterFinLimit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterHelper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterHelper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterItem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterItem", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterMachine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterMachine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterMaterial() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterMaterial", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterMaterialSet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterMaterialSet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterMC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterMC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterPayment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterPayment", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterTeam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterTeam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterVolume() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterVolume", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterWC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterWC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_FilterWork() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_FilterWork", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_LocalNorms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_LocalNorms", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_ProjSettings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_ProjSettings", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_ReloadNorms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_ReloadNorms", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_ReplaceNorm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_ReplaceNorm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_SelectRole() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_SelectRole", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_ShowLog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_ShowLog", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RB_BTN_ShowTaskLog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RB_BTN_ShowTaskLog", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property rb_Clear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rb_Clear", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property rb_Publish() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rb_Publish", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RBCalculateFact() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RBCalculateFact", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RBResKinds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RBResKinds", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RBXML() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RBXML", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Rep4Lev() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rep4Lev", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RequestApproved() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RequestApproved", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RequestCancelled() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RequestCancelled", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RequestNew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RequestNew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RequestRejected() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RequestRejected", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RPT_Main() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RPT_Main", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Send_Email() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Send_Email", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaAllRes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaAllRes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaCardProject() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaCardProject", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaEdit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaEdit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaFavouriteRes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaFavouriteRes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaFavouriteResOld() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaFavouriteResOld", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaGetActual() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaGetActual", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaLoad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaLoad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaLoadRBNorms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaLoadRBNorms", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaLoadRBProj() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaLoadRBProj", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaProjectReference() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaProjectReference", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaSendActual() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaSendActual", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmetaView() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmetaView", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SRV_Users() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SRV_Users", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property STMReference() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("STMReference", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Symbol_Search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Symbol_Search", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TimeBankUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TimeBankUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ToExcel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToExcel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tool2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tool2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_ADDLINKS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_ADDLINKS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_ADDMRTOPROJ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_ADDMRTOPROJ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_AUTOCREMULTIRES() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_AUTOCREMULTIRES", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_CLOSEPERIOD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_CLOSEPERIOD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_CRECUMRES() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_CRECUMRES", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_CREPROG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_CREPROG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_CRESUBPROJ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_CRESUBPROJ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_CRETASKSGROUP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_CRETASKSGROUP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_CRETS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_CRETS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_DELLINKS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_DELLINKS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_EDITVISCOLS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_EDITVISCOLS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_EXPANDMULTIRES() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_EXPANDMULTIRES", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_EXPORTXER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_EXPORTXER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_FEEDBACK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_FEEDBACK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_FEEDBACK_OLD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_FEEDBACK_OLD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_INTEGRITYCHECK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_INTEGRITYCHECK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_LOADCFSET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_LOADCFSET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_LOADFROMMAILER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_LOADFROMMAILER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_LOADTS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_LOADTS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_LOG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_LOG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_OPENSUBPROJ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_OPENSUBPROJ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_OPTIMIZETEMPL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_OPTIMIZETEMPL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_PUBLISH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_PUBLISH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_RECALCSUBTASKS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_RECALCSUBTASKS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_RESERVEDFIELDS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_RESERVEDFIELDS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_RESTSCORRECTION() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_RESTSCORRECTION", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_RL_ADDLINKS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_RL_ADDLINKS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_RL_ADDLINKS_old() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_RL_ADDLINKS_old", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_RL_DELLINKS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_RL_DELLINKS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_RL_DELLINKS_old() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_RL_DELLINKS_old", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_SELECTRECALC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_SELECTRECALC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_SETCFALIASES() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_SETCFALIASES", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_TPSETTINGS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_TPSETTINGS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_UNDOSUBPROJ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_UNDOSUBPROJ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_UPDPRJCARD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_UPDPRJCARD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_BTN_UPDVISCOLS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TP_BTN_UPDVISCOLS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TRM_MONTECARLO_BUTTONNAME() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRM_MONTECARLO_BUTTONNAME", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
