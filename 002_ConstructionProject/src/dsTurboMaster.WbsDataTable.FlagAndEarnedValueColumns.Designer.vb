Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_GetWBSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_GetWBSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE1_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE1_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE2_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE2_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE3_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE3_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE4_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE4_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE5_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE5_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE6_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE6_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE7_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE7_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE8_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE8_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE9_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE9_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINECODE10_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINECODE10_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_DEADLINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DEADLINE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_NOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_MILESTONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_MILESTONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_SUMMARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_SUMMARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_SUBPROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_SUBPROJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property change_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchange_flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_OVERALLOCATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_OVERALLOCATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_CRITICALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_CRITICAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IGNORES_RES_CALENDARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IGNORES_RES_CALENDAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_EFFORT_DRIVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_EFFORT_DRIVEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_EXTERNALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_EXTERNAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_MANUALLY_SCHEDULEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_MANUALLY_SCHEDULED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_ACTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IS_MARKEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_MARKED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OVERTIME_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OVERTIME_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_OVERTIME_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_OVERTIME_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OVERTIME_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OVERTIME_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_OVERTIME_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_OVERTIME_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_INDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_INDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_DUR_VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DUR_VARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_START_VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_START_VARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_FINISH_VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FINISH_VARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_COST_VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_COST_VARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_WORK_VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WORK_VARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_DELIVERABLE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DELIVERABLE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_DELIVERABLE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DELIVERABLE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PRIORITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PRIORITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BCWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BCWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BCWSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BCWS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_SPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_SPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_TCPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_TCPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_VACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_VAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_EACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_CVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_CPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_SVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_SV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_EARLY_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EARLY_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_EARLY_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EARLY_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_LATE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LATE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_LATE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LATE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_LEVELING_DELAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LEVELING_DELAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_HYPERLINKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_HYPERLINK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_HYPERLINK_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_HYPERLINK_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_HYPERLINK_SUBADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_HYPERLINK_SUBADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_TOTAL_SLACKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_TOTAL_SLACK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_FREE_SLACKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FREE_SLACK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TASKS_GetWBSRow
            Get
                Return CType(Me.Rows(index),TASKS_GetWBSRow)
            End Get
        End Property
        
    End Class
    
End Class
