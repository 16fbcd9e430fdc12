Option Strict Off
Option Explicit On

Imports System

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AssignmentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_COSTNull()
            Me(Me.tableAssignment.ASSN_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ACT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ACT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ACT_COSTNull()
            Me(Me.tableAssignment.ASSN_ACT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ACT_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ACT_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ACT_OVT_COSTNull()
            Me(Me.tableAssignment.ASSN_ACT_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_REM_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_REM_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_REM_COSTNull()
            Me(Me.tableAssignment.ASSN_REM_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_REM_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_REM_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_REM_OVT_COSTNull()
            Me(Me.tableAssignment.ASSN_REM_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_OVT_COSTNull()
            Me(Me.tableAssignment.ASSN_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_NAMENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.TASK_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_NAMENull()
            Me(Me.tableAssignment.TASK_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_NAMENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.RES_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_NAMENull()
            Me(Me.tableAssignment.RES_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_PCT_WORK_COMPLETENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_PCT_WORK_COMPLETENull()
            Me(Me.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ACWPNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ACWPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ACWPNull()
            Me(Me.tableAssignment.ASSN_ACWPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_BCWPNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_BCWPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_BCWPNull()
            Me(Me.tableAssignment.ASSN_BCWPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_BCWSNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_BCWSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_BCWSNull()
            Me(Me.tableAssignment.ASSN_BCWSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_BOOKING_TYPENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_BOOKING_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_BOOKING_TYPENull()
            Me(Me.tableAssignment.ASSN_BOOKING_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_DEMAND_REQNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_DEMAND_REQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_DEMAND_REQNull()
            Me(Me.tableAssignment.ASSN_DEMAND_REQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_MATERIAL_RATE_FMTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_MATERIAL_RATE_FMTNull()
            Me(Me.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_DELAY_FMTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_DELAY_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_DELAY_FMTNull()
            Me(Me.tableAssignment.ASSN_DELAY_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_START_VARNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_START_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_START_VARNull()
            Me(Me.tableAssignment.ASSN_START_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_FINISH_VARNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_FINISH_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_FINISH_VARNull()
            Me(Me.tableAssignment.ASSN_FINISH_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_HAS_LINKED_FIELDSNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_HAS_LINKED_FIELDSNull()
            Me(Me.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_IS_CONFIRMEDNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_IS_CONFIRMEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_IS_CONFIRMEDNull()
            Me(Me.tableAssignment.ASSN_IS_CONFIRMEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_IS_PUBLISHEDNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_IS_PUBLISHEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_IS_PUBLISHEDNull()
            Me(Me.tableAssignment.ASSN_IS_PUBLISHEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_IS_OVERALLOCATEDNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_IS_OVERALLOCATEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_IS_OVERALLOCATEDNull()
            Me(Me.tableAssignment.ASSN_IS_OVERALLOCATEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_RES_TYPENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_RES_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_RES_TYPENull()
            Me(Me.tableAssignment.ASSN_RES_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_RESPONSE_PENDINGNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_RESPONSE_PENDINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_RESPONSE_PENDINGNull()
            Me(Me.tableAssignment.ASSN_RESPONSE_PENDINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_UPDATE_NEEDEDNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_UPDATE_NEEDEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_UPDATE_NEEDEDNull()
            Me(Me.tableAssignment.ASSN_UPDATE_NEEDEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_UID_OWNERNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.RES_UID_OWNERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_UID_OWNERNull()
            Me(Me.tableAssignment.RES_UID_OWNERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_BUDGET_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_BUDGET_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_BUDGET_COSTNull()
            Me(Me.tableAssignment.ASSN_BUDGET_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_BUDGET_WORKNull()
            Me(Me.tableAssignment.ASSN_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_NAMENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.PROJ_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_NAMENull()
            Me(Me.tableAssignment.PROJ_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_DIGITSNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_DIGITSNull()
            Me(Me.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_POSITIONNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_POSITIONNull()
            Me(Me.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_SYMBOLNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_SYMBOLNull()
            Me(Me.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_COST_VARNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_COST_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_COST_VARNull()
            Me(Me.tableAssignment.ASSN_COST_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_CVNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_CVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_CVNull()
            Me(Me.tableAssignment.ASSN_CVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_HYPERLINK_FRIENDLY_NAMENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_HYPERLINK_FRIENDLY_NAMENull()
            Me(Me.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_HYPERLINK_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_HYPERLINK_ADDRESSNull()
            Me(Me.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssignmentHyperlinkHrefNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.AssignmentHyperlinkHrefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssignmentHyperlinkHrefNull()
            Me(Me.tableAssignment.AssignmentHyperlinkHrefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_NOTESNull()
            Me(Me.tableAssignment.ASSN_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_SVNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_SVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_SVNull()
            Me(Me.tableAssignment.ASSN_SVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_VACNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_VACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_VACNull()
            Me(Me.tableAssignment.ASSN_VACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_WORK_VARNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_WORK_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_WORK_VARNull()
            Me(Me.tableAssignment.ASSN_WORK_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_MATERIAL_LABELNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.RES_MATERIAL_LABELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_MATERIAL_LABELNull()
            Me(Me.tableAssignment.RES_MATERIAL_LABELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_BOOKING_TYPENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.RES_BOOKING_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_BOOKING_TYPENull()
            Me(Me.tableAssignment.RES_BOOKING_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_TYPENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.RES_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_TYPENull()
            Me(Me.tableAssignment.RES_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_GROUPNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.RES_GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_GROUPNull()
            Me(Me.tableAssignment.RES_GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResourceIsGenericNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ResourceIsGenericColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResourceIsGenericNull()
            Me(Me.tableAssignment.ResourceIsGenericColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOD_DATENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.MOD_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOD_DATENull()
            Me(Me.tableAssignment.MOD_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableAssignment.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DependencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableDependency As DependencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDependency = CType(Me.Table,DependencyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINK_UID() As System.Guid
            Get
                Return CType(Me(Me.tableDependency.LINK_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableDependency.LINK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As System.Guid
            Get
                Return CType(Me(Me.tableDependency.PROJ_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableDependency.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINK_PRED_UID() As System.Guid
            Get
                Return CType(Me(Me.tableDependency.LINK_PRED_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableDependency.LINK_PRED_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINK_SUCC_UID() As System.Guid
            Get
                Return CType(Me(Me.tableDependency.LINK_SUCC_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableDependency.LINK_SUCC_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINK_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDependency.LINK_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TYPE' in table 'Dependency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDependency.LINK_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINK_LAG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDependency.LINK_LAGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_LAG' in table 'Dependency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDependency.LINK_LAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINK_LAG_FMT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDependency.LINK_LAG_FMTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_LAG_FMT' in table 'Dependency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDependency.LINK_LAG_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINK_TYPENull() As Boolean
            Return Me.IsNull(Me.tableDependency.LINK_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINK_TYPENull()
            Me(Me.tableDependency.LINK_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINK_LAGNull() As Boolean
            Return Me.IsNull(Me.tableDependency.LINK_LAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINK_LAGNull()
            Me(Me.tableDependency.LINK_LAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINK_LAG_FMTNull() As Boolean
            Return Me.IsNull(Me.tableDependency.LINK_LAG_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINK_LAG_FMTNull()
            Me(Me.tableDependency.LINK_LAG_FMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProjectCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectCustomFields As ProjectCustomFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectCustomFields = CType(Me.Table,ProjectCustomFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOM_FIELD_UID() As System.Guid
            Get
                Return CType(Me(Me.tableProjectCustomFields.CUSTOM_FIELD_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableProjectCustomFields.CUSTOM_FIELD_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As System.Guid
            Get
                Return CType(Me(Me.tableProjectCustomFields.PROJ_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableProjectCustomFields.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.MD_PROP_UIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_UID' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.MD_PROP_UIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
