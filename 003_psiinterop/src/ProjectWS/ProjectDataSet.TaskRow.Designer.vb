Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectOptionDefaultOvertimeRateFormatNull()
            Me(Me.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectOptionDefaultStandardRateFormatNull() As Boolean
            Return Me.IsNull(Me.tableProject.ProjectOptionDefaultStandardRateFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectOptionDefaultStandardRateFormatNull()
            Me(Me.tableProject.ProjectOptionDefaultStandardRateFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_FY_START_MONTHNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_FY_START_MONTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_FY_START_MONTHNull()
            Me(Me.tableProject.PROJ_OPT_FY_START_MONTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_FY_USE_START_YRNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_FY_USE_START_YRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_FY_USE_START_YRNull()
            Me(Me.tableProject.PROJ_OPT_FY_USE_START_YRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_MINUTES_PER_DAYNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_MINUTES_PER_DAYNull()
            Me(Me.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_MINUTES_PER_WEEKNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_MINUTES_PER_WEEKNull()
            Me(Me.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_DAYS_PER_MONTHNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_DAYS_PER_MONTHNull()
            Me(Me.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_MOVE_ACTUAL_IF_LATERNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_MOVE_ACTUAL_IF_LATERNull()
            Me(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_MOVE_ACTUAL_TO_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_MOVE_ACTUAL_TO_STATUSNull()
            Me(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_MOVE_REMAINING_IF_EARLIERNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_MOVE_REMAINING_IF_EARLIERNull()
            Me(Me.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_MOVE_REMAINING_TO_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_MOVE_REMAINING_TO_STATUSNull()
            Me(Me.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_SHOW_EST_DURNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_SHOW_EST_DURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_SHOW_EST_DURNull()
            Me(Me.tableProject.PROJ_OPT_SHOW_EST_DURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_WEEK_START_DAYNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_OPT_WEEK_START_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_WEEK_START_DAYNull()
            Me(Me.tableProject.PROJ_OPT_WEEK_START_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWPROJ_ISSUE_LIST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableProject.WPROJ_ISSUE_LIST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWPROJ_ISSUE_LIST_NAMENull()
            Me(Me.tableProject.WPROJ_ISSUE_LIST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWPROJ_RISK_LIST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableProject.WPROJ_RISK_LIST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWPROJ_RISK_LIST_NAMENull()
            Me(Me.tableProject.WPROJ_RISK_LIST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWPROJ_STS_SUBWEB_NAMENull() As Boolean
            Return Me.IsNull(Me.tableProject.WPROJ_STS_SUBWEB_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWPROJ_STS_SUBWEB_NAMENull()
            Me(Me.tableProject.WPROJ_STS_SUBWEB_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWSTS_SERVER_UIDNull() As Boolean
            Return Me.IsNull(Me.tableProject.WSTS_SERVER_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWSTS_SERVER_UIDNull()
            Me(Me.tableProject.WSTS_SERVER_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectOwnerIDNull() As Boolean
            Return Me.IsNull(Me.tableProject.ProjectOwnerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectOwnerIDNull()
            Me(Me.tableProject.ProjectOwnerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_CHECKOUTBYNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_CHECKOUTBYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_CHECKOUTBYNull()
            Me(Me.tableProject.PROJ_CHECKOUTBYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_CHECKOUTDATENull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_CHECKOUTDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_CHECKOUTDATENull()
            Me(Me.tableProject.PROJ_CHECKOUTDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_SESSION_UIDNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_SESSION_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_SESSION_UIDNull()
            Me(Me.tableProject.PROJ_SESSION_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_SESSION_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_SESSION_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_SESSION_DESCRIPTIONNull()
            Me(Me.tableProject.PROJ_SESSION_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_STALE_FLAGSNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_STALE_FLAGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_STALE_FLAGSNull()
            Me(Me.tableProject.PROJ_STALE_FLAGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWPROJ_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableProject.WPROJ_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWPROJ_DESCRIPTIONNull()
            Me(Me.tableProject.WPROJ_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWPROJ_LAST_PUBNull() As Boolean
            Return Me.IsNull(Me.tableProject.WPROJ_LAST_PUBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWPROJ_LAST_PUBNull()
            Me(Me.tableProject.WPROJ_LAST_PUBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_LAST_SAVEDNull() As Boolean
            Return Me.IsNull(Me.tableProject.PROJ_LAST_SAVEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_LAST_SAVEDNull()
            Me(Me.tableProject.PROJ_LAST_SAVEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableProject.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableProject.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TaskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTask = CType(Me.Table,TaskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As System.Guid
            Get
                Return CType(Me(Me.tableTask.PROJ_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTask.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_UID() As System.Guid
            Get
                Return CType(Me(Me.tableTask.TASK_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTask.TASK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_PARENT_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_PARENT_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_PARENT_UID' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_PARENT_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_NAME' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ID' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_MILESTONE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_MILESTONEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_MILESTONE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_MILESTONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_SUMMARY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_SUMMARYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_SUMMARY' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_SUMMARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_MARKED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_MARKEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_MARKED' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_MARKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IGNORES_RES_CAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IGNORES_RES_CALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IGNORES_RES_CAL' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IGNORES_RES_CALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_EFFORT_DRIVEN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_EFFORT_DRIVENColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_EFFORT_DRIVEN' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_EFFORT_DRIVENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_CRITICAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_CRITICALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_CRITICAL' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_CRITICALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_EXTERNAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_EXTERNALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_EXTERNAL' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_EXTERNALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_FROM_FINISH_SUBPROJ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_FROM_FINISH_SUBPROJ' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_OVERALLOCATED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_OVERALLOCATEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_OVERALLOCATED' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_OVERALLOCATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_RECURRING() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_RECURRINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_RECURRING' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_RECURRINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_RECURRING_SUMMARY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_RECURRING_SUMMARYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_RECURRING_SUMMARY' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_RECURRING_SUMMARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_SUBPROJ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_SUBPROJColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_SUBPROJ' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_SUBPROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_READONLY_SUBPROJ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_READONLY_SUBPROJColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_READONLY_SUBPROJ' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_READONLY_SUBPROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_LOCKDOWN_BY_MANAGER() As Boolean
            Get
                Return CType(Me(Me.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn),Boolean)
            End Get
            Set
                Me(Me.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_LEVELING_DELAY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_LEVELING_DELAYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_LEVELING_DELAY' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_LEVELING_DELAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_LEVELING_DELAY_FMT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_LEVELING_DELAY_FMTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_LEVELING_DELAY_FMT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_LEVELING_DELAY_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_LEVELING_CAN_SPLIT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_LEVELING_CAN_SPLITColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_LEVELING_CAN_SPLIT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_LEVELING_CAN_SPLITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_LEVELING_ADJUSTS_ASSN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_LEVELING_ADJUSTS_ASSN' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
