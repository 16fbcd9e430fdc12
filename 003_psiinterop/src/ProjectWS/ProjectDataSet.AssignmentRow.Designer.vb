Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AssignmentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_COST_RATE_TABLE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_COST_RATE_TABLEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_COST_RATE_TABLE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_COST_RATE_TABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_UNITS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_UNITSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_UNITS' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ACT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ACT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ACT_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ACT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_REG_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_REG_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_REG_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_REG_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_OVT_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_REM_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_REM_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_REM_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_REM_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ACT_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ACT_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ACT_OVT_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ACT_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_REM_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_REM_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_REM_OVT_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_REM_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_START_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_START_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_START_DATE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_START_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_FINISH_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_FINISH_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_FINISH_DATE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_FINISH_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AB_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.AB_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AB_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.AB_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AB_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.AB_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AB_START' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.AB_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AB_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.AB_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AB_FINISH' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.AB_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AB_COST_PER_USE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.AB_COST_PER_USEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AB_COST_PER_USE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.AB_COST_PER_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AB_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.AB_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AB_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.AB_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_RESUME_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_RESUME_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_RESUME_DATE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_RESUME_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_STOP_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_STOP_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_STOP_DATE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_STOP_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ENTSUMPROJID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ENTSUMPROJIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ENTSUMPROJID' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ENTSUMPROJIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ACT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ACT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ACT_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ACT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ACT_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ACT_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ACT_OVT_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ACT_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_REM_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_REM_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_REM_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_REM_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_REM_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_REM_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_REM_OVT_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_REM_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_OVT_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.TASK_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_NAME' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.TASK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.RES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_NAME' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.RES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_PCT_WORK_COMPLETE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_PCT_WORK_COMPLETE' in table 'Assignment' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_ACWP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_ACWPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_ACWP' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_ACWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_BCWP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_BCWPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_BCWP' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_BCWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_BCWS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_BCWSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_BCWS' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_BCWSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_BOOKING_TYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_BOOKING_TYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_BOOKING_TYPE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_BOOKING_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_DEMAND_REQ() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_DEMAND_REQColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_DEMAND_REQ' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_DEMAND_REQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_MATERIAL_RATE_FMT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_MATERIAL_RATE_FMT' in table 'Assignment' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_DELAY_FMT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_DELAY_FMTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_DELAY_FMT' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_DELAY_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_START_VAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_START_VARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_START_VAR' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_START_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_FINISH_VAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_FINISH_VARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_FINISH_VAR' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_FINISH_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_HAS_LINKED_FIELDS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_HAS_LINKED_FIELDS' in table 'Assignment' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WASSN_LOCKDOWN_BY_MANAGER() As Boolean
            Get
                Return CType(Me(Me.tableAssignment.WASSN_LOCKDOWN_BY_MANAGERColumn),Boolean)
            End Get
            Set
                Me(Me.tableAssignment.WASSN_LOCKDOWN_BY_MANAGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_IS_CONFIRMED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_IS_CONFIRMEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_IS_CONFIRMED' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_IS_CONFIRMEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_IS_PUBLISHED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_IS_PUBLISHEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_IS_PUBLISHED' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_IS_PUBLISHEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_IS_OVERALLOCATED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_IS_OVERALLOCATEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_IS_OVERALLOCATED' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_IS_OVERALLOCATEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
