Option Strict Off
Option Explicit On

Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_ASSIGNMENTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE7_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE7_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE7_WORK' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE7_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE8_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE8_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE8_WORK' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE8_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE9_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE9_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE9_WORK' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE9_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE10_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE10_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE10_WORK' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE10_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE1_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE1_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE1_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE1_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE2_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE2_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE2_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE2_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE3_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE3_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE3_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE3_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE4_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE4_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE4_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE4_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE5_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE5_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE5_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE5_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE6_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE6_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE6_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE6_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE7_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE7_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE7_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE7_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE8_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE8_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE8_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE8_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE9_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE9_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE9_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE9_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE10_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE10_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE10_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE10_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NOTES' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_UNITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_UNITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_UNITS' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property change_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.change_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'change_flag' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.change_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROJ_IDNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.PROJ_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROJ_IDNull()
            Me(Me.tableMSP_ASSIGNMENTS.PROJ_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_UIDNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.TASK_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_UIDNull()
            Me(Me.tableMSP_ASSIGNMENTS.TASK_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRES_UIDNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.RES_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRES_UIDNull()
            Me(Me.tableMSP_ASSIGNMENTS.RES_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_START_DATENull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_START_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_START_DATENull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_START_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_FINISH_DATENull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FINISH_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_FINISH_DATENull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FINISH_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_WBSNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_WBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_WBSNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_WBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_TASK_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_TASK_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_TASK_NAMENull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_TASK_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_SUMTASK_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_SUMTASK_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_SUMTASK_NAMENull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_SUMTASK_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_RES_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_RES_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_RES_NAMENull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_RES_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_OUTLINE_NUMNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_OUTLINE_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_OUTLINE_NUMNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_OUTLINE_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_PCT_WORK_COMPNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_PCT_WORK_COMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_PCT_WORK_COMPNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_PCT_WORK_COMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_ACT_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_ACT_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_ACT_STARTNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_ACT_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_ACT_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_ACT_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_ACT_FINISHNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_ACT_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_WORKNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_ACT_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_ACT_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_ACT_WORKNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_ACT_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_REM_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_REM_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_REM_WORKNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_REM_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_COSTNull()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_COST1Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_COST1Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSN_COST2Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST2Column)
        End Function
        
    End Class
    
End Class
