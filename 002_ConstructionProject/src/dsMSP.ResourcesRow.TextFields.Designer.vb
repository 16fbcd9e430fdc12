Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_RESOURCESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT6' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT7' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT8' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT9' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT10' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT11() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT11' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT12' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT13() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT13' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT14() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT14' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT15() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT15' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT16() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT16' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT17() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT17' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT18() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT18' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT19() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT19' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT20() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT20' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT21() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT21' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT22() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT22' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT23() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT23' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT24() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT24' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT25() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT25' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT26() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT26' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT27() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT27' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT28() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT28' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT29() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT29' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_TEXT30() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_TEXT30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_TEXT30' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_TEXT30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE1_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE1_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE1_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE1_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE2_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE2_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE2_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE2_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE3_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE3_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE3_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE3_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE4_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE4_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE4_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE4_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE5_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE5_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE5_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE5_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE6_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE6_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE6_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE6_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE7_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE7_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE7_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE7_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE8_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE8_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE8_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE8_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE9_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE9_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE9_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE9_WORKColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
