Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaskSVPNull()
            Me(Me.tableTask.TaskSVPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_TCPINull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_TCPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_TCPINull()
            Me(Me.tableTask.TASK_TCPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_WORK_VARNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_WORK_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_WORK_VARNull()
            Me(Me.tableTask.TASK_WORK_VARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProjectResourceRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectResource As ProjectResourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectResource = CType(Me.Table,ProjectResourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectResource.PROJ_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectResource.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectResource.RES_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectResource.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_AD_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_AD_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_AD_GUID' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_AD_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_NAME' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ID' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_INITIALS() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_INITIALSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_INITIALS' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_INITIALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_PHONETICS() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_PHONETICSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_PHONETICS' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_PHONETICSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_CODE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_GROUP' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HYPERLINK_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_HYPERLINK_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HYPERLINK_ADDRESS' in table 'ProjectResource' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_HYPERLINK_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HYPERLINK_FRIENDLY_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HYPERLINK_FRIENDLY_NAME' in table 'ProjectResource' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HYPERLINK_SUB_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HYPERLINK_SUB_ADDRESS' in table 'ProjectResource' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_TYPE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_BOOKING_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_BOOKING_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_BOOKING_TYPE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_BOOKING_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_MATERIAL_LABEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_MATERIAL_LABELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_MATERIAL_LABEL' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_MATERIAL_LABELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_STD_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_STD_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_STD_RATE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_STD_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_STD_RATE_FMT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_STD_RATE_FMTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_STD_RATE_FMT' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_STD_RATE_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_PEAK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_PEAKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_PEAK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_PEAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_OVT_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_OVT_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_OVT_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_OVT_RATE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_OVT_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_OVT_RATE_FMT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_OVT_RATE_FMTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_OVT_RATE_FMT' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_OVT_RATE_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_COST_PER_USE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_COST_PER_USEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_COST_PER_USE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_COST_PER_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ACT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_ACT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ACT_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_ACT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ACT_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_ACT_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ACT_OVT_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_ACT_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_REM_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_REM_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_REM_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_REM_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_REM_OVT_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_REM_OVT_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_REM_OVT_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_REM_OVT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ACT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_ACT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ACT_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_ACT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ACT_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_ACT_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ACT_OVT_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_ACT_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_OVT_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_REM_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_REM_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_REM_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_REM_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_REM_OVT_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_REM_OVT_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_REM_OVT_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_REM_OVT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_REG_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_REG_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_REG_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_REG_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ACCRUE_AT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_ACCRUE_ATColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ACCRUE_AT' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_ACCRUE_ATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_AVAIL_FROM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_AVAIL_FROMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_AVAIL_FROM' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_AVAIL_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_AVAIL_TO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_AVAIL_TOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_AVAIL_TO' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_AVAIL_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_MAX_UNITS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_MAX_UNITSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_MAX_UNITS' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_MAX_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HAS_NOTES() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_HAS_NOTESColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HAS_NOTES' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_HAS_NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WRES_ACCOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.WRES_ACCOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WRES_ACCOUNT' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.WRES_ACCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WRES_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.WRES_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WRES_EMAIL' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.WRES_EMAILColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
