Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.MD_PROP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ID' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.MD_PROP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIELD_TYPE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.FIELD_TYPE_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_TYPE_ENUM' in table 'ProjectCustomFields' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.FIELD_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_VALUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.FLAG_VALUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLAG_VALUE' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.FLAG_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.TEXT_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT_VALUE' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.TEXT_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_VALUE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.DATE_VALUEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_VALUE' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.DATE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_VALUE() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.CODE_VALUEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_VALUE' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.CODE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.DUR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_VALUE' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.DUR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.NUM_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_VALUE' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.NUM_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_FMT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.DUR_FMTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_FMT' in table 'ProjectCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.DUR_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDICATOR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomFields.INDICATOR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDICATOR_VALUE' in table 'ProjectCustomFields' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomFields.INDICATOR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_UIDNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.MD_PROP_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_UIDNull()
            Me(Me.tableProjectCustomFields.MD_PROP_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IDNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.MD_PROP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IDNull()
            Me(Me.tableProjectCustomFields.MD_PROP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIELD_TYPE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.FIELD_TYPE_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIELD_TYPE_ENUMNull()
            Me(Me.tableProjectCustomFields.FIELD_TYPE_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLAG_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.FLAG_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLAG_VALUENull()
            Me(Me.tableProjectCustomFields.FLAG_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXT_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.TEXT_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXT_VALUENull()
            Me(Me.tableProjectCustomFields.TEXT_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.DATE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_VALUENull()
            Me(Me.tableProjectCustomFields.DATE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.CODE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_VALUENull()
            Me(Me.tableProjectCustomFields.CODE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.DUR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_VALUENull()
            Me(Me.tableProjectCustomFields.DUR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.NUM_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_VALUENull()
            Me(Me.tableProjectCustomFields.NUM_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_FMTNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.DUR_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_FMTNull()
            Me(Me.tableProjectCustomFields.DUR_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDICATOR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomFields.INDICATOR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDICATOR_VALUENull()
            Me(Me.tableProjectCustomFields.INDICATOR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TaskCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTaskCustomFields As TaskCustomFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTaskCustomFields = CType(Me.Table,TaskCustomFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOM_FIELD_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTaskCustomFields.CUSTOM_FIELD_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTaskCustomFields.CUSTOM_FIELD_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTaskCustomFields.PROJ_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTaskCustomFields.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTaskCustomFields.TASK_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTaskCustomFields.TASK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_UID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.MD_PROP_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_UID' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.MD_PROP_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.MD_PROP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ID' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.MD_PROP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIELD_TYPE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.FIELD_TYPE_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_TYPE_ENUM' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.FIELD_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_VALUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.FLAG_VALUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLAG_VALUE' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.FLAG_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.TEXT_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT_VALUE' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.TEXT_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_VALUE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.DATE_VALUEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_VALUE' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.DATE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_VALUE() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.CODE_VALUEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_VALUE' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.CODE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.DUR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_VALUE' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.DUR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.NUM_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_VALUE' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.NUM_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_FMT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.DUR_FMTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_FMT' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.DUR_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDICATOR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTaskCustomFields.INDICATOR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDICATOR_VALUE' in table 'TaskCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaskCustomFields.INDICATOR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_UIDNull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.MD_PROP_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_UIDNull()
            Me(Me.tableTaskCustomFields.MD_PROP_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IDNull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.MD_PROP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IDNull()
            Me(Me.tableTaskCustomFields.MD_PROP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIELD_TYPE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.FIELD_TYPE_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIELD_TYPE_ENUMNull()
            Me(Me.tableTaskCustomFields.FIELD_TYPE_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLAG_VALUENull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.FLAG_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLAG_VALUENull()
            Me(Me.tableTaskCustomFields.FLAG_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXT_VALUENull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.TEXT_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXT_VALUENull()
            Me(Me.tableTaskCustomFields.TEXT_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.DATE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_VALUENull()
            Me(Me.tableTaskCustomFields.DATE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.CODE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_VALUENull()
            Me(Me.tableTaskCustomFields.CODE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.DUR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_VALUENull()
            Me(Me.tableTaskCustomFields.DUR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_VALUENull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.NUM_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_VALUENull()
            Me(Me.tableTaskCustomFields.NUM_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_FMTNull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.DUR_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_FMTNull()
            Me(Me.tableTaskCustomFields.DUR_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDICATOR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableTaskCustomFields.INDICATOR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDICATOR_VALUENull()
            Me(Me.tableTaskCustomFields.INDICATOR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProjectResourceCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectResourceCustomFields As ProjectResourceCustomFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectResourceCustomFields = CType(Me.Table,ProjectResourceCustomFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOM_FIELD_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectResourceCustomFields.CUSTOM_FIELD_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.CUSTOM_FIELD_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectResourceCustomFields.PROJ_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectResourceCustomFields.RES_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_UID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.MD_PROP_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_UID' in table 'ProjectResourceCustomFields' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.MD_PROP_UIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
