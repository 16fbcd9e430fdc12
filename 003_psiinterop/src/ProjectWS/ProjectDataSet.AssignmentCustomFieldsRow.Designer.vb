Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectResourceCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.MD_PROP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ID' in table 'ProjectResourceCustomFields' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.MD_PROP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIELD_TYPE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_TYPE_ENUM' in table 'ProjectResourceCustomFields' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_VALUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.FLAG_VALUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLAG_VALUE' in table 'ProjectResourceCustomFields' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.FLAG_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.TEXT_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT_VALUE' in table 'ProjectResourceCustomFields' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.TEXT_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_VALUE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.DATE_VALUEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_VALUE' in table 'ProjectResourceCustomFields' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.DATE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_VALUE() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.CODE_VALUEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_VALUE' in table 'ProjectResourceCustomFields' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.CODE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.DUR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_VALUE' in table 'ProjectResourceCustomFields' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.DUR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.NUM_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_VALUE' in table 'ProjectResourceCustomFields' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.NUM_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_FMT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.DUR_FMTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_FMT' in table 'ProjectResourceCustomFields' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.DUR_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDICATOR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResourceCustomFields.INDICATOR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDICATOR_VALUE' in table 'ProjectResourceCustomFields' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResourceCustomFields.INDICATOR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_UIDNull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.MD_PROP_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_UIDNull()
            Me(Me.tableProjectResourceCustomFields.MD_PROP_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IDNull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.MD_PROP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IDNull()
            Me(Me.tableProjectResourceCustomFields.MD_PROP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIELD_TYPE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIELD_TYPE_ENUMNull()
            Me(Me.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLAG_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.FLAG_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLAG_VALUENull()
            Me(Me.tableProjectResourceCustomFields.FLAG_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXT_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.TEXT_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXT_VALUENull()
            Me(Me.tableProjectResourceCustomFields.TEXT_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.DATE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_VALUENull()
            Me(Me.tableProjectResourceCustomFields.DATE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.CODE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_VALUENull()
            Me(Me.tableProjectResourceCustomFields.CODE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.DUR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_VALUENull()
            Me(Me.tableProjectResourceCustomFields.DUR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.NUM_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_VALUENull()
            Me(Me.tableProjectResourceCustomFields.NUM_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_FMTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.DUR_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_FMTNull()
            Me(Me.tableProjectResourceCustomFields.DUR_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDICATOR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProjectResourceCustomFields.INDICATOR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDICATOR_VALUENull()
            Me(Me.tableProjectResourceCustomFields.INDICATOR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AssignmentCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAssignmentCustomFields As AssignmentCustomFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAssignmentCustomFields = CType(Me.Table,AssignmentCustomFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOM_FIELD_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAssignmentCustomFields.CUSTOM_FIELD_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.CUSTOM_FIELD_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAssignmentCustomFields.PROJ_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAssignmentCustomFields.ASSN_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.ASSN_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_UID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.MD_PROP_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_UID' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.MD_PROP_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.MD_PROP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ID' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.MD_PROP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIELD_TYPE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_TYPE_ENUM' in table 'AssignmentCustomFields' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_VALUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.FLAG_VALUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLAG_VALUE' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.FLAG_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.TEXT_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT_VALUE' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.TEXT_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_VALUE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.DATE_VALUEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_VALUE' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.DATE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_VALUE() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.CODE_VALUEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_VALUE' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.CODE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.DUR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_VALUE' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.DUR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.NUM_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_VALUE' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.NUM_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_FMT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.DUR_FMTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_FMT' in table 'AssignmentCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.DUR_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDICATOR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssignmentCustomFields.INDICATOR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDICATOR_VALUE' in table 'AssignmentCustomFields' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssignmentCustomFields.INDICATOR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_UIDNull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.MD_PROP_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_UIDNull()
            Me(Me.tableAssignmentCustomFields.MD_PROP_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IDNull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.MD_PROP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IDNull()
            Me(Me.tableAssignmentCustomFields.MD_PROP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIELD_TYPE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIELD_TYPE_ENUMNull()
            Me(Me.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLAG_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.FLAG_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLAG_VALUENull()
            Me(Me.tableAssignmentCustomFields.FLAG_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXT_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.TEXT_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXT_VALUENull()
            Me(Me.tableAssignmentCustomFields.TEXT_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.DATE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_VALUENull()
            Me(Me.tableAssignmentCustomFields.DATE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.CODE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_VALUENull()
            Me(Me.tableAssignmentCustomFields.CODE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.DUR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_VALUENull()
            Me(Me.tableAssignmentCustomFields.DUR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.NUM_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_VALUENull()
            Me(Me.tableAssignmentCustomFields.NUM_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_FMTNull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.DUR_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_FMTNull()
            Me(Me.tableAssignmentCustomFields.DUR_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDICATOR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAssignmentCustomFields.INDICATOR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDICATOR_VALUENull()
            Me(Me.tableAssignmentCustomFields.INDICATOR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProjectRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProjectRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProjectRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TaskRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TaskRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TaskRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TaskRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectResourceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProjectResourceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProjectResourceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProjectResourceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
