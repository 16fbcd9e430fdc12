Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_GetWBSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_GetWBSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE4_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE4_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE5_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE5_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE6_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE6_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE7_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE7_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE8_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE8_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE9_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE9_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE10_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE10_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE1_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE1_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE2_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE2_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_BASE3_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BASE3_FIXED_COST_ACCRUAL
            End Get
        End Property
        
    End Class
    
End Class
