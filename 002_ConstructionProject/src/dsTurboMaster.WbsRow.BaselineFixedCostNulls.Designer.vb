Option Strict Off
Option Explicit On

Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TASKS_GetWBSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE3_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE3_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE4_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE4_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE4_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE4_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE5_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE5_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE5_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE5_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE6_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE6_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE6_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE6_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE7_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE7_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE7_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE7_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE8_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE8_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE8_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE8_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE9_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE9_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE9_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE9_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE10_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE10_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE10_BUDGET_WORKNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE10_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE1_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE1_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE2_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE2_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE4_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE4_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE5_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE5_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE6_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE6_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE7_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE7_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE8_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE8_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE9_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE9_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE10_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE10_FIXED_COSTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE1_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE1_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE1_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE2_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE2_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE2_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE3_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE4_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE4_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE4_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE5_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE5_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE5_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE6_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE6_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE6_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE7_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE7_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE7_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE8_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE8_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE8_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE9_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE9_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE9_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE10_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE10_FIXED_COST_ACCRUALNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE10_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE_DELIVERABLE_STARTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE1_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE1_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE1_DELIVERABLE_STARTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE1_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE2_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE2_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE2_DELIVERABLE_STARTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE2_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE3_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_DELIVERABLE_STARTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE3_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE4_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE4_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE4_DELIVERABLE_STARTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE4_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE5_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE5_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE5_DELIVERABLE_STARTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE5_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE6_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTASKS_GetWBS.TASK_BASE6_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE6_DELIVERABLE_STARTNull()
            Me(Me.tableTASKS_GetWBS.TASK_BASE6_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
