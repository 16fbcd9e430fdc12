Option Strict Off
Option Explicit On

Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_GetWBSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_FIXED_COST' в таблице 'TASKS_GetWBS' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE3_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE3_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE4_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE4_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE5_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE5_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE6_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE6_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE7_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE7_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE8_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE8_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE9_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE9_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE10_FIXED_COST_ACCRUAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COST_ACCRUALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE10_FIXED_COST_ACCRUAL' в таблице 'TASKS_GetWBS' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_DELIVERABLE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE_DELIVERABLE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_DELIVERABLE_START' в таблице 'TASKS_GetWBS' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE_DELIVERABLE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE1_DELIVERABLE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE1_DELIVERABLE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE1_DELIVERABLE_START' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE1_DELIVERABLE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE2_DELIVERABLE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BASE2_DELIVERABLE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE2_DELIVERABLE_START' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BASE2_DELIVERABLE_STARTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
