Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ASSIGNMENTS_RM_ByTaskGuidRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT5() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT5' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT6() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT6' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT7() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT7' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT8() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT8' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT9() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT9' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT10() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT10' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT11() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT11' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT12() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT12' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT13() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT13' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT14() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT14' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT15() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT15' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT16() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT16' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT17() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT17' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT18() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT18' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT19() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT19' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_TEXT20() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_TEXT20' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_START' в таблице 'ASSIGNMENTS_RM_ByTaskGuid'"& _ 
                            " равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_FINISH' в таблице 'ASSIGNMENTS_RM_ByTaskGuid'"& _ 
                            " равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_WORK' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_COST' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_NOTES' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_UNITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_UNITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_UNITS' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property change_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'change_flag' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_ID1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.PROJ_ID1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PROJ_ID1' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.PROJ_ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_UID1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_UID1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_UID1' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_UID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_GUID' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_ID' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_NAME' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_RTYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_RTYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_RTYPE' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_RTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property change_flag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'change_flag1' в таблице 'ASSIGNMENTS_RM_ByTaskGuid' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROJ_IDNull() As Boolean
            Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.PROJ_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROJ_IDNull()
            Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.PROJ_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_UIDNull() As Boolean
            Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.TASK_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_UIDNull()
            Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.TASK_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRES_UIDNull() As Boolean
            Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRES_UIDNull()
            Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
