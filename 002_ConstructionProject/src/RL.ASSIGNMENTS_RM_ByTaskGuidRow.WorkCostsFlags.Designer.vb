Option Strict Off
Option Explicit On

Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ASSIGNMENTS_RM_ByTaskGuidRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_RES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_RES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_RES_NAME' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_RES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_OUTLINE_NUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_OUTLINE_NUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_OUTLINE_NUM' в таблице 'ASSIGNMENTS_RM_ByTaskGuid'"& _ 
                            " равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_OUTLINE_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_PCT_WORK_COMP() As Short
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_PCT_WORK_COMPColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_PCT_WORK_COMP' в таблице 'ASSIGNMENTS_RM_ByTaskGuid'"& _ 
                            " равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_PCT_WORK_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_ACT_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_ACT_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_ACT_START' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_ACT_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_ACT_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_ACT_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_ACT_FINISH' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_ACT_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_WORK' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_ACT_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_ACT_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_ACT_WORK' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_ACT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_REM_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_REM_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_REM_WORK' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_REM_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST1' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST2' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST3' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST4' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST5' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST6' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST7' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST8' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST9' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST10' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_COST10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG1' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG2' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG3' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG4' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG5' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG6' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG7' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG8' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG9' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_FLAG10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_FLAG10' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_FLAG10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NUM1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM1' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NUM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NUM2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NUM2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NUM2' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NUM2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
