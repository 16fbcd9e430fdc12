Option Strict Off
Option Explicit On

Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_RESOURCESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE8_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE8_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE8_GUID' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE8_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE9_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE9_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE9_GUID' в таблице 'MSP_RESOURCES' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE9_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE10_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE10_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE10_GUID' в таблице 'MSP_RESOURCES' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE10_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_STANDARD_RATE() As Decimal
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_STANDARD_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_STANDARD_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OVERTIME_RATE() As Decimal
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_OVERTIME_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OVERTIME_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST_PER_USE() As Decimal
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_COST_PER_USEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST_PER_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_EMAIL_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_EMAIL_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_EMAIL_ADDRESS' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_EMAIL_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_MATERIAL_LABEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_MATERIAL_LABELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_MATERIAL_LABEL' в таблице 'MSP_RESOURCES' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_MATERIAL_LABELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_GROUP' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_MAX_UNITS() As Decimal
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_MAX_UNITSColumn),Decimal)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_MAX_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BOOKING_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BOOKING_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BOOKING_TYPE' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BOOKING_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_CANLEVEL() As Boolean
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_CANLEVELColumn),Boolean)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_CANLEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_HYPERLINK() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_HYPERLINKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_HYPERLINK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_HYPERLINKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_HYPERLINK_HREF() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_HYPERLINK_HREFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_HYPERLINK_HREF' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_HYPERLINK_HREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_NTACCOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_NTACCOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_NTACCOUNT' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_NTACCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_IS_GENERIC() As Boolean
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_IS_GENERICColumn),Boolean)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_IS_GENERICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_IS_TEAM() As Boolean
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_IS_TEAMColumn),Boolean)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_IS_TEAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BASE_CALENDAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BASE_CALENDARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BASE_CALENDAR' в таблице 'MSP_RESOURCES' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BASE_CALENDARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST_CENTER() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST_CENTERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST_CENTER' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST_CENTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_ACT_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_ACT_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_ACT_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_ACT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_REM_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_REM_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_REM_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_REM_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_ACT_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_ACT_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_ACT_COST' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_ACT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_ACT_OVERTIME_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_ACT_OVERTIME_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_ACT_OVERTIME_COST' в таблице 'MSP_RESOURCES' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_ACT_OVERTIME_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_ACT_OVERTIME_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_ACT_OVERTIME_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_ACT_OVERTIME_WORK' в таблице 'MSP_RESOURCES' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_ACT_OVERTIME_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COST_VARIANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_COST_VARIANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_COST_VARIANCE' в таблице 'MSP_RESOURCES' равно DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_COST_VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_WORK_VARIANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_WORK_VARIANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_WORK_VARIANCE' в таблице 'MSP_RESOURCES' равно DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_WORK_VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BUDGET_COST' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BUDGET_WORK' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BCWP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BCWPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BCWP' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BCWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_BCWS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_BCWSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_BCWS' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_BCWSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR1' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR2' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR3' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR4' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR5' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_DUR6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_DUR6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_DUR6' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_DUR6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
