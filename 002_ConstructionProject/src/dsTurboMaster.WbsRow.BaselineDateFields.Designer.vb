Option Strict Off
Option Explicit On

Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_GetWBSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_DUR' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_DUR' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_DUR' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_DUR' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_DUR' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_DUR' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_DUR' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_START' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_FINISH' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_FINISH' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_FINISH' в таблице 'TASKS_GetWBS' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_WORK' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_WORK' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_WORK' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_WORK' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_WORK' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_WORKColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
