Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_GetWBSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_MILESTONE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_MILESTONEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_IS_MILESTONE' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_MILESTONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_SUMMARY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_SUMMARYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_IS_SUMMARY' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_SUMMARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_SUBPROJ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_SUBPROJColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_IS_SUBPROJ' в таблице 'TASKS_GetWBS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_SUBPROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property change_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.change_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'change_flag' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.change_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_OVERALLOCATED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_OVERALLOCATEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_IS_OVERALLOCATED' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_OVERALLOCATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_CRITICAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_CRITICALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_IS_CRITICAL' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_CRITICALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IGNORES_RES_CALENDAR() As Boolean
            Get
                Return CType(Me(Me.tableTASKS_GetWBS.TASK_IGNORES_RES_CALENDARColumn),Boolean)
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IGNORES_RES_CALENDARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_EFFORT_DRIVEN() As Boolean
            Get
                Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_EFFORT_DRIVENColumn),Boolean)
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_EFFORT_DRIVENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_EXTERNAL() As Boolean
            Get
                Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_EXTERNALColumn),Boolean)
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_EXTERNALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_MANUALLY_SCHEDULED() As Boolean
            Get
                Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_MANUALLY_SCHEDULEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_MANUALLY_SCHEDULEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_IS_MARKED() As Boolean
            Get
                Return CType(Me(Me.tableTASKS_GetWBS.TASK_IS_MARKEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_IS_MARKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_OVERTIME_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_OVERTIME_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_OVERTIME_COST' в таблице 'TASKS_GetWBS' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_OVERTIME_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ACT_OVERTIME_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_ACT_OVERTIME_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ACT_OVERTIME_COST' в таблице 'TASKS_GetWBS' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_ACT_OVERTIME_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_OVERTIME_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_OVERTIME_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_OVERTIME_WORK' в таблице 'TASKS_GetWBS' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_OVERTIME_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ACT_OVERTIME_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_ACT_OVERTIME_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ACT_OVERTIME_WORK' в таблице 'TASKS_GetWBS' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_ACT_OVERTIME_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_INDEX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_INDEXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_INDEX' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_INDEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DUR_VARIANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_DUR_VARIANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DUR_VARIANCE' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_DUR_VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_START_VARIANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_START_VARIANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_START_VARIANCE' в таблице 'TASKS_GetWBS' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_START_VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FINISH_VARIANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_FINISH_VARIANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FINISH_VARIANCE' в таблице 'TASKS_GetWBS' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_FINISH_VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST_VARIANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_COST_VARIANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST_VARIANCE' в таблице 'TASKS_GetWBS' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_COST_VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_WORK_VARIANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_WORK_VARIANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_WORK_VARIANCE' в таблице 'TASKS_GetWBS' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_WORK_VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DELIVERABLE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_DELIVERABLE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DELIVERABLE_START' в таблице 'TASKS_GetWBS' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_DELIVERABLE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DELIVERABLE_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_DELIVERABLE_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DELIVERABLE_FINISH' в таблице 'TASKS_GetWBS' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_DELIVERABLE_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BUDGET_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BUDGET_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BUDGET_COST' в таблице 'TASKS_GetWBS' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BUDGET_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BUDGET_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BUDGET_WORK' в таблице 'TASKS_GetWBS' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_PRIORITY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_PRIORITYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_PRIORITY' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_PRIORITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ACWP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_ACWPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ACWP' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_ACWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BCWP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BCWPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BCWP' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BCWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_BCWS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_BCWSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_BCWS' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_BCWSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_SPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_SPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_SPI' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_SPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_TCPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_TCPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_TCPI' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_TCPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_VAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_VACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_VAC' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_VACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_EAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_EACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_EAC' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_EACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_CV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_CVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_CV' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_CVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_CPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_GetWBS.TASK_CPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_CPI' в таблице 'TASKS_GetWBS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_GetWBS.TASK_CPIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
