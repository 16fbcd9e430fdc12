Partial Public Class dsTurboMaster
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_GetWBSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_GetWBSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTASKS_GetWBSRow(ByVal row As TASKS_GetWBSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTASKS_GetWBSRow( _
                    ByVal PROJ_ID As Integer,  _
                    ByVal TASK_UID As Integer,  _
                    ByVal TASK_ID As Integer,  _
                    ByVal TASK_PARENT_UID As Integer,  _
                    ByVal TASK_GUID As String,  _
                    ByVal TASK_PARENT_GUID As String,  _
                    ByVal TASK_START_DATE As Date,  _
                    ByVal TASK_FINISH_DATE As Date,  _
                    ByVal TASK_WBS As String,  _
                    ByVal TASK_NAME As String,  _
                    ByVal TASK_RES_NAME As String,  _
                    ByVal TASK_OUTLINE_LEVEL As Short,  _
                    ByVal TASK_OUTLINE_NUM As String,  _
                    ByVal TASK_PCT_COMP As Short,  _
                    ByVal TASK_PCT_WORK_COMP As Short,  _
                    ByVal TASK_PHY_PCT_COMP As Short,  _
                    ByVal TASK_ACT_START As Date,  _
                    ByVal TASK_ACT_FINISH As Date,  _
                    ByVal TASK_WORK As Decimal,  _
                    ByVal TASK_ACT_WORK As Decimal,  _
                    ByVal TASK_REM_WORK As Decimal,  _
                    ByVal TASK_ACT_DUR As Integer,  _
                    ByVal TASK_REM_DUR As Integer,  _
                    ByVal TASK_FIXED_COST As Decimal,  _
                    ByVal TASK_DUR As Integer,  _
                    ByVal TASK_DUR1 As Integer,  _
                    ByVal TASK_DUR2 As Integer,  _
                    ByVal TASK_DUR3 As Integer,  _
                    ByVal TASK_DUR4 As Integer,  _
                    ByVal TASK_DUR5 As Integer,  _
                    ByVal TASK_DUR6 As Integer,  _
                    ByVal TASK_DUR7 As Integer,  _
                    ByVal TASK_DUR8 As Integer,  _
                    ByVal TASK_DUR9 As Integer,  _
                    ByVal TASK_DUR10 As Integer,  _
                    ByVal TASK_COST As Decimal,  _
                    ByVal TASK_COST1 As Decimal,  _
                    ByVal TASK_COST2 As Decimal,  _
                    ByVal TASK_COST3 As Decimal,  _
                    ByVal TASK_COST4 As Decimal,  _
                    ByVal TASK_COST5 As Decimal,  _
                    ByVal TASK_COST6 As Decimal,  _
                    ByVal TASK_COST7 As Decimal,  _
                    ByVal TASK_COST8 As Decimal,  _
                    ByVal TASK_COST9 As Decimal,  _
                    ByVal TASK_COST10 As Decimal,  _
                    ByVal TASK_FLAG1 As Boolean,  _
                    ByVal TASK_FLAG2 As Boolean,  _
                    ByVal TASK_FLAG3 As Boolean,  _
                    ByVal TASK_FLAG4 As Boolean,  _
                    ByVal TASK_FLAG5 As Boolean,  _
                    ByVal TASK_FLAG6 As Boolean,  _
                    ByVal TASK_FLAG7 As Boolean,  _
                    ByVal TASK_FLAG8 As Boolean,  _
                    ByVal TASK_FLAG9 As Boolean,  _
                    ByVal TASK_FLAG10 As Boolean,  _
                    ByVal TASK_FLAG11 As Boolean,  _
                    ByVal TASK_FLAG12 As Boolean,  _
                    ByVal TASK_FLAG13 As Boolean,  _
                    ByVal TASK_FLAG14 As Boolean,  _
                    ByVal TASK_FLAG15 As Boolean,  _
                    ByVal TASK_FLAG16 As Boolean,  _
                    ByVal TASK_FLAG17 As Boolean,  _
                    ByVal TASK_FLAG18 As Boolean,  _
                    ByVal TASK_FLAG19 As Boolean,  _
                    ByVal TASK_FLAG20 As Boolean,  _
                    ByVal TASK_NUM1 As Decimal,  _
                    ByVal TASK_NUM2 As Decimal,  _
                    ByVal TASK_NUM3 As Decimal,  _
                    ByVal TASK_NUM4 As Decimal,  _
                    ByVal TASK_NUM5 As Decimal,  _
                    ByVal TASK_NUM6 As Decimal,  _
                    ByVal TASK_NUM7 As Decimal,  _
                    ByVal TASK_NUM8 As Decimal,  _
                    ByVal TASK_NUM9 As Decimal,  _
                    ByVal TASK_NUM10 As Decimal,  _
                    ByVal TASK_NUM11 As Decimal,  _
                    ByVal TASK_NUM12 As Decimal,  _
                    ByVal TASK_NUM13 As Decimal,  _
                    ByVal TASK_NUM14 As Decimal,  _
                    ByVal TASK_NUM15 As Decimal,  _
                    ByVal TASK_NUM16 As Decimal,  _
                    ByVal TASK_NUM17 As Decimal,  _
                    ByVal TASK_NUM18 As Decimal,  _
                    ByVal TASK_NUM19 As Decimal,  _
                    ByVal TASK_NUM20 As Decimal,  _
                    ByVal TASK_DATE1 As Date,  _
                    ByVal TASK_DATE2 As Date,  _
                    ByVal TASK_DATE3 As Date,  _
                    ByVal TASK_DATE4 As Date,  _
                    ByVal TASK_DATE5 As Date,  _
                    ByVal TASK_DATE6 As Date,  _
                    ByVal TASK_DATE7 As Date,  _
                    ByVal TASK_DATE8 As Date,  _
                    ByVal TASK_DATE9 As Date,  _
                    ByVal TASK_DATE10 As Date,  _
                    ByVal TASK_TEXT1 As String,  _
                    ByVal TASK_TEXT2 As String,  _
                    ByVal TASK_TEXT3 As String,  _
                    ByVal TASK_TEXT4 As String,  _
                    ByVal TASK_TEXT5 As String,  _
                    ByVal TASK_TEXT6 As String,  _
                    ByVal TASK_TEXT7 As String,  _
                    ByVal TASK_TEXT8 As String,  _
                    ByVal TASK_TEXT9 As String,  _
                    ByVal TASK_TEXT10 As String,  _
                    ByVal TASK_TEXT11 As String,  _
                    ByVal TASK_TEXT12 As String,  _
                    ByVal TASK_TEXT13 As String,  _
                    ByVal TASK_TEXT14 As String,  _
                    ByVal TASK_TEXT15 As String,  _
                    ByVal TASK_TEXT16 As String,  _
                    ByVal TASK_TEXT17 As String,  _
                    ByVal TASK_TEXT18 As String,  _
                    ByVal TASK_TEXT19 As String,  _
                    ByVal TASK_TEXT20 As String,  _
                    ByVal TASK_TEXT21 As String,  _
                    ByVal TASK_TEXT22 As String,  _
                    ByVal TASK_TEXT23 As String,  _
                    ByVal TASK_TEXT24 As String,  _
                    ByVal TASK_TEXT25 As String,  _
                    ByVal TASK_TEXT26 As String,  _
                    ByVal TASK_TEXT27 As String,  _
                    ByVal TASK_TEXT28 As String,  _
                    ByVal TASK_TEXT29 As String,  _
                    ByVal TASK_TEXT30 As String,  _
                    ByVal TASK_BASE_DUR As Integer,  _
                    ByVal TASK_BASE1_DUR As Integer,  _
                    ByVal TASK_BASE2_DUR As Integer,  _
                    ByVal TASK_BASE3_DUR As Integer,  _
                    ByVal TASK_BASE4_DUR As Integer,  _
                    ByVal TASK_BASE5_DUR As Integer,  _
                    ByVal TASK_BASE6_DUR As Integer,  _
                    ByVal TASK_BASE7_DUR As Integer,  _
                    ByVal TASK_BASE8_DUR As Integer,  _
                    ByVal TASK_BASE9_DUR As Integer,  _
                    ByVal TASK_BASE10_DUR As Integer,  _
                    ByVal TASK_BASE_START As Date,  _
                    ByVal TASK_BASE1_START As Date,  _
                    ByVal TASK_BASE2_START As Date,  _
                    ByVal TASK_BASE3_START As Date,  _
                    ByVal TASK_BASE4_START As Date,  _
                    ByVal TASK_BASE5_START As Date,  _
                    ByVal TASK_BASE6_START As Date,  _
                    ByVal TASK_BASE7_START As Date,  _
                    ByVal TASK_BASE8_START As Date,  _
                    ByVal TASK_BASE9_START As Date,  _
                    ByVal TASK_BASE10_START As Date,  _
                    ByVal TASK_BASE_FINISH As Date,  _
                    ByVal TASK_BASE1_FINISH As Date,  _
                    ByVal TASK_BASE2_FINISH As Date,  _
                    ByVal TASK_BASE3_FINISH As Date,  _
                    ByVal TASK_BASE4_FINISH As Date,  _
                    ByVal TASK_BASE5_FINISH As Date,  _
                    ByVal TASK_BASE6_FINISH As Date,  _
                    ByVal TASK_BASE7_FINISH As Date,  _
                    ByVal TASK_BASE8_FINISH As Date,  _
                    ByVal TASK_BASE9_FINISH As Date,  _
                    ByVal TASK_BASE10_FINISH As Date,  _
                    ByVal TASK_BASE_WORK As Decimal,  _
                    ByVal TASK_BASE1_WORK As Decimal,  _
                    ByVal TASK_BASE2_WORK As Decimal,  _
                    ByVal TASK_BASE3_WORK As Decimal,  _
                    ByVal TASK_BASE4_WORK As Decimal,  _
                    ByVal TASK_BASE5_WORK As Decimal,  _
                    ByVal TASK_BASE6_WORK As Decimal,  _
                    ByVal TASK_BASE7_WORK As Decimal,  _
                    ByVal TASK_BASE8_WORK As Decimal,  _
                    ByVal TASK_BASE9_WORK As Decimal,  _
                    ByVal TASK_BASE10_WORK As Decimal,  _
                    ByVal TASK_BASE_COST As Decimal,  _
                    ByVal TASK_BASE1_COST As Decimal,  _
                    ByVal TASK_BASE2_COST As Decimal,  _
                    ByVal TASK_BASE3_COST As Decimal,  _
                    ByVal TASK_BASE4_COST As Decimal,  _
                    ByVal TASK_BASE5_COST As Decimal,  _
                    ByVal TASK_BASE6_COST As Decimal,  _
                    ByVal TASK_BASE7_COST As Decimal,  _
                    ByVal TASK_BASE8_COST As Decimal,  _
                    ByVal TASK_BASE9_COST As Decimal,  _
                    ByVal TASK_BASE10_COST As Decimal,  _
                    ByVal TASK_BASE_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE1_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE2_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE3_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE4_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE5_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE6_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE7_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE8_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE9_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE10_BUDGET_COST As Decimal,  _
                    ByVal TASK_BASE_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE1_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE2_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE3_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE4_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE5_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE6_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE7_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE8_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE9_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE10_BUDGET_WORK As Decimal,  _
                    ByVal TASK_BASE_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE1_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE2_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE3_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE4_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE5_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE6_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE7_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE8_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE9_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE10_FIXED_COST As Decimal,  _
                    ByVal TASK_BASE_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE1_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE2_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE3_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE4_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE5_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE6_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE7_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE8_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE9_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE10_FIXED_COST_ACCRUAL As Short,  _
                    ByVal TASK_BASE_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE1_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE2_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE3_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE4_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE5_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE6_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE7_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE8_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE9_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE10_DELIVERABLE_START As Date,  _
                    ByVal TASK_BASE_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE1_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE2_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE3_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE4_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE5_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE6_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE7_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE8_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE9_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BASE10_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_OUTLINECODE1_GUID As String,  _
                    ByVal TASK_OUTLINECODE2_GUID As String,  _
                    ByVal TASK_OUTLINECODE3_GUID As String,  _
                    ByVal TASK_OUTLINECODE4_GUID As String,  _
                    ByVal TASK_OUTLINECODE5_GUID As String,  _
                    ByVal TASK_OUTLINECODE6_GUID As String,  _
                    ByVal TASK_OUTLINECODE7_GUID As String,  _
                    ByVal TASK_OUTLINECODE8_GUID As String,  _
                    ByVal TASK_OUTLINECODE9_GUID As String,  _
                    ByVal TASK_OUTLINECODE10_GUID As String,  _
                    ByVal TASK_DEADLINE As Date,  _
                    ByVal TASK_NOTES As String,  _
                    ByVal TASK_IS_MILESTONE As Boolean,  _
                    ByVal TASK_IS_SUMMARY As Boolean,  _
                    ByVal TASK_IS_SUBPROJ As Boolean,  _
                    ByVal change_flag As Boolean,  _
                    ByVal TASK_IS_OVERALLOCATED As Boolean,  _
                    ByVal TASK_IS_CRITICAL As Boolean,  _
                    ByVal TASK_IGNORES_RES_CALENDAR As Boolean,  _
                    ByVal TASK_IS_EFFORT_DRIVEN As Boolean,  _
                    ByVal TASK_IS_EXTERNAL As Boolean,  _
                    ByVal TASK_IS_MANUALLY_SCHEDULED As Boolean,  _
                    ByVal TASK_IS_ACTIVE As Boolean,  _
                    ByVal TASK_IS_MARKED As Boolean,  _
                    ByVal TASK_OVERTIME_COST As Decimal,  _
                    ByVal TASK_ACT_OVERTIME_COST As Decimal,  _
                    ByVal TASK_OVERTIME_WORK As Decimal,  _
                    ByVal TASK_ACT_OVERTIME_WORK As Decimal,  _
                    ByVal TASK_INDEX As Integer,  _
                    ByVal TASK_DUR_VARIANCE As Decimal,  _
                    ByVal TASK_START_VARIANCE As Decimal,  _
                    ByVal TASK_FINISH_VARIANCE As Decimal,  _
                    ByVal TASK_COST_VARIANCE As Decimal,  _
                    ByVal TASK_WORK_VARIANCE As Decimal,  _
                    ByVal TASK_DELIVERABLE_START As Date,  _
                    ByVal TASK_DELIVERABLE_FINISH As Date,  _
                    ByVal TASK_BUDGET_COST As Decimal,  _
                    ByVal TASK_BUDGET_WORK As Decimal,  _
                    ByVal TASK_PRIORITY As Short,  _
                    ByVal TASK_ACWP As Decimal,  _
                    ByVal TASK_BCWP As Decimal,  _
                    ByVal TASK_BCWS As Decimal,  _
                    ByVal TASK_SPI As Decimal,  _
                    ByVal TASK_TCPI As Decimal,  _
                    ByVal TASK_VAC As Decimal,  _
                    ByVal TASK_EAC As Decimal,  _
                    ByVal TASK_CV As Decimal,  _
                    ByVal TASK_CPI As Decimal,  _
                    ByVal TASK_SV As Decimal,  _
                    ByVal TASK_EARLY_START As Date,  _
                    ByVal TASK_EARLY_FINISH As Date,  _
                    ByVal TASK_LATE_START As Date,  _
                    ByVal TASK_LATE_FINISH As Date,  _
                    ByVal TASK_LEVELING_DELAY As Decimal,  _
                    ByVal TASK_HYPERLINK As String,  _
                    ByVal TASK_HYPERLINK_ADDRESS As String,  _
                    ByVal TASK_HYPERLINK_SUBADDRESS As String,  _
                    ByVal TASK_TOTAL_SLACK As Decimal,  _
                    ByVal TASK_FREE_SLACK As Decimal) As TASKS_GetWBSRow
            Dim rowTASKS_GetWBSRow As TASKS_GetWBSRow = CType(Me.NewRow,TASKS_GetWBSRow)
            Dim columnValuesArray() As Object = New Object() {PROJ_ID, TASK_UID, TASK_ID, TASK_PARENT_UID, TASK_GUID, TASK_PARENT_GUID, TASK_START_DATE, TASK_FINISH_DATE, TASK_WBS, TASK_NAME, TASK_RES_NAME, TASK_OUTLINE_LEVEL, TASK_OUTLINE_NUM, TASK_PCT_COMP, TASK_PCT_WORK_COMP, TASK_PHY_PCT_COMP, TASK_ACT_START, TASK_ACT_FINISH, TASK_WORK, TASK_ACT_WORK, TASK_REM_WORK, TASK_ACT_DUR, TASK_REM_DUR, TASK_FIXED_COST, TASK_DUR, TASK_DUR1, TASK_DUR2, TASK_DUR3, TASK_DUR4, TASK_DUR5, TASK_DUR6, TASK_DUR7, TASK_DUR8, TASK_DUR9, TASK_DUR10, TASK_COST, TASK_COST1, TASK_COST2, TASK_COST3, TASK_COST4, TASK_COST5, TASK_COST6, TASK_COST7, TASK_COST8, TASK_COST9, TASK_COST10, TASK_FLAG1, TASK_FLAG2, TASK_FLAG3, TASK_FLAG4, TASK_FLAG5, TASK_FLAG6, TASK_FLAG7, TASK_FLAG8, TASK_FLAG9, TASK_FLAG10, TASK_FLAG11, TASK_FLAG12, TASK_FLAG13, TASK_FLAG14, TASK_FLAG15, TASK_FLAG16, TASK_FLAG17, TASK_FLAG18, TASK_FLAG19, TASK_FLAG20, TASK_NUM1, TASK_NUM2, TASK_NUM3, TASK_NUM4, TASK_NUM5, TASK_NUM6, TASK_NUM7, TASK_NUM8, TASK_NUM9, TASK_NUM10, TASK_NUM11, TASK_NUM12, TASK_NUM13, TASK_NUM14, TASK_NUM15, TASK_NUM16, TASK_NUM17, TASK_NUM18, TASK_NUM19, TASK_NUM20, TASK_DATE1, TASK_DATE2, TASK_DATE3, TASK_DATE4, TASK_DATE5, TASK_DATE6, TASK_DATE7, TASK_DATE8, TASK_DATE9, TASK_DATE10, TASK_TEXT1, TASK_TEXT2, TASK_TEXT3, TASK_TEXT4, TASK_TEXT5, TASK_TEXT6, TASK_TEXT7, TASK_TEXT8, TASK_TEXT9, TASK_TEXT10, TASK_TEXT11, TASK_TEXT12, TASK_TEXT13, TASK_TEXT14, TASK_TEXT15, TASK_TEXT16, TASK_TEXT17, TASK_TEXT18, TASK_TEXT19, TASK_TEXT20, TASK_TEXT21, TASK_TEXT22, TASK_TEXT23, TASK_TEXT24, TASK_TEXT25, TASK_TEXT26, TASK_TEXT27, TASK_TEXT28, TASK_TEXT29, TASK_TEXT30, TASK_BASE_DUR, TASK_BASE1_DUR, TASK_BASE2_DUR, TASK_BASE3_DUR, TASK_BASE4_DUR, TASK_BASE5_DUR, TASK_BASE6_DUR, TASK_BASE7_DUR, TASK_BASE8_DUR, TASK_BASE9_DUR, TASK_BASE10_DUR, TASK_BASE_START, TASK_BASE1_START, TASK_BASE2_START, TASK_BASE3_START, TASK_BASE4_START, TASK_BASE5_START, TASK_BASE6_START, TASK_BASE7_START, TASK_BASE8_START, TASK_BASE9_START, TASK_BASE10_START, TASK_BASE_FINISH, TASK_BASE1_FINISH, TASK_BASE2_FINISH, TASK_BASE3_FINISH, TASK_BASE4_FINISH, TASK_BASE5_FINISH, TASK_BASE6_FINISH, TASK_BASE7_FINISH, TASK_BASE8_FINISH, TASK_BASE9_FINISH, TASK_BASE10_FINISH, TASK_BASE_WORK, TASK_BASE1_WORK, TASK_BASE2_WORK, TASK_BASE3_WORK, TASK_BASE4_WORK, TASK_BASE5_WORK, TASK_BASE6_WORK, TASK_BASE7_WORK, TASK_BASE8_WORK, TASK_BASE9_WORK, TASK_BASE10_WORK, TASK_BASE_COST, TASK_BASE1_COST, TASK_BASE2_COST, TASK_BASE3_COST, TASK_BASE4_COST, TASK_BASE5_COST, TASK_BASE6_COST, TASK_BASE7_COST, TASK_BASE8_COST, TASK_BASE9_COST, TASK_BASE10_COST, TASK_BASE_BUDGET_COST, TASK_BASE1_BUDGET_COST, TASK_BASE2_BUDGET_COST, TASK_BASE3_BUDGET_COST, TASK_BASE4_BUDGET_COST, TASK_BASE5_BUDGET_COST, TASK_BASE6_BUDGET_COST, TASK_BASE7_BUDGET_COST, TASK_BASE8_BUDGET_COST, TASK_BASE9_BUDGET_COST, TASK_BASE10_BUDGET_COST, TASK_BASE_BUDGET_WORK, TASK_BASE1_BUDGET_WORK, TASK_BASE2_BUDGET_WORK, TASK_BASE3_BUDGET_WORK, TASK_BASE4_BUDGET_WORK, TASK_BASE5_BUDGET_WORK, TASK_BASE6_BUDGET_WORK, TASK_BASE7_BUDGET_WORK, TASK_BASE8_BUDGET_WORK, TASK_BASE9_BUDGET_WORK, TASK_BASE10_BUDGET_WORK, TASK_BASE_FIXED_COST, TASK_BASE1_FIXED_COST, TASK_BASE2_FIXED_COST, TASK_BASE3_FIXED_COST, TASK_BASE4_FIXED_COST, TASK_BASE5_FIXED_COST, TASK_BASE6_FIXED_COST, TASK_BASE7_FIXED_COST, TASK_BASE8_FIXED_COST, TASK_BASE9_FIXED_COST, TASK_BASE10_FIXED_COST, TASK_BASE_FIXED_COST_ACCRUAL, TASK_BASE1_FIXED_COST_ACCRUAL, TASK_BASE2_FIXED_COST_ACCRUAL, TASK_BASE3_FIXED_COST_ACCRUAL, TASK_BASE4_FIXED_COST_ACCRUAL, TASK_BASE5_FIXED_COST_ACCRUAL, TASK_BASE6_FIXED_COST_ACCRUAL, TASK_BASE7_FIXED_COST_ACCRUAL, TASK_BASE8_FIXED_COST_ACCRUAL, TASK_BASE9_FIXED_COST_ACCRUAL, TASK_BASE10_FIXED_COST_ACCRUAL, TASK_BASE_DELIVERABLE_START, TASK_BASE1_DELIVERABLE_START, TASK_BASE2_DELIVERABLE_START, TASK_BASE3_DELIVERABLE_START, TASK_BASE4_DELIVERABLE_START, TASK_BASE5_DELIVERABLE_START, TASK_BASE6_DELIVERABLE_START, TASK_BASE7_DELIVERABLE_START, TASK_BASE8_DELIVERABLE_START, TASK_BASE9_DELIVERABLE_START, TASK_BASE10_DELIVERABLE_START, TASK_BASE_DELIVERABLE_FINISH, TASK_BASE1_DELIVERABLE_FINISH, TASK_BASE2_DELIVERABLE_FINISH, TASK_BASE3_DELIVERABLE_FINISH, TASK_BASE4_DELIVERABLE_FINISH, TASK_BASE5_DELIVERABLE_FINISH, TASK_BASE6_DELIVERABLE_FINISH, TASK_BASE7_DELIVERABLE_FINISH, TASK_BASE8_DELIVERABLE_FINISH, TASK_BASE9_DELIVERABLE_FINISH, TASK_BASE10_DELIVERABLE_FINISH, TASK_OUTLINECODE1_GUID, TASK_OUTLINECODE2_GUID, TASK_OUTLINECODE3_GUID, TASK_OUTLINECODE4_GUID, TASK_OUTLINECODE5_GUID, TASK_OUTLINECODE6_GUID, TASK_OUTLINECODE7_GUID, TASK_OUTLINECODE8_GUID, TASK_OUTLINECODE9_GUID, TASK_OUTLINECODE10_GUID, TASK_DEADLINE, TASK_NOTES, TASK_IS_MILESTONE, TASK_IS_SUMMARY, TASK_IS_SUBPROJ, change_flag, TASK_IS_OVERALLOCATED, TASK_IS_CRITICAL, TASK_IGNORES_RES_CALENDAR, TASK_IS_EFFORT_DRIVEN, TASK_IS_EXTERNAL, TASK_IS_MANUALLY_SCHEDULED, TASK_IS_ACTIVE, TASK_IS_MARKED, TASK_OVERTIME_COST, TASK_ACT_OVERTIME_COST, TASK_OVERTIME_WORK, TASK_ACT_OVERTIME_WORK, TASK_INDEX, TASK_DUR_VARIANCE, TASK_START_VARIANCE, TASK_FINISH_VARIANCE, TASK_COST_VARIANCE, TASK_WORK_VARIANCE, TASK_DELIVERABLE_START, TASK_DELIVERABLE_FINISH, TASK_BUDGET_COST, TASK_BUDGET_WORK, TASK_PRIORITY, TASK_ACWP, TASK_BCWP, TASK_BCWS, TASK_SPI, TASK_TCPI, TASK_VAC, TASK_EAC, TASK_CV, TASK_CPI, TASK_SV, TASK_EARLY_START, TASK_EARLY_FINISH, TASK_LATE_START, TASK_LATE_FINISH, TASK_LEVELING_DELAY, TASK_HYPERLINK, TASK_HYPERLINK_ADDRESS, TASK_HYPERLINK_SUBADDRESS, TASK_TOTAL_SLACK, TASK_FREE_SLACK}
            rowTASKS_GetWBSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTASKS_GetWBSRow)
            Return rowTASKS_GetWBSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByTASK_GUID(ByVal TASK_GUID As String) As TASKS_GetWBSRow
            Return CType(Me.Rows.Find(New Object() {TASK_GUID}),TASKS_GetWBSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TASKS_GetWBSDataTable = CType(MyBase.Clone,TASKS_GetWBSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TASKS_GetWBSDataTable()
        End Function
        
    End Class
    
End Class
