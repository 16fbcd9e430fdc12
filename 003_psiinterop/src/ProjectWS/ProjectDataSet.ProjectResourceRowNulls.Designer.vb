Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectResourceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_OVT_RATE_FMTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_OVT_RATE_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_OVT_RATE_FMTNull()
            Me(Me.tableProjectResource.RES_OVT_RATE_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_COST_PER_USENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_COST_PER_USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_COST_PER_USENull()
            Me(Me.tableProjectResource.RES_COST_PER_USEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ACT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ACT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ACT_COSTNull()
            Me(Me.tableProjectResource.RES_ACT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ACT_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ACT_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ACT_OVT_COSTNull()
            Me(Me.tableProjectResource.RES_ACT_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_REM_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_REM_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_REM_COSTNull()
            Me(Me.tableProjectResource.RES_REM_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_REM_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_REM_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_REM_OVT_COSTNull()
            Me(Me.tableProjectResource.RES_REM_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_WORKNull()
            Me(Me.tableProjectResource.RES_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ACT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ACT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ACT_WORKNull()
            Me(Me.tableProjectResource.RES_ACT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ACT_OVT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ACT_OVT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ACT_OVT_WORKNull()
            Me(Me.tableProjectResource.RES_ACT_OVT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_OVT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_OVT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_OVT_WORKNull()
            Me(Me.tableProjectResource.RES_OVT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_REM_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_REM_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_REM_WORKNull()
            Me(Me.tableProjectResource.RES_REM_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_REM_OVT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_REM_OVT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_REM_OVT_WORKNull()
            Me(Me.tableProjectResource.RES_REM_OVT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_REG_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_REG_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_REG_WORKNull()
            Me(Me.tableProjectResource.RES_REG_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ACCRUE_ATNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ACCRUE_ATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ACCRUE_ATNull()
            Me(Me.tableProjectResource.RES_ACCRUE_ATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_AVAIL_FROMNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_AVAIL_FROMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_AVAIL_FROMNull()
            Me(Me.tableProjectResource.RES_AVAIL_FROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_AVAIL_TONull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_AVAIL_TOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_AVAIL_TONull()
            Me(Me.tableProjectResource.RES_AVAIL_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_MAX_UNITSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_MAX_UNITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_MAX_UNITSNull()
            Me(Me.tableProjectResource.RES_MAX_UNITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HAS_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_HAS_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_HAS_NOTESNull()
            Me(Me.tableProjectResource.RES_HAS_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRES_ACCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.WRES_ACCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWRES_ACCOUNTNull()
            Me(Me.tableProjectResource.WRES_ACCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRES_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.WRES_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWRES_EMAILNull()
            Me(Me.tableProjectResource.WRES_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ASSN_STARTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ASSN_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ASSN_STARTNull()
            Me(Me.tableProjectResource.RES_ASSN_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ASSN_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ASSN_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ASSN_FINISHNull()
            Me(Me.tableProjectResource.RES_ASSN_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ACWPNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_ACWPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ACWPNull()
            Me(Me.tableProjectResource.RES_ACWPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_BCWPNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_BCWPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_BCWPNull()
            Me(Me.tableProjectResource.RES_BCWPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_BCWSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_BCWSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_BCWSNull()
            Me(Me.tableProjectResource.RES_BCWSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_PCT_WORK_COMPLETENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_PCT_WORK_COMPLETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_PCT_WORK_COMPLETENull()
            Me(Me.tableProjectResource.RES_PCT_WORK_COMPLETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_CAN_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_CAN_LEVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_CAN_LEVELNull()
            Me(Me.tableProjectResource.RES_CAN_LEVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HAS_LINKED_FIELDSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_HAS_LINKED_FIELDSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_HAS_LINKED_FIELDSNull()
            Me(Me.tableProjectResource.RES_HAS_LINKED_FIELDSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_IS_OVERALLOCATEDNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_IS_OVERALLOCATEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_IS_OVERALLOCATEDNull()
            Me(Me.tableProjectResource.RES_IS_OVERALLOCATEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_IS_ENTERPRISE_RESOURCENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_IS_ENTERPRISE_RESOURCENull()
            Me(Me.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_DEF_ASSN_OWNERNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_DEF_ASSN_OWNERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_DEF_ASSN_OWNERNull()
            Me(Me.tableProjectResource.RES_DEF_ASSN_OWNERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResourceIsBudgetNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.ResourceIsBudgetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResourceIsBudgetNull()
            Me(Me.tableProjectResource.ResourceIsBudgetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_BUDGET_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_BUDGET_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_BUDGET_COSTNull()
            Me(Me.tableProjectResource.RES_BUDGET_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_BUDGET_WORKNull()
            Me(Me.tableProjectResource.RES_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_COST_CENTERNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_COST_CENTERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_COST_CENTERNull()
            Me(Me.tableProjectResource.RES_COST_CENTERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_NAMENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.PROJ_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_NAMENull()
            Me(Me.tableProjectResource.PROJ_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_DIGITSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_DIGITSNull()
            Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_POSITIONNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_POSITIONNull()
            Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_SYMBOLNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_SYMBOLNull()
            Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_NOTESNull()
            Me(Me.tableProjectResource.RES_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_COST_VARNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_COST_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_COST_VARNull()
            Me(Me.tableProjectResource.RES_COST_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_CVNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_CVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_CVNull()
            Me(Me.tableProjectResource.RES_CVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResourceIsGenericNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.ResourceIsGenericColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResourceIsGenericNull()
            Me(Me.tableProjectResource.ResourceIsGenericColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_SVNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_SVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_SVNull()
            Me(Me.tableProjectResource.RES_SVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_VACNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_VACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_VACNull()
            Me(Me.tableProjectResource.RES_VACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_WORK_VARNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_WORK_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_WORK_VARNull()
            Me(Me.tableProjectResource.RES_WORK_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRB_BASE_WORKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RB_BASE_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRB_BASE_WORKNull()
            Me(Me.tableProjectResource.RB_BASE_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRB_BASE_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RB_BASE_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRB_BASE_COSTNull()
            Me(Me.tableProjectResource.RB_BASE_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOD_DATENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.MOD_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOD_DATENull()
            Me(Me.tableProjectResource.MOD_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableProjectResource.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AssignmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableAssignment As AssignmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAssignment = CType(Me.Table,AssignmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAssignment.PROJ_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAssignment.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAssignment.TASK_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAssignment.TASK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAssignment.ASSN_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAssignment.ASSN_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAssignment.RES_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAssignment.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_PARENT_UID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_PARENT_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_PARENT_UID' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_PARENT_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ACT_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ACT_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ACT_START' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ACT_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ACT_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ACT_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ACT_FINISH' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ACT_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_WORK_CONTOUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_WORK_CONTOURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_WORK_CONTOUR' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_WORK_CONTOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_DELAY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_DELAYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_DELAY' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_DELAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_LEVELING_DELAY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_LEVELING_DELAYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_LEVELING_DELAY' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_LEVELING_DELAYColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
