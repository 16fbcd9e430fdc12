Option Strict Off
Option Explicit On

Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_TIMEPHASED_DATARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE5_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE5_COST' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE6_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE6_COST' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE7_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE7_COST' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE8_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE8_COST' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE9_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE9_COST' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE10_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE10_COST' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_PEAK_UNITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_PEAK_UNITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_PEAK_UNITS' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_PEAK_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_GUID() As String
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_GUIDColumn),String)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_GUID() As String
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.TASK_GUIDColumn),String)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.TASK_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_GUID() As String
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.RES_GUIDColumn),String)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.RES_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property change_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.change_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'change_flag' в таблице 'MSP_TIMEPHASED_DATA' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.change_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPERIOD_IDNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.PERIOD_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPERIOD_IDNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.PERIOD_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_ACT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_ACT_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_ACT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_ACT_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE1_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE1_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE2_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE2_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE3_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE3_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE4_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE4_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE5_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE5_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE6_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE6_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE7_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE7_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE8_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE8_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE9_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE9_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE10_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE10_WORKNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE1_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE1_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE2_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE2_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE3_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE3_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE4_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE4_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE5_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE5_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE6_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE6_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE7_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE7_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE8_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE8_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE9_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE9_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_BASE10_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_BASE10_COSTNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_PEAK_UNITSNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.ASSN_PEAK_UNITSColumn)
        End Function
        
    End Class
    
End Class
