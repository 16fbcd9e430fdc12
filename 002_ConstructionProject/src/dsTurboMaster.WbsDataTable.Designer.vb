Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TASKS_GetWBSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_GetWBSRow)
        
        Private columnPROJ_ID As Global.System.Data.DataColumn
        
        Private columnTASK_UID As Global.System.Data.DataColumn
        
        Private columnTASK_ID As Global.System.Data.DataColumn
        
        Private columnTASK_PARENT_UID As Global.System.Data.DataColumn
        
        Private columnTASK_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_PARENT_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_START_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_WBS As Global.System.Data.DataColumn
        
        Private columnTASK_NAME As Global.System.Data.DataColumn
        
        Private columnTASK_RES_NAME As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINE_LEVEL As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINE_NUM As Global.System.Data.DataColumn
        
        Private columnTASK_PCT_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_PCT_WORK_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_PHY_PCT_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_START As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_REM_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_REM_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_DUR1 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR2 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR3 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR4 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR5 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR6 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR7 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR8 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR9 As Global.System.Data.DataColumn
        
        Private columnTASK_DUR10 As Global.System.Data.DataColumn
        
        Private columnTASK_COST As Global.System.Data.DataColumn
        
        Private columnTASK_COST1 As Global.System.Data.DataColumn
        
        Private columnTASK_COST2 As Global.System.Data.DataColumn
        
        Private columnTASK_COST3 As Global.System.Data.DataColumn
        
        Private columnTASK_COST4 As Global.System.Data.DataColumn
        
        Private columnTASK_COST5 As Global.System.Data.DataColumn
        
        Private columnTASK_COST6 As Global.System.Data.DataColumn
        
        Private columnTASK_COST7 As Global.System.Data.DataColumn
        
        Private columnTASK_COST8 As Global.System.Data.DataColumn
        
        Private columnTASK_COST9 As Global.System.Data.DataColumn
        
        Private columnTASK_COST10 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG1 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG2 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG3 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG4 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG5 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG6 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG7 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG8 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG9 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG10 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG11 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG12 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG13 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG14 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG15 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG16 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG17 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG18 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG19 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG20 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM1 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM2 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM3 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM4 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM5 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM6 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM7 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM8 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM9 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM10 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM11 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM12 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM13 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM14 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM15 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM16 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM17 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM18 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM19 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM20 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE1 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE2 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE3 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE4 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE5 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE6 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE7 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE8 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE9 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE10 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT1 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT2 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT3 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT4 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT5 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT6 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT7 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT8 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT9 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT10 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT11 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT12 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT13 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT14 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT15 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT16 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT17 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT18 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT19 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT20 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT21 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT22 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT23 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT24 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT25 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT26 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT27 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT28 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT29 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT30 As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE1_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE2_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE3_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE4_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE5_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE6_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE7_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE8_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE9_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE10_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE1_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE2_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE3_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE4_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE5_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE6_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE7_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE8_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE9_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINECODE10_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_DEADLINE As Global.System.Data.DataColumn
        
        Private columnTASK_NOTES As Global.System.Data.DataColumn
        
        Private columnTASK_IS_MILESTONE As Global.System.Data.DataColumn
        
        Private columnTASK_IS_SUMMARY As Global.System.Data.DataColumn
        
        Private columnTASK_IS_SUBPROJ As Global.System.Data.DataColumn
        
        Private columnchange_flag As Global.System.Data.DataColumn
        
        Private columnTASK_IS_OVERALLOCATED As Global.System.Data.DataColumn
        
        Private columnTASK_IS_CRITICAL As Global.System.Data.DataColumn
        
        Private columnTASK_IGNORES_RES_CALENDAR As Global.System.Data.DataColumn
        
        Private columnTASK_IS_EFFORT_DRIVEN As Global.System.Data.DataColumn
        
        Private columnTASK_IS_EXTERNAL As Global.System.Data.DataColumn
        
        Private columnTASK_IS_MANUALLY_SCHEDULED As Global.System.Data.DataColumn
        
        Private columnTASK_IS_ACTIVE As Global.System.Data.DataColumn
        
        Private columnTASK_IS_MARKED As Global.System.Data.DataColumn
        
        Private columnTASK_OVERTIME_COST As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_OVERTIME_COST As Global.System.Data.DataColumn
        
        Private columnTASK_OVERTIME_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_OVERTIME_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_INDEX As Global.System.Data.DataColumn
        
        Private columnTASK_DUR_VARIANCE As Global.System.Data.DataColumn
        
        Private columnTASK_START_VARIANCE As Global.System.Data.DataColumn
        
        Private columnTASK_FINISH_VARIANCE As Global.System.Data.DataColumn
        
        Private columnTASK_COST_VARIANCE As Global.System.Data.DataColumn
        
        Private columnTASK_WORK_VARIANCE As Global.System.Data.DataColumn
        
        Private columnTASK_DELIVERABLE_START As Global.System.Data.DataColumn
        
        Private columnTASK_DELIVERABLE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_PRIORITY As Global.System.Data.DataColumn
        
        Private columnTASK_ACWP As Global.System.Data.DataColumn
        
        Private columnTASK_BCWP As Global.System.Data.DataColumn
        
        Private columnTASK_BCWS As Global.System.Data.DataColumn
        
        Private columnTASK_SPI As Global.System.Data.DataColumn
        
        Private columnTASK_TCPI As Global.System.Data.DataColumn
        
        Private columnTASK_VAC As Global.System.Data.DataColumn
        
        Private columnTASK_EAC As Global.System.Data.DataColumn
        
        Private columnTASK_CV As Global.System.Data.DataColumn
        
        Private columnTASK_CPI As Global.System.Data.DataColumn
        
        Private columnTASK_SV As Global.System.Data.DataColumn
        
        Private columnTASK_EARLY_START As Global.System.Data.DataColumn
        
        Private columnTASK_EARLY_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_LATE_START As Global.System.Data.DataColumn
        
        Private columnTASK_LATE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_LEVELING_DELAY As Global.System.Data.DataColumn
        
        Private columnTASK_HYPERLINK As Global.System.Data.DataColumn
        
        Private columnTASK_HYPERLINK_ADDRESS As Global.System.Data.DataColumn
        
        Private columnTASK_HYPERLINK_SUBADDRESS As Global.System.Data.DataColumn
        
        Private columnTASK_TOTAL_SLACK As Global.System.Data.DataColumn
        
        Private columnTASK_FREE_SLACK As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_GetWBSRowChanging As TASKS_GetWBSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_GetWBSRowChanged As TASKS_GetWBSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_GetWBSRowDeleting As TASKS_GetWBSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_GetWBSRowDeleted As TASKS_GetWBSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TASKS_GetWBS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROJ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PARENT_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PARENT_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PARENT_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PARENT_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_START_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_START_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_FINISH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FINISH_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_WBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_RES_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINE_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINE_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PCT_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PCT_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PCT_WORK_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PCT_WORK_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PHY_PCT_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PHY_PCT_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_REM_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_REM_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DUR
            End Get
        End Property
        
    End Class
    
End Class
