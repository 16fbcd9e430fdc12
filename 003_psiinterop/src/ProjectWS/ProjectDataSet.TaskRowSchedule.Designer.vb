Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TaskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_DUR_IS_EST() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_DUR_IS_ESTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_DUR_IS_EST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_DUR_IS_ESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_DUR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_DUR_FMT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_DUR_FMTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_DUR_FMT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_DUR_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_DUR_VAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_DUR_VARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_DUR_VAR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_DUR_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_EAC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_EACColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_EAC' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_EACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_VAC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_VACColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_VAC' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_VACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACT_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACT_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACT_DUR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACT_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_REM_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_REM_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_REM_DUR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_REM_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_CONSTRAINT_TYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_CONSTRAINT_TYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_CONSTRAINT_TYPE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_CONSTRAINT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_CONSTRAINT_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_CONSTRAINT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_CONSTRAINT_DATE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_CONSTRAINT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACT_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACT_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACT_START' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACT_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACT_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACT_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACT_FINISH' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACT_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_PRIORITY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_PRIORITYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_PRIORITY' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_PRIORITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_PCT_COMP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_PCT_COMPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_PCT_COMP' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_PCT_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_PCT_WORK_COMP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_PCT_WORK_COMPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_PCT_WORK_COMP' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_PCT_WORK_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_TYPE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_FIXED_COST_ACCRUAL' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_DEADLINE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_DEADLINEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_DEADLINE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_DEADLINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_OVT_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_REG_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_REG_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_REG_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_REG_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACT_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACT_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACT_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACT_OVT_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACT_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_REM_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_REM_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_REM_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_REM_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_REM_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_REM_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_REM_OVT_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_REM_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_OVT_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_FIXED_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_FIXED_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_FIXED_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACT_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACT_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACT_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACT_OVT_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACT_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_REM_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_REM_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_REM_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_REM_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_REM_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_REM_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_REM_OVT_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_REM_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_PHY_PCT_COMP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_PHY_PCT_COMPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_PHY_PCT_COMP' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_PHY_PCT_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_EVMETHOD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_EVMETHODColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_EVMETHOD' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_EVMETHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_OUTLINE_LEVEL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_OUTLINE_LEVELColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_OUTLINE_LEVEL' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_OUTLINE_LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_OUTLINE_NUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_OUTLINE_NUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_OUTLINE_NUM' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_OUTLINE_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_CAL_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_CAL_UIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_CAL_UID' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_CAL_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_START_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_START_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_START_DATE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_START_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_START_VAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_START_VARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_START_VAR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_START_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_FINISH_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_FINISH_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_FINISH_DATE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_FINISH_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_FINISH_VAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_FINISH_VARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_FINISH_VAR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_FINISH_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_RESUME_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_RESUME_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_RESUME_DATE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_RESUME_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_STOP_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_STOP_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_STOP_DATE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_STOP_DATEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
