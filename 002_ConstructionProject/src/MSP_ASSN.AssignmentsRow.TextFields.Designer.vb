Option Strict Off
Option Explicit On

Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_ASSIGNMENTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT7' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT8' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT9' в таблице 'MSP_ASSIGNMENTS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT10' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT11() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT11' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT12' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT13() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT13' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT14() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT14' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT15() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT15' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT16() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT16' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT17() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT17' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT18() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT18' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT19() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT19' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT20() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT20' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT21() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT21' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT22() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT22' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT23() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT23' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT24() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT24' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT25() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT25' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT26() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT26' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT27() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT27' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT28() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT28' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT29() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT29' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT30() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT30' в таблице 'MSP_ASSIGNMENTS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_TEXT30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_START' в таблице 'MSP_ASSIGNMENTS' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_FINISH' в таблице 'MSP_ASSIGNMENTS' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_WORK' в таблице 'MSP_ASSIGNMENTS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE1_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE1_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE1_WORK' в таблице 'MSP_ASSIGNMENTS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE1_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE2_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE2_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE2_WORK' в таблице 'MSP_ASSIGNMENTS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE2_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE3_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE3_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE3_WORK' в таблице 'MSP_ASSIGNMENTS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE3_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE4_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE4_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE4_WORK' в таблице 'MSP_ASSIGNMENTS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE4_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE5_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE5_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE5_WORK' в таблице 'MSP_ASSIGNMENTS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE5_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE6_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE6_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE6_WORK' в таблице 'MSP_ASSIGNMENTS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_BASE6_WORKColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
