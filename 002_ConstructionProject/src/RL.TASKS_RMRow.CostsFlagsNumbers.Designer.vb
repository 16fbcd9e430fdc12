Option Strict Off
Option Explicit On

Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_RMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST2' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST3' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST4' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST5' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST6' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST7' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST8' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST9' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST10' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG1' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG2' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG3' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG4' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG5' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG6' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG7' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG8' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG9' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FLAG10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FLAG10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FLAG10' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FLAG10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM1' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM2' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM3' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM4' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM5' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM6' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM7' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM8' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM9' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM10' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM11' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM12' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM13' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM14' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM15' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM16' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM17' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM17Column) = value
            End Set
        End Property
        
    End Class
    
End Class
