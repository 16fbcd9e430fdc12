Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AssignmentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_RES_TYPE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_RES_TYPEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_RES_TYPE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_RES_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_RESPONSE_PENDING() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_RESPONSE_PENDINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_RESPONSE_PENDING' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_RESPONSE_PENDINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_UPDATE_NEEDED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_UPDATE_NEEDEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_UPDATE_NEEDED' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_UPDATE_NEEDEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID_OWNER() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.RES_UID_OWNERColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_UID_OWNER' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.RES_UID_OWNERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_BUDGET_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_BUDGET_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_BUDGET_COST' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_BUDGET_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_BUDGET_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_BUDGET_WORK' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.PROJ_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_NAME' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.PROJ_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_DIGITS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_DIGITS' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_POSITION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_POSITION' in table 'Assignment' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_SYMBOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_SYMBOL' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_COST_VAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_COST_VARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_COST_VAR' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_COST_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_CV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_CVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_CV' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_CVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_HYPERLINK_FRIENDLY_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_HYPERLINK_FRIENDLY_NAME' in table 'Assignment' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_HYPERLINK_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_HYPERLINK_ADDRESS' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssignmentHyperlinkHref() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.AssignmentHyperlinkHrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssignmentHyperlinkHref' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.AssignmentHyperlinkHrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_NOTES' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_SV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_SVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_SV' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_SVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_VAC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_VACColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_VAC' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_VACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_WORK_VAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ASSN_WORK_VARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_WORK_VAR' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ASSN_WORK_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_MATERIAL_LABEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.RES_MATERIAL_LABELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_MATERIAL_LABEL' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.RES_MATERIAL_LABELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_BOOKING_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.RES_BOOKING_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_BOOKING_TYPE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.RES_BOOKING_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.RES_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_TYPE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.RES_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.RES_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_GROUP' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.RES_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResourceIsGeneric() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.ResourceIsGenericColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResourceIsGeneric' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.ResourceIsGenericColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOD_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.MOD_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOD_DATE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.MOD_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignment.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'Assignment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignment.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_PARENT_UIDNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_PARENT_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_PARENT_UIDNull()
            Me(Me.tableAssignment.ASSN_PARENT_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ACT_STARTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ACT_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ACT_STARTNull()
            Me(Me.tableAssignment.ASSN_ACT_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ACT_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ACT_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ACT_FINISHNull()
            Me(Me.tableAssignment.ASSN_ACT_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_WORK_CONTOURNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_WORK_CONTOURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_WORK_CONTOURNull()
            Me(Me.tableAssignment.ASSN_WORK_CONTOURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_DELAYNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_DELAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_DELAYNull()
            Me(Me.tableAssignment.ASSN_DELAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_LEVELING_DELAYNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_LEVELING_DELAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_LEVELING_DELAYNull()
            Me(Me.tableAssignment.ASSN_LEVELING_DELAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_COST_RATE_TABLENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_COST_RATE_TABLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_COST_RATE_TABLENull()
            Me(Me.tableAssignment.ASSN_COST_RATE_TABLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_UNITSNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_UNITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_UNITSNull()
            Me(Me.tableAssignment.ASSN_UNITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_WORKNull()
            Me(Me.tableAssignment.ASSN_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ACT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ACT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ACT_WORKNull()
            Me(Me.tableAssignment.ASSN_ACT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_REG_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_REG_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_REG_WORKNull()
            Me(Me.tableAssignment.ASSN_REG_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_OVT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_OVT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_OVT_WORKNull()
            Me(Me.tableAssignment.ASSN_OVT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_REM_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_REM_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_REM_WORKNull()
            Me(Me.tableAssignment.ASSN_REM_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ACT_OVT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ACT_OVT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ACT_OVT_WORKNull()
            Me(Me.tableAssignment.ASSN_ACT_OVT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_REM_OVT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_REM_OVT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_REM_OVT_WORKNull()
            Me(Me.tableAssignment.ASSN_REM_OVT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_START_DATENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_START_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_START_DATENull()
            Me(Me.tableAssignment.ASSN_START_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_FINISH_DATENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_FINISH_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_FINISH_DATENull()
            Me(Me.tableAssignment.ASSN_FINISH_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAB_WORKNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.AB_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAB_WORKNull()
            Me(Me.tableAssignment.AB_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAB_STARTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.AB_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAB_STARTNull()
            Me(Me.tableAssignment.AB_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAB_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.AB_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAB_FINISHNull()
            Me(Me.tableAssignment.AB_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAB_COST_PER_USENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.AB_COST_PER_USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAB_COST_PER_USENull()
            Me(Me.tableAssignment.AB_COST_PER_USEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAB_COSTNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.AB_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAB_COSTNull()
            Me(Me.tableAssignment.AB_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_RESUME_DATENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_RESUME_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_RESUME_DATENull()
            Me(Me.tableAssignment.ASSN_RESUME_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_STOP_DATENull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_STOP_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_STOP_DATENull()
            Me(Me.tableAssignment.ASSN_STOP_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_ENTSUMPROJIDNull() As Boolean
            Return Me.IsNull(Me.tableAssignment.ASSN_ENTSUMPROJIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_ENTSUMPROJIDNull()
            Me(Me.tableAssignment.ASSN_ENTSUMPROJIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
