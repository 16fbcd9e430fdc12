Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_PRELEVELED_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_PRELEVELED_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_PRELEVELED_START' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_PRELEVELED_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_PRELEVELED_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_PRELEVELED_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_PRELEVELED_FINISH' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_PRELEVELED_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_EARLY_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_EARLY_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_EARLY_START' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_EARLY_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_EARLY_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_EARLY_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_EARLY_FINISH' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_EARLY_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_LATE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_LATE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_LATE_START' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_LATE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_LATE_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_LATE_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_LATE_FINISH' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_LATE_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TB_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB_START' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TB_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.TB_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB_FINISH' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TB_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TB_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TB_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TB_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TB_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TB_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB_DUR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TB_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB_DUR_FMT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTask.TB_DUR_FMTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB_DUR_FMT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TB_DUR_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_BCWS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_BCWSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_BCWS' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_BCWSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_BCWP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_BCWPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_BCWP' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_BCWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_ACWP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_ACWPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_ACWP' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_ACWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_FREE_SLACK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_FREE_SLACKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_FREE_SLACK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_FREE_SLACKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_TOTAL_SLACK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_TOTAL_SLACKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_TOTAL_SLACK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_TOTAL_SLACKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_HAS_LINKED_FIELDS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_HAS_LINKED_FIELDSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_HAS_LINKED_FIELDS' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_HAS_LINKED_FIELDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_WBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_WBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_WBS' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_WBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddPosition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.AddPositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddPosition' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.AddPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddAfterTaskUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTask.AddAfterTaskUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddAfterTaskUID' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.AddAfterTaskUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DurationType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.DurationTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DurationType' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.DurationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WOBJ_DOC_REF_CNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.WOBJ_DOC_REF_CNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOBJ_DOC_REF_CNT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.WOBJ_DOC_REF_CNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WOBJ_ISSUE_REF_CNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.WOBJ_ISSUE_REF_CNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOBJ_ISSUE_REF_CNT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.WOBJ_ISSUE_REF_CNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WOBJ_RISK_REF_CNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.WOBJ_RISK_REF_CNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOBJ_RISK_REF_CNT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.WOBJ_RISK_REF_CNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WOBJ_OTHER_REF_CNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.WOBJ_OTHER_REF_CNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOBJ_OTHER_REF_CNT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.WOBJ_OTHER_REF_CNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOD_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTask.MOD_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOD_DATE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.MOD_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTask.PROJ_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_NAME' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.PROJ_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.PROJ_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_TYPE' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.PROJ_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_DIGITS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_DIGITS' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_POSITION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_POSITION' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_SYMBOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_SYMBOL' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_EXT_PROJ_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_EXT_PROJ_UIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_EXT_PROJ_UID' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_EXT_PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_BUDGET_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_BUDGET_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_BUDGET_COST' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_IS_NULL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_IS_NULLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_IS_NULL' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_IS_NULLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_BUDGET_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_BUDGET_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_BUDGET_WORK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_CONTACT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_CONTACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_CONTACT' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_COST_VAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_COST_VARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_COST_VAR' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_COST_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_CPI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_CPIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_CPI' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_CPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_CV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_CVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_CV' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_CVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaskCVP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TaskCVPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCVP' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TaskCVPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_START_SLACK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTask.TASK_START_SLACKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_START_SLACK' in table 'Task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTask.TASK_START_SLACKColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
