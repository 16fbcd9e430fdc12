Option Strict Off
Option Explicit On

Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_RMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM18' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM19' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NUM20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NUM20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NUM20' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NUM20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE1' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE2' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE3' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE4' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE5' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE6' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE7' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE8' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE9' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DATE10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DATE10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DATE10' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DATE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT1' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT2' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT3' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT4' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT5' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT6' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT7' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT8' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT9' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT10' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT11' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT12' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT13' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT14' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT15' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT16() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT16' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT17() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT17' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT18' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT19' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TEXT20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_TEXT20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TEXT20' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_TEXT20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_BASE_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_DUR' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_BASE_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_BASE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_START' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_BASE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BASE_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_BASE_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BASE_FINISH' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_BASE_FINISHColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
