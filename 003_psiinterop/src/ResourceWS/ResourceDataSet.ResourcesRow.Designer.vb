Option Strict Off
Option Explicit On

Namespace ResourceWS
Partial Public Class ResourceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ResourcesRow
        Inherits Global.System.Data.DataRow
        
        Private tableResources As ResourcesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WRES_EMAIL_LANGUAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableResources.WRES_EMAIL_LANGUAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WRES_EMAIL_LANGUAGE' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.WRES_EMAIL_LANGUAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_CHECKOUTBY() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_CHECKOUTBYColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_CHECKOUTBY' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_CHECKOUTBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_CHECKOUTDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_CHECKOUTDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_CHECKOUTDATE' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_CHECKOUTDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HYPERLINK_FRIENDLY_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_HYPERLINK_FRIENDLY_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HYPERLINK_FRIENDLY_NAME' in table 'Resources' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_HYPERLINK_FRIENDLY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HYPERLINK_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_HYPERLINK_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HYPERLINK_ADDRESS' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_HYPERLINK_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HYPERLINK_SUB_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_HYPERLINK_SUB_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HYPERLINK_SUB_ADDRESS' in table 'Resources' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_HYPERLINK_SUB_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_CODE' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_GROUP' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_EXTERNAL_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_EXTERNAL_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_EXTERNAL_ID' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_EXTERNAL_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_TIMESHEET_MGR_UID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_TIMESHEET_MGR_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_TIMESHEET_MGR_UID' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_TIMESHEET_MGR_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_DEF_ASSN_OWNER() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_DEF_ASSN_OWNERColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_DEF_ASSN_OWNER' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_DEF_ASSN_OWNERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HIRE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_HIRE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HIRE_DATE' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_HIRE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_TERMINATION_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_TERMINATION_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_TERMINATION_DATE' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_TERMINATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_IS_TEAM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_IS_TEAMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_IS_TEAM' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_IS_TEAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_COST_CENTER() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_COST_CENTERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_COST_CENTER' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_COST_CENTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableResources.RES_NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_NOTES' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.RES_NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseCalendarUniqueId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableResources.BaseCalendarUniqueIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCalendarUniqueId' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.BaseCalendarUniqueIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResources.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOD_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResources.MOD_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOD_DATE' in table 'Resources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResources.MOD_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HAS_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_HAS_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_HAS_NOTESNull()
            Me(Me.tableResources.RES_HAS_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_CAN_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_CAN_LEVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_CAN_LEVELNull()
            Me(Me.tableResources.RES_CAN_LEVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ACCRUE_ATNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_ACCRUE_ATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_ACCRUE_ATNull()
            Me(Me.tableResources.RES_ACCRUE_ATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_BOOKING_TYPENull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_BOOKING_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_BOOKING_TYPENull()
            Me(Me.tableResources.RES_BOOKING_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_INITIALSNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_INITIALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_INITIALSNull()
            Me(Me.tableResources.RES_INITIALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_PHONETICSNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_PHONETICSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_PHONETICSNull()
            Me(Me.tableResources.RES_PHONETICSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_MATERIAL_LABELNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_MATERIAL_LABELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_MATERIAL_LABELNull()
            Me(Me.tableResources.RES_MATERIAL_LABELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_RTF_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_RTF_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_RTF_NOTESNull()
            Me(Me.tableResources.RES_RTF_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRES_ACCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableResources.WRES_ACCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetWRES_ACCOUNTNull()
            Me(Me.tableResources.WRES_ACCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_IS_WINDOWS_USERNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_IS_WINDOWS_USERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_IS_WINDOWS_USERNull()
            Me(Me.tableResources.RES_IS_WINDOWS_USERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRES_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableResources.WRES_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetWRES_EMAILNull()
            Me(Me.tableResources.WRES_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRES_EMAIL_LANGUAGENull() As Boolean
            Return Me.IsNull(Me.tableResources.WRES_EMAIL_LANGUAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetWRES_EMAIL_LANGUAGENull()
            Me(Me.tableResources.WRES_EMAIL_LANGUAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_CHECKOUTBYNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_CHECKOUTBYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_CHECKOUTBYNull()
            Me(Me.tableResources.RES_CHECKOUTBYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_CHECKOUTDATENull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_CHECKOUTDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_CHECKOUTDATENull()
            Me(Me.tableResources.RES_CHECKOUTDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HYPERLINK_FRIENDLY_NAMENull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_HYPERLINK_FRIENDLY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_HYPERLINK_FRIENDLY_NAMENull()
            Me(Me.tableResources.RES_HYPERLINK_FRIENDLY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HYPERLINK_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_HYPERLINK_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_HYPERLINK_ADDRESSNull()
            Me(Me.tableResources.RES_HYPERLINK_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HYPERLINK_SUB_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_HYPERLINK_SUB_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_HYPERLINK_SUB_ADDRESSNull()
            Me(Me.tableResources.RES_HYPERLINK_SUB_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_CODENull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_CODENull()
            Me(Me.tableResources.RES_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_GROUPNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_GROUPNull()
            Me(Me.tableResources.RES_GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_EXTERNAL_IDNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_EXTERNAL_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_EXTERNAL_IDNull()
            Me(Me.tableResources.RES_EXTERNAL_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_TIMESHEET_MGR_UIDNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_TIMESHEET_MGR_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_TIMESHEET_MGR_UIDNull()
            Me(Me.tableResources.RES_TIMESHEET_MGR_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_DEF_ASSN_OWNERNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_DEF_ASSN_OWNERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_DEF_ASSN_OWNERNull()
            Me(Me.tableResources.RES_DEF_ASSN_OWNERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HIRE_DATENull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_HIRE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_HIRE_DATENull()
            Me(Me.tableResources.RES_HIRE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_TERMINATION_DATENull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_TERMINATION_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_TERMINATION_DATENull()
            Me(Me.tableResources.RES_TERMINATION_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_IS_TEAMNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_IS_TEAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_IS_TEAMNull()
            Me(Me.tableResources.RES_IS_TEAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_COST_CENTERNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_COST_CENTERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_COST_CENTERNull()
            Me(Me.tableResources.RES_COST_CENTERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableResources.RES_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetRES_NOTESNull()
            Me(Me.tableResources.RES_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaseCalendarUniqueIdNull() As Boolean
            Return Me.IsNull(Me.tableResources.BaseCalendarUniqueIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetBaseCalendarUniqueIdNull()
            Me(Me.tableResources.BaseCalendarUniqueIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableResources.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetCREATED_DATENull()
            Me(Me.tableResources.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOD_DATENull() As Boolean
            Return Me.IsNull(Me.tableResources.MOD_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub SetMOD_DATENull()
            Me(Me.tableResources.MOD_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetResourceAvailabilitiesRows() As ResourceAvailabilitiesRow()
            If (Me.Table.ChildRelations("ResourcesResourceAvailabilities") Is Nothing) Then
                Return New ResourceAvailabilitiesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ResourcesResourceAvailabilities")),ResourceAvailabilitiesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetResourceRatesRows() As ResourceRatesRow()
            If (Me.Table.ChildRelations("ResourcesResourceRates") Is Nothing) Then
                Return New ResourceRatesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ResourcesResourceRates")),ResourceRatesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCalendarExceptionsRows() As CalendarExceptionsRow()
            If (Me.Table.ChildRelations("ResourcesCalendarExceptions") Is Nothing) Then
                Return New CalendarExceptionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ResourcesCalendarExceptions")),CalendarExceptionsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetResourceCustomFieldsRows() As ResourceCustomFieldsRow()
            If (Me.Table.ChildRelations("ResourcesResourceCustomFields") Is Nothing) Then
                Return New ResourceCustomFieldsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ResourcesResourceCustomFields")),ResourceCustomFieldsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ResourceCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableResourceCustomFields As ResourceCustomFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResourceCustomFields = CType(Me.Table,ResourceCustomFieldsDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
