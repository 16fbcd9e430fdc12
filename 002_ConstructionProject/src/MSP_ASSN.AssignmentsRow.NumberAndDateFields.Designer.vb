Option Strict Off
Option Explicit On

Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_ASSIGNMENTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM3' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM4' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM5' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM6' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM7' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM8' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM9' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM10' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM11' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM12' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM13' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM14' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM15' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM16' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM17' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM18' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM19' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM20' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE1' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE2' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE3' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE4' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE5' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE6' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE7' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE8' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE9' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_DATE10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_DATE10' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_DATE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT1' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT2' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT3' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT4' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT5' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT6' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
