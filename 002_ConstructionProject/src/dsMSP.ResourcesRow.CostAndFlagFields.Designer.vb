Option Strict Off
Option Explicit On

Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_RESOURCESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR7' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR8' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR9' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR10' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST1' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST2' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST3' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST4' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST5' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST6' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST7' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST8' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST9' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST10' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG1' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG2' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG3' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG4' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG5' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG6' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG7' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG8' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG9' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG10' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG11' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG12' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG13' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG14' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG15Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG15' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG16() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG16Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG16' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG17() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG17Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG17' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG18() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG18Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG18' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG19() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG19Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG19' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FLAG20() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_FLAG20Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_FLAG20' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_FLAG20Column) = value
            End Set
        End Property
        
    End Class
    
End Class
