Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_RESOURCESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE10_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE10_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE10_WORK' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE10_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE1_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE1_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE1_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE1_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE2_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE2_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE2_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE2_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE3_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE3_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE3_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE3_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE4_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE4_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE4_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE4_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE5_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE5_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE5_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE5_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE6_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE6_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE6_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE6_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE7_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE7_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE7_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE7_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE8_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE8_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE8_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE8_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE9_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE9_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE9_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE9_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE10_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE10_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE10_COST' в таблице 'MSP_RESOURCES' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE10_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE1_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE1_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE1_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE1_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE2_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE2_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE2_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE2_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE3_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE3_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE3_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE3_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE4_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE4_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE4_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE4_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE5_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE5_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE5_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE5_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE6_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE6_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE6_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE6_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE7_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE7_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE7_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE7_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE8_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE8_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE8_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE8_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE9_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE9_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE9_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE9_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE10_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE10_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE10_BUDGET_WORK' в таблице 'MSP_RESOURCES' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE10_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE_BUDGET_COST' в таблице 'MSP_RESOURCES' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE1_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE1_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE1_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE1_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE2_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE2_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE2_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE2_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE3_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE3_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE3_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE3_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE4_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE4_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE4_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE4_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE5_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE5_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE5_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE5_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE6_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE6_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE6_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE6_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE7_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE7_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE7_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE7_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE8_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE8_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE8_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE8_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE9_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE9_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE9_BUDGET_COST' в таблице 'MSP_RESOURCES' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE9_BUDGET_COSTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
