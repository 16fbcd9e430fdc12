Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits System.Data.DataSet
    
    Partial Public Class ProjectDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROP_CATEGORYColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROP_CATEGORY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROP_COMPANYColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROP_COMPANY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROP_KEYWORDSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROP_KEYWORDS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROP_MANAGERColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROP_MANAGER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROP_SUBJECTColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROP_SUBJECT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROP_TITLEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROP_TITLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CALC_ACT_COSTSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CALC_ACT_COSTS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CRITICAL_SLACK_LIMITColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CRITICAL_SLACK_LIMIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_DIGITSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_DIGITS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_POSITIONColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_POSITION
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_SYMBOLColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_SYMBOL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_CODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_INFO_CURRENT_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_INFO_CURRENT_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DEF_FINISH_TIMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DEF_FINISH_TIME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DEF_FIX_COST_ACCRUALColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DEF_OVT_RATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DEF_OVT_RATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DEF_STD_RATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DEF_STD_RATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DEF_START_TIMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DEF_START_TIME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DEF_TASK_TYPEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DEF_TASK_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPROJ_TRACKING_METHODColumn() As System.Data.DataColumn
            Get
                Return Me.columnWPROJ_TRACKING_METHOD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DUR_ENTRY_FMTColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DUR_ENTRY_FMT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_INFO_FINISH_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_INFO_FINISH_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_HONOR_CONSTRAINTSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_HONOR_CONSTRAINTS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_MULT_CRITICAL_PATHSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_MULT_CRITICAL_PATHS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_INFO_SCHED_FROMColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_INFO_SCHED_FROM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_SPLIT_IN_PROGRESSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_SPLIT_IN_PROGRESS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_SPREAD_ACT_COSTSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_SPREAD_ACT_COSTS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_SPREAD_PCT_COMPColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_SPREAD_PCT_COMP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_INFO_START_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_INFO_START_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_INFO_STATUS_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_INFO_STATUS_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_TASK_UPDATES_RESColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_TASK_UPDATES_RES
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_WORK_ENTRY_FMTColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_WORK_ENTRY_FMT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_NEW_TASK_ESTColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_NEW_TASK_EST
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROTECTED_ACTUALS_SYNCHColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROTECTED_ACTUALS_SYNCH
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectOptionDefaultOvertimeRateFormatColumn() As System.Data.DataColumn
            Get
                Return Me.columnProjectOptionDefaultOvertimeRateFormat
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectOptionDefaultStandardRateFormatColumn() As System.Data.DataColumn
            Get
                Return Me.columnProjectOptionDefaultStandardRateFormat
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_FY_START_MONTHColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_FY_START_MONTH
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_FY_USE_START_YRColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_FY_USE_START_YR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_MINUTES_PER_DAYColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_MINUTES_PER_DAY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_MINUTES_PER_WEEKColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_MINUTES_PER_WEEK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_DAYS_PER_MONTHColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_DAYS_PER_MONTH
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_SHOW_EST_DURColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_SHOW_EST_DUR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_WEEK_START_DAYColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_WEEK_START_DAY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPROJ_ISSUE_LIST_NAMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnWPROJ_ISSUE_LIST_NAME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPROJ_RISK_LIST_NAMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnWPROJ_RISK_LIST_NAME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPROJ_STS_SUBWEB_NAMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnWPROJ_STS_SUBWEB_NAME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WSTS_SERVER_UIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnWSTS_SERVER_UID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectOwnerIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnProjectOwnerID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_CHECKOUTBYColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_CHECKOUTBY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_CHECKOUTDATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_CHECKOUTDATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_SESSION_UIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_SESSION_UID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_SESSION_DESCRIPTIONColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_SESSION_DESCRIPTION
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_STALE_FLAGSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_STALE_FLAGS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPROJ_DESCRIPTIONColumn() As System.Data.DataColumn
            Get
                Return Me.columnWPROJ_DESCRIPTION
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPROJ_LAST_PUBColumn() As System.Data.DataColumn
            Get
                Return Me.columnWPROJ_LAST_PUB
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_LAST_SAVEDColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROJ_LAST_SAVED
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREATED_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnCREATED_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectRow
            Get
                Return CType(Me.Rows(index),ProjectRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectRow(ByVal row As ProjectRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProjectRow( _
                    ByVal PROJ_UID As System.Guid,  _
                    ByVal PROJ_NAME As String,  _
                    ByVal PROJ_TYPE As Integer,  _
                    ByVal PROJ_PROP_AUTHOR As String,  _
                    ByVal CAL_UID As System.Guid,  _
                    ByVal CAL_NAME As String,  _
                    ByVal PROJ_PROP_CATEGORY As String,  _
                    ByVal PROJ_PROP_COMPANY As String,  _
                    ByVal PROJ_PROP_KEYWORDS As String,  _
                    ByVal PROJ_PROP_MANAGER As String,  _
                    ByVal PROJ_PROP_SUBJECT As String,  _
                    ByVal PROJ_PROP_TITLE As String,  _
                    ByVal PROJ_OPT_CALC_ACT_COSTS As Boolean,  _
                    ByVal PROJ_OPT_CRITICAL_SLACK_LIMIT As Integer,  _
                    ByVal PROJ_OPT_CURRENCY_DIGITS As Integer,  _
                    ByVal PROJ_OPT_CURRENCY_POSITION As Integer,  _
                    ByVal PROJ_OPT_CURRENCY_SYMBOL As String,  _
                    ByVal PROJ_OPT_CURRENCY_CODE As String,  _
                    ByVal PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN As Boolean,  _
                    ByVal PROJ_INFO_CURRENT_DATE As Date,  _
                    ByVal PROJ_OPT_DEF_FINISH_TIME As Date,  _
                    ByVal PROJ_OPT_DEF_FIX_COST_ACCRUAL As Integer,  _
                    ByVal PROJ_OPT_DEF_OVT_RATE As Double,  _
                    ByVal PROJ_OPT_DEF_STD_RATE As Double,  _
                    ByVal PROJ_OPT_DEF_START_TIME As Date,  _
                    ByVal PROJ_OPT_DEF_TASK_TYPE As Integer,  _
                    ByVal WPROJ_TRACKING_METHOD As Integer,  _
                    ByVal PROJ_OPT_DUR_ENTRY_FMT As Integer,  _
                    ByVal PROJ_INFO_FINISH_DATE As Date,  _
                    ByVal PROJ_OPT_HONOR_CONSTRAINTS As Boolean,  _
                    ByVal PROJ_OPT_MULT_CRITICAL_PATHS As Boolean,  _
                    ByVal PROJ_INFO_SCHED_FROM As Boolean,  _
                    ByVal PROJ_OPT_SPLIT_IN_PROGRESS As Boolean,  _
                    ByVal PROJ_OPT_SPREAD_ACT_COSTS As Boolean,  _
                    ByVal PROJ_OPT_SPREAD_PCT_COMP As Boolean,  _
                    ByVal PROJ_INFO_START_DATE As Date,  _
                    ByVal PROJ_INFO_STATUS_DATE As Date,  _
                    ByVal PROJ_OPT_TASK_UPDATES_RES As Boolean,  _
                    ByVal PROJ_OPT_WORK_ENTRY_FMT As Integer,  _
                    ByVal PROJ_OPT_NEW_TASK_EST As Boolean,  _
                    ByVal PROJ_PROTECTED_ACTUALS_SYNCH As Boolean,  _
                    ByVal ProjectOptionDefaultOvertimeRateFormat As Short,  _
                    ByVal ProjectOptionDefaultStandardRateFormat As Short,  _
                    ByVal PROJ_OPT_FY_START_MONTH As Short,  _
                    ByVal PROJ_OPT_FY_USE_START_YR As Boolean,  _
                    ByVal PROJ_OPT_MINUTES_PER_DAY As Integer,  _
                    ByVal PROJ_OPT_MINUTES_PER_WEEK As Integer,  _
                    ByVal PROJ_OPT_DAYS_PER_MONTH As Short,  _
                    ByVal PROJ_OPT_MOVE_ACTUAL_IF_LATER As Boolean,  _
                    ByVal PROJ_OPT_MOVE_ACTUAL_TO_STATUS As Boolean,  _
                    ByVal PROJ_OPT_MOVE_REMAINING_IF_EARLIER As Boolean,  _
                    ByVal PROJ_OPT_MOVE_REMAINING_TO_STATUS As Boolean,  _
                    ByVal PROJ_OPT_SHOW_EST_DUR As Boolean,  _
                    ByVal PROJ_OPT_WEEK_START_DAY As Short,  _
                    ByVal WPROJ_ISSUE_LIST_NAME As System.Guid,  _
                    ByVal WPROJ_RISK_LIST_NAME As System.Guid,  _
                    ByVal WPROJ_STS_SUBWEB_NAME As String,  _
                    ByVal WSTS_SERVER_UID As System.Guid,  _
                    ByVal ProjectOwnerID As System.Guid,  _
                    ByVal PROJ_CHECKOUTBY As System.Guid,  _
                    ByVal PROJ_CHECKOUTDATE As Date,  _
                    ByVal PROJ_SESSION_UID As System.Guid,  _
                    ByVal PROJ_SESSION_DESCRIPTION As String,  _
                    ByVal PROJ_STALE_FLAGS As Integer,  _
                    ByVal WPROJ_DESCRIPTION As String,  _
                    ByVal WPROJ_LAST_PUB As Date,  _
                    ByVal PROJ_LAST_SAVED As Date,  _
                    ByVal CREATED_DATE As Date) As ProjectRow
            Dim rowProjectRow As ProjectRow = CType(Me.NewRow,ProjectRow)
            Dim columnValuesArray() As Object = New Object() {PROJ_UID, PROJ_NAME, PROJ_TYPE, PROJ_PROP_AUTHOR, CAL_UID, CAL_NAME, PROJ_PROP_CATEGORY, PROJ_PROP_COMPANY, PROJ_PROP_KEYWORDS, PROJ_PROP_MANAGER, PROJ_PROP_SUBJECT, PROJ_PROP_TITLE, PROJ_OPT_CALC_ACT_COSTS, PROJ_OPT_CRITICAL_SLACK_LIMIT, PROJ_OPT_CURRENCY_DIGITS, PROJ_OPT_CURRENCY_POSITION, PROJ_OPT_CURRENCY_SYMBOL, PROJ_OPT_CURRENCY_CODE, PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN, PROJ_INFO_CURRENT_DATE, PROJ_OPT_DEF_FINISH_TIME, PROJ_OPT_DEF_FIX_COST_ACCRUAL, PROJ_OPT_DEF_OVT_RATE, PROJ_OPT_DEF_STD_RATE, PROJ_OPT_DEF_START_TIME, PROJ_OPT_DEF_TASK_TYPE, WPROJ_TRACKING_METHOD, PROJ_OPT_DUR_ENTRY_FMT, PROJ_INFO_FINISH_DATE, PROJ_OPT_HONOR_CONSTRAINTS, PROJ_OPT_MULT_CRITICAL_PATHS, PROJ_INFO_SCHED_FROM, PROJ_OPT_SPLIT_IN_PROGRESS, PROJ_OPT_SPREAD_ACT_COSTS, PROJ_OPT_SPREAD_PCT_COMP, PROJ_INFO_START_DATE, PROJ_INFO_STATUS_DATE, PROJ_OPT_TASK_UPDATES_RES, PROJ_OPT_WORK_ENTRY_FMT, PROJ_OPT_NEW_TASK_EST, PROJ_PROTECTED_ACTUALS_SYNCH, ProjectOptionDefaultOvertimeRateFormat, ProjectOptionDefaultStandardRateFormat, PROJ_OPT_FY_START_MONTH, PROJ_OPT_FY_USE_START_YR, PROJ_OPT_MINUTES_PER_DAY, PROJ_OPT_MINUTES_PER_WEEK, PROJ_OPT_DAYS_PER_MONTH, PROJ_OPT_MOVE_ACTUAL_IF_LATER, PROJ_OPT_MOVE_ACTUAL_TO_STATUS, PROJ_OPT_MOVE_REMAINING_IF_EARLIER, PROJ_OPT_MOVE_REMAINING_TO_STATUS, PROJ_OPT_SHOW_EST_DUR, PROJ_OPT_WEEK_START_DAY, WPROJ_ISSUE_LIST_NAME, WPROJ_RISK_LIST_NAME, WPROJ_STS_SUBWEB_NAME, WSTS_SERVER_UID, ProjectOwnerID, PROJ_CHECKOUTBY, PROJ_CHECKOUTDATE, PROJ_SESSION_UID, PROJ_SESSION_DESCRIPTION, PROJ_STALE_FLAGS, WPROJ_DESCRIPTION, WPROJ_LAST_PUB, PROJ_LAST_SAVED, CREATED_DATE}
            rowProjectRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectRow)
            Return rowProjectRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPROJ_UID(ByVal PROJ_UID As System.Guid) As ProjectRow
            Return CType(Me.Rows.Find(New Object() {PROJ_UID}),ProjectRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As ProjectDataTable = CType(MyBase.Clone,ProjectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New ProjectDataTable
        End Function
        
    End Class
    
End Class
End Namespace
