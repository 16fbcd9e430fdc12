Option Strict Off
Option Explicit On

Namespace LookupTableWS
Partial Public Class LookupTableMultiLangDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub LookupTablesRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTablesRowChangeEvent)
    
    Public Delegate Sub LookupTableMaskStructuresRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTableMaskStructuresRowChangeEvent)
    
    Public Delegate Sub LookupTableMaskValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTableMaskValuesRowChangeEvent)
    
    Public Delegate Sub LookupTableStructuresRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTableStructuresRowChangeEvent)
    
    Public Delegate Sub LookupTableValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTableValuesRowChangeEvent)
    
    Public Delegate Sub LookupTableLanguagesRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTableLanguagesRowChangeEvent)
    
    Partial Public Class LookupTableValuesRow
        Inherits Global.System.Data.DataRow
        
        Private tableLookupTableValues As LookupTableValuesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_LOCALIZED_COOKIE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_LOCALIZED_COOKIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LT_VALUE_LOCALIZED_COOKIE' in table 'LookupTableValues' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_LOCALIZED_COOKIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LookupTableStructuresRow() As LookupTableStructuresRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTableStructuresLookupTableVal"& _ 
                            "ues")),LookupTableStructuresRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LookupTableStructuresLookupTableVal"& _ 
                        "ues"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_UIDNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_UIDNull()
            Me(Me.tableLookupTableValues.LT_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_DURNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_DURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_DURNull()
            Me(Me.tableLookupTableValues.LT_VALUE_DURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_NUMNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_NUMNull()
            Me(Me.tableLookupTableValues.LT_VALUE_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_DUR_FMTNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_DUR_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_DUR_FMTNull()
            Me(Me.tableLookupTableValues.LT_VALUE_DUR_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_DATENull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_DATENull()
            Me(Me.tableLookupTableValues.LT_VALUE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_TEXTNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_TEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_TEXTNull()
            Me(Me.tableLookupTableValues.LT_VALUE_TEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_PHONETICNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_PHONETICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_PHONETICNull()
            Me(Me.tableLookupTableValues.LT_VALUE_PHONETICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_FULLNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_FULLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_FULLNull()
            Me(Me.tableLookupTableValues.LT_VALUE_FULLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_DESCNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_DESCNull()
            Me(Me.tableLookupTableValues.LT_VALUE_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_SORT_INDEXNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_SORT_INDEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_SORT_INDEXNull()
            Me(Me.tableLookupTableValues.LT_VALUE_SORT_INDEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_VALUE_LOCALIZED_COOKIENull() As Boolean
            Return Me.IsNull(Me.tableLookupTableValues.LT_VALUE_LOCALIZED_COOKIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_VALUE_LOCALIZED_COOKIENull()
            Me(Me.tableLookupTableValues.LT_VALUE_LOCALIZED_COOKIEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableLanguagesRow
        Inherits Global.System.Data.DataRow
        
        Private tableLookupTableLanguages As LookupTableLanguagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLookupTableLanguages = CType(Me.Table,LookupTableLanguagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_UID() As System.Guid
            Get
                Return CType(Me(Me.tableLookupTableLanguages.LT_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableLookupTableLanguages.LT_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LCID() As Integer
            Get
                Return CType(Me(Me.tableLookupTableLanguages.LCIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLookupTableLanguages.LCIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LookupTablesRow() As LookupTablesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTablesLookupTableLanguages")),LookupTablesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LookupTablesLookupTableLanguages"))
            End Set
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTablesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookupTablesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookupTablesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookupTablesRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableMaskStructuresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookupTableMaskStructuresRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookupTableMaskStructuresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookupTableMaskStructuresRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableMaskValuesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookupTableMaskValuesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookupTableMaskValuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookupTableMaskValuesRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableStructuresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookupTableStructuresRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookupTableStructuresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookupTableStructuresRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableValuesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookupTableValuesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookupTableValuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookupTableValuesRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableLanguagesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookupTableLanguagesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookupTableLanguagesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookupTableLanguagesRow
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
