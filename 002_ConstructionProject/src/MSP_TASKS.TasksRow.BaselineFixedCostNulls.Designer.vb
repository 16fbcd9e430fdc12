Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Partial Public Class MSP_TASKS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_TASKSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE1_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE1_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE1_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE1_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE2_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE2_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE2_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE2_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE3_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE3_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE4_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE4_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE4_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE4_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE5_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE5_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE5_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE5_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE6_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE6_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE6_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE6_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE7_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE7_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE7_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE7_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE8_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE8_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE8_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE8_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE9_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE9_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE9_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE9_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE10_FIXED_COSTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE10_FIXED_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE10_FIXED_COSTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE10_FIXED_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE1_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE1_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE1_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE1_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE2_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE2_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE2_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE2_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE3_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE3_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE4_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE4_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE4_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE4_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE5_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE5_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE5_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE5_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE6_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE6_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE6_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE6_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE7_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE7_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE7_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE7_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE8_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE8_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE8_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE8_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE9_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE9_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE9_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE9_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE10_FIXED_COST_ACCRUALNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE10_FIXED_COST_ACCRUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE10_FIXED_COST_ACCRUALNull()
            Me(Me.tableMSP_TASKS.TASK_BASE10_FIXED_COST_ACCRUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE1_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE1_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE1_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE1_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE2_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE2_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE2_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE2_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE3_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE3_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE4_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE4_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE4_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE4_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE5_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE5_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE5_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE5_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE6_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE6_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE6_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE6_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE7_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE7_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE7_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE7_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE8_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE8_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE8_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE8_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE9_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE9_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE9_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE9_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE10_DELIVERABLE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE10_DELIVERABLE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE10_DELIVERABLE_STARTNull()
            Me(Me.tableMSP_TASKS.TASK_BASE10_DELIVERABLE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE_DELIVERABLE_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE_DELIVERABLE_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE_DELIVERABLE_FINISHNull()
            Me(Me.tableMSP_TASKS.TASK_BASE_DELIVERABLE_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE1_DELIVERABLE_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE1_DELIVERABLE_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE1_DELIVERABLE_FINISHNull()
            Me(Me.tableMSP_TASKS.TASK_BASE1_DELIVERABLE_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE2_DELIVERABLE_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE2_DELIVERABLE_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE2_DELIVERABLE_FINISHNull()
            Me(Me.tableMSP_TASKS.TASK_BASE2_DELIVERABLE_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_BASE3_DELIVERABLE_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_BASE3_DELIVERABLE_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_BASE3_DELIVERABLE_FINISHNull()
            Me(Me.tableMSP_TASKS.TASK_BASE3_DELIVERABLE_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
