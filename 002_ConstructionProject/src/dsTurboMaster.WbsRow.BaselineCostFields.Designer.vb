Option Strict Off
Option Explicit On

Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_GetWBSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_WORK' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_WORK' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_WORK' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_WORK' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_WORK' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_WORK' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_COST' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_COST' в таблице 'TASKS_GetWBS' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_BUDGET_COST' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_BUDGET_WORKColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
