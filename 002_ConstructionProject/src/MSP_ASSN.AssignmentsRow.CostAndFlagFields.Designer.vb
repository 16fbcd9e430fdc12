Option Strict Off
Option Explicit On

Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_ASSIGNMENTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST1' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST2' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST3' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST4' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST5' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST6' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST7' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST8' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST9' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST10' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG1' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG2' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG3' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG4' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG5' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG6' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG7' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG8' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG9' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG10' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG11' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG12' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG13' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG14' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG15Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG15' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG16() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG16Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG16' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG17() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG17Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG17' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG18() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG18Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG18' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG19() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG19Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG19' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG20() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG20Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG20' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM1' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM2' в таблице 'MSP_ASSIGNMENTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
