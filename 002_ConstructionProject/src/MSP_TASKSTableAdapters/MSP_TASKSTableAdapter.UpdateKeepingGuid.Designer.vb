Namespace MSP_TASKSTableAdapters
    
    Partial Public Class MSP_TASKSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_UID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_ID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_PARENT_UID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_PARENT_GUID As String,  _
                    ByVal TASK_START_DATE As Global.System.Nullable(Of Date),  _
                    ByVal TASK_FINISH_DATE As Global.System.Nullable(Of Date),  _
                    ByVal TASK_WBS As String,  _
                    ByVal TASK_NAME As String,  _
                    ByVal TASK_RES_NAME As String,  _
                    ByVal TASK_OUTLINE_LEVEL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_OUTLINE_NUM As String,  _
                    ByVal TASK_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal TASK_PCT_WORK_COMP As Global.System.Nullable(Of Short),  _
                    ByVal TASK_PHY_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal TASK_ACT_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_ACT_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_REM_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE10 As Global.System.Nullable(Of Date),  _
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
                    ByVal TASK_BASE_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE1_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE2_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE3_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE4_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE5_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE6_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE7_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE8_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE9_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE10_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE1_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE2_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE3_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE4_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE5_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE6_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE7_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE8_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE9_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE10_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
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
                    ByVal TASK_DEADLINE As Global.System.Nullable(Of Date),  _
                    ByVal TASK_NOTES As String,  _
                    ByVal TASK_IS_MILESTONE As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_SUMMARY As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_SUBPROJ As Global.System.Nullable(Of Boolean),  _
                    ByVal change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_OVERALLOCATED As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_CRITICAL As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IGNORES_RES_CALENDAR As Boolean,  _
                    ByVal TASK_IS_EFFORT_DRIVEN As Boolean,  _
                    ByVal TASK_IS_EXTERNAL As Boolean,  _
                    ByVal TASK_IS_MANUALLY_SCHEDULED As Boolean,  _
                    ByVal TASK_IS_ACTIVE As Boolean,  _
                    ByVal TASK_IS_MARKED As Boolean,  _
                    ByVal TASK_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_INDEX As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_START_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_FINISH_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_PRIORITY As Global.System.Nullable(Of Short),  _
                    ByVal TASK_ACWP As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_SPI As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_TCPI As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_VAC As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_EAC As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_CV As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_CPI As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_SV As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_EARLY_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_EARLY_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_LATE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_LATE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_LEVELING_DELAY As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_HYPERLINK As String,  _
                    ByVal TASK_HYPERLINK_ADDRESS As String,  _
                    ByVal TASK_HYPERLINK_SUBADDRESS As String,  _
                    ByVal TASK_TOTAL_SLACK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_FREE_SLACK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_PARENT_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_GUID As String,  _
                    ByVal Original_TASK_PARENT_GUID As String,  _
                    ByVal Original_TASK_START_DATE As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_FINISH_DATE As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_WBS As String,  _
                    ByVal Original_TASK_NAME As String,  _
                    ByVal Original_TASK_RES_NAME As String,  _
                    ByVal Original_TASK_OUTLINE_LEVEL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_OUTLINE_NUM As String,  _
                    ByVal Original_TASK_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_PCT_WORK_COMP As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_PHY_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_ACT_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_ACT_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_REM_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_TEXT1 As String,  _
                    ByVal Original_TASK_TEXT2 As String,  _
                    ByVal Original_TASK_TEXT3 As String,  _
                    ByVal Original_TASK_TEXT4 As String,  _
                    ByVal Original_TASK_TEXT5 As String,  _
                    ByVal Original_TASK_TEXT6 As String,  _
                    ByVal Original_TASK_TEXT7 As String,  _
                    ByVal Original_TASK_TEXT8 As String,  _
                    ByVal Original_TASK_TEXT9 As String,  _
                    ByVal Original_TASK_TEXT10 As String,  _
                    ByVal Original_TASK_TEXT11 As String,  _
                    ByVal Original_TASK_TEXT12 As String,  _
                    ByVal Original_TASK_TEXT13 As String,  _
                    ByVal Original_TASK_TEXT14 As String,  _
                    ByVal Original_TASK_TEXT15 As String,  _
                    ByVal Original_TASK_TEXT16 As String,  _
                    ByVal Original_TASK_TEXT17 As String,  _
                    ByVal Original_TASK_TEXT18 As String,  _
                    ByVal Original_TASK_TEXT19 As String,  _
                    ByVal Original_TASK_TEXT20 As String,  _
                    ByVal Original_TASK_TEXT21 As String,  _
                    ByVal Original_TASK_TEXT22 As String,  _
                    ByVal Original_TASK_TEXT23 As String,  _
                    ByVal Original_TASK_TEXT24 As String,  _
                    ByVal Original_TASK_TEXT25 As String,  _
                    ByVal Original_TASK_TEXT26 As String,  _
                    ByVal Original_TASK_TEXT27 As String,  _
                    ByVal Original_TASK_TEXT28 As String,  _
                    ByVal Original_TASK_TEXT29 As String,  _
                    ByVal Original_TASK_TEXT30 As String,  _
                    ByVal Original_TASK_BASE_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE1_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE2_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE3_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE4_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE5_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE6_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE7_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE8_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE9_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE10_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE1_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE2_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE3_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE4_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE5_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE6_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE7_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE8_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE9_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE10_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_OUTLINECODE1_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE2_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE3_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE4_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE5_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE6_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE7_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE8_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE9_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE10_GUID As String,  _
                    ByVal Original_TASK_DEADLINE As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_NOTES As String,  _
                    ByVal Original_TASK_IS_MILESTONE As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_SUMMARY As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_SUBPROJ As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_OVERALLOCATED As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_CRITICAL As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IGNORES_RES_CALENDAR As Boolean,  _
                    ByVal Original_TASK_IS_EFFORT_DRIVEN As Boolean,  _
                    ByVal Original_TASK_IS_EXTERNAL As Boolean,  _
                    ByVal Original_TASK_IS_MANUALLY_SCHEDULED As Boolean,  _
                    ByVal Original_TASK_IS_ACTIVE As Boolean,  _
                    ByVal Original_TASK_IS_MARKED As Boolean,  _
                    ByVal Original_TASK_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_INDEX As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_START_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_FINISH_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_PRIORITY As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_ACWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_SPI As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_TCPI As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_VAC As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_EAC As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_CV As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_CPI As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_SV As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_EARLY_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_EARLY_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_LATE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_LATE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_LEVELING_DELAY As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_HYPERLINK As String,  _
                    ByVal Original_TASK_HYPERLINK_ADDRESS As String,  _
                    ByVal Original_TASK_HYPERLINK_SUBADDRESS As String,  _
                    ByVal Original_TASK_TOTAL_SLACK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_FREE_SLACK As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(PROJ_ID, TASK_UID, TASK_ID, TASK_PARENT_UID, Original_TASK_GUID, TASK_PARENT_GUID, TASK_START_DATE, TASK_FINISH_DATE, TASK_WBS, TASK_NAME, TASK_RES_NAME, TASK_OUTLINE_LEVEL, TASK_OUTLINE_NUM, TASK_PCT_COMP, TASK_PCT_WORK_COMP, TASK_PHY_PCT_COMP, TASK_ACT_START, TASK_ACT_FINISH, TASK_WORK, TASK_ACT_WORK, TASK_REM_WORK, TASK_ACT_DUR, TASK_REM_DUR, TASK_FIXED_COST, TASK_DUR, TASK_DUR1, TASK_DUR2, TASK_DUR3, TASK_DUR4, TASK_DUR5, TASK_DUR6, TASK_DUR7, TASK_DUR8, TASK_DUR9, TASK_DUR10, TASK_COST, TASK_COST1, TASK_COST2, TASK_COST3, TASK_COST4, TASK_COST5, TASK_COST6, TASK_COST7, TASK_COST8, TASK_COST9, TASK_COST10, TASK_FLAG1, TASK_FLAG2, TASK_FLAG3, TASK_FLAG4, TASK_FLAG5, _
                             TASK_FLAG6, TASK_FLAG7, TASK_FLAG8, TASK_FLAG9, TASK_FLAG10, TASK_FLAG11, TASK_FLAG12, TASK_FLAG13, TASK_FLAG14, TASK_FLAG15, TASK_FLAG16, TASK_FLAG17, TASK_FLAG18, TASK_FLAG19, TASK_FLAG20, TASK_NUM1, TASK_NUM2, TASK_NUM3, TASK_NUM4, TASK_NUM5, TASK_NUM6, TASK_NUM7, TASK_NUM8, TASK_NUM9, _
                             TASK_NUM10, TASK_NUM11, TASK_NUM12, TASK_NUM13, TASK_NUM14, TASK_NUM15, TASK_NUM16, TASK_NUM17, TASK_NUM18, TASK_NUM19, TASK_NUM20, TASK_DATE1, TASK_DATE2, TASK_DATE3, TASK_DATE4, TASK_DATE5, TASK_DATE6, TASK_DATE7, TASK_DATE8, TASK_DATE9, TASK_DATE10, TASK_TEXT1, TASK_TEXT2, TASK_TEXT3, _
                             TASK_TEXT4, TASK_TEXT5, TASK_TEXT6, TASK_TEXT7, TASK_TEXT8, TASK_TEXT9, TASK_TEXT10, TASK_TEXT11, TASK_TEXT12, TASK_TEXT13, TASK_TEXT14, TASK_TEXT15, TASK_TEXT16, TASK_TEXT17, TASK_TEXT18, TASK_TEXT19, TASK_TEXT20, TASK_TEXT21, TASK_TEXT22, TASK_TEXT23, TASK_TEXT24, TASK_TEXT25, TASK_TEXT26, _
                             TASK_TEXT27, TASK_TEXT28, TASK_TEXT29, TASK_TEXT30, TASK_BASE_DUR, TASK_BASE1_DUR, TASK_BASE2_DUR, TASK_BASE3_DUR, TASK_BASE4_DUR, TASK_BASE5_DUR, TASK_BASE6_DUR, TASK_BASE7_DUR, TASK_BASE8_DUR, TASK_BASE9_DUR, TASK_BASE10_DUR, TASK_BASE_START, TASK_BASE1_START, TASK_BASE2_START, TASK_BASE3_START, TASK_BASE4_START, TASK_BASE5_START, _
                             TASK_BASE6_START, TASK_BASE7_START, TASK_BASE8_START, TASK_BASE9_START, TASK_BASE10_START, TASK_BASE_FINISH, TASK_BASE1_FINISH, TASK_BASE2_FINISH, TASK_BASE3_FINISH, TASK_BASE4_FINISH, TASK_BASE5_FINISH, TASK_BASE6_FINISH, TASK_BASE7_FINISH, TASK_BASE8_FINISH, TASK_BASE9_FINISH, TASK_BASE10_FINISH, TASK_BASE_WORK, TASK_BASE1_WORK, TASK_BASE2_WORK, TASK_BASE3_WORK, TASK_BASE4_WORK, TASK_BASE5_WORK, _
                             TASK_BASE6_WORK, TASK_BASE7_WORK, TASK_BASE8_WORK, TASK_BASE9_WORK, TASK_BASE10_WORK, TASK_BASE_COST, TASK_BASE1_COST, TASK_BASE2_COST, TASK_BASE3_COST, TASK_BASE4_COST, TASK_BASE5_COST, TASK_BASE6_COST, TASK_BASE7_COST, TASK_BASE8_COST, TASK_BASE9_COST, TASK_BASE10_COST, TASK_BASE_BUDGET_COST, TASK_BASE1_BUDGET_COST, TASK_BASE2_BUDGET_COST, TASK_BASE3_BUDGET_COST, TASK_BASE4_BUDGET_COST, TASK_BASE5_BUDGET_COST, TASK_BASE6_BUDGET_COST, _
                             TASK_BASE7_BUDGET_COST, TASK_BASE8_BUDGET_COST, TASK_BASE9_BUDGET_COST, TASK_BASE10_BUDGET_COST, TASK_BASE_BUDGET_WORK, TASK_BASE1_BUDGET_WORK, TASK_BASE2_BUDGET_WORK, TASK_BASE3_BUDGET_WORK, TASK_BASE4_BUDGET_WORK, TASK_BASE5_BUDGET_WORK, TASK_BASE6_BUDGET_WORK, TASK_BASE7_BUDGET_WORK, TASK_BASE8_BUDGET_WORK, TASK_BASE9_BUDGET_WORK, TASK_BASE10_BUDGET_WORK, TASK_BASE_FIXED_COST, TASK_BASE1_FIXED_COST, TASK_BASE2_FIXED_COST, TASK_BASE3_FIXED_COST, TASK_BASE4_FIXED_COST, TASK_BASE5_FIXED_COST, _
                             TASK_BASE6_FIXED_COST, TASK_BASE7_FIXED_COST, TASK_BASE8_FIXED_COST, TASK_BASE9_FIXED_COST, TASK_BASE10_FIXED_COST, TASK_BASE_FIXED_COST_ACCRUAL, TASK_BASE1_FIXED_COST_ACCRUAL, TASK_BASE2_FIXED_COST_ACCRUAL, TASK_BASE3_FIXED_COST_ACCRUAL, TASK_BASE4_FIXED_COST_ACCRUAL, TASK_BASE5_FIXED_COST_ACCRUAL, TASK_BASE6_FIXED_COST_ACCRUAL, TASK_BASE7_FIXED_COST_ACCRUAL, TASK_BASE8_FIXED_COST_ACCRUAL, TASK_BASE9_FIXED_COST_ACCRUAL, TASK_BASE10_FIXED_COST_ACCRUAL, TASK_BASE_DELIVERABLE_START, TASK_BASE1_DELIVERABLE_START, TASK_BASE2_DELIVERABLE_START, TASK_BASE3_DELIVERABLE_START, _
                             TASK_BASE4_DELIVERABLE_START, TASK_BASE5_DELIVERABLE_START, TASK_BASE6_DELIVERABLE_START, TASK_BASE7_DELIVERABLE_START, TASK_BASE8_DELIVERABLE_START, TASK_BASE9_DELIVERABLE_START, TASK_BASE10_DELIVERABLE_START, TASK_BASE_DELIVERABLE_FINISH, TASK_BASE1_DELIVERABLE_FINISH, TASK_BASE2_DELIVERABLE_FINISH, TASK_BASE3_DELIVERABLE_FINISH, TASK_BASE4_DELIVERABLE_FINISH, TASK_BASE5_DELIVERABLE_FINISH, TASK_BASE6_DELIVERABLE_FINISH, TASK_BASE7_DELIVERABLE_FINISH, TASK_BASE8_DELIVERABLE_FINISH, TASK_BASE9_DELIVERABLE_FINISH, TASK_BASE10_DELIVERABLE_FINISH, TASK_OUTLINECODE1_GUID, TASK_OUTLINECODE2_GUID, _
                             TASK_OUTLINECODE3_GUID, TASK_OUTLINECODE4_GUID, TASK_OUTLINECODE5_GUID, TASK_OUTLINECODE6_GUID, TASK_OUTLINECODE7_GUID, TASK_OUTLINECODE8_GUID, TASK_OUTLINECODE9_GUID, TASK_OUTLINECODE10_GUID, TASK_DEADLINE, TASK_NOTES, TASK_IS_MILESTONE, TASK_IS_SUMMARY, TASK_IS_SUBPROJ, change_flag, TASK_IS_OVERALLOCATED, TASK_IS_CRITICAL, TASK_IGNORES_RES_CALENDAR, TASK_IS_EFFORT_DRIVEN, TASK_IS_EXTERNAL, TASK_IS_MANUALLY_SCHEDULED, TASK_IS_ACTIVE, TASK_IS_MARKED, TASK_OVERTIME_COST, TASK_ACT_OVERTIME_COST, TASK_OVERTIME_WORK, TASK_ACT_OVERTIME_WORK, TASK_INDEX, TASK_DUR_VARIANCE, TASK_START_VARIANCE, _
                             TASK_FINISH_VARIANCE, TASK_COST_VARIANCE, TASK_WORK_VARIANCE, TASK_DELIVERABLE_START, TASK_DELIVERABLE_FINISH, TASK_BUDGET_COST, TASK_BUDGET_WORK, TASK_PRIORITY, TASK_ACWP, TASK_BCWP, TASK_BCWS, TASK_SPI, TASK_TCPI, TASK_VAC, TASK_EAC, TASK_CV, TASK_CPI, TASK_SV, TASK_EARLY_START, TASK_EARLY_FINISH, TASK_LATE_START, TASK_LATE_FINISH, TASK_LEVELING_DELAY, TASK_HYPERLINK, TASK_HYPERLINK_ADDRESS, TASK_HYPERLINK_SUBADDRESS, TASK_TOTAL_SLACK, TASK_FREE_SLACK, Original_PROJ_ID, Original_TASK_UID, Original_TASK_ID, Original_TASK_PARENT_UID, Original_TASK_GUID, _
                             Original_TASK_PARENT_GUID, Original_TASK_START_DATE, Original_TASK_FINISH_DATE, Original_TASK_WBS, Original_TASK_NAME, Original_TASK_RES_NAME, Original_TASK_OUTLINE_LEVEL, Original_TASK_OUTLINE_NUM, Original_TASK_PCT_COMP, Original_TASK_PCT_WORK_COMP, Original_TASK_PHY_PCT_COMP, Original_TASK_ACT_START, Original_TASK_ACT_FINISH, Original_TASK_WORK, Original_TASK_ACT_WORK, Original_TASK_REM_WORK, Original_TASK_ACT_DUR, Original_TASK_REM_DUR, Original_TASK_FIXED_COST, Original_TASK_DUR, Original_TASK_DUR1, Original_TASK_DUR2, Original_TASK_DUR3, Original_TASK_DUR4, Original_TASK_DUR5, Original_TASK_DUR6, _
                             Original_TASK_DUR7, Original_TASK_DUR8, Original_TASK_DUR9, Original_TASK_DUR10, Original_TASK_COST, Original_TASK_COST1, Original_TASK_COST2, Original_TASK_COST3, Original_TASK_COST4, Original_TASK_COST5, Original_TASK_COST6, Original_TASK_COST7, Original_TASK_COST8, Original_TASK_COST9, Original_TASK_COST10, Original_TASK_FLAG1, Original_TASK_FLAG2, Original_TASK_FLAG3, Original_TASK_FLAG4, Original_TASK_FLAG5, Original_TASK_FLAG6, Original_TASK_FLAG7, Original_TASK_FLAG8, Original_TASK_FLAG9, Original_TASK_FLAG10, _
                             Original_TASK_FLAG11, Original_TASK_FLAG12, Original_TASK_FLAG13, Original_TASK_FLAG14, Original_TASK_FLAG15, Original_TASK_FLAG16, Original_TASK_FLAG17, Original_TASK_FLAG18, Original_TASK_FLAG19, Original_TASK_FLAG20, Original_TASK_NUM1, Original_TASK_NUM2, Original_TASK_NUM3, Original_TASK_NUM4, Original_TASK_NUM5, Original_TASK_NUM6, Original_TASK_NUM7, Original_TASK_NUM8, Original_TASK_NUM9, Original_TASK_NUM10, Original_TASK_NUM11, Original_TASK_NUM12, Original_TASK_NUM13, Original_TASK_NUM14, Original_TASK_NUM15, Original_TASK_NUM16, Original_TASK_NUM17, _
                             Original_TASK_NUM18, Original_TASK_NUM19, Original_TASK_NUM20, Original_TASK_DATE1, Original_TASK_DATE2, Original_TASK_DATE3, Original_TASK_DATE4, Original_TASK_DATE5, Original_TASK_DATE6, Original_TASK_DATE7, Original_TASK_DATE8, Original_TASK_DATE9, Original_TASK_DATE10, Original_TASK_TEXT1, Original_TASK_TEXT2, Original_TASK_TEXT3, Original_TASK_TEXT4, Original_TASK_TEXT5, Original_TASK_TEXT6, Original_TASK_TEXT7, Original_TASK_TEXT8, Original_TASK_TEXT9, Original_TASK_TEXT10, Original_TASK_TEXT11, Original_TASK_TEXT12, Original_TASK_TEXT13, Original_TASK_TEXT14, _
                             Original_TASK_TEXT15, Original_TASK_TEXT16, Original_TASK_TEXT17, Original_TASK_TEXT18, Original_TASK_TEXT19, Original_TASK_TEXT20, Original_TASK_TEXT21, Original_TASK_TEXT22, Original_TASK_TEXT23, Original_TASK_TEXT24, Original_TASK_TEXT25, Original_TASK_TEXT26, Original_TASK_TEXT27, Original_TASK_TEXT28, Original_TASK_TEXT29, Original_TASK_TEXT30, Original_TASK_BASE_DUR, Original_TASK_BASE1_DUR, Original_TASK_BASE2_DUR, Original_TASK_BASE3_DUR, Original_TASK_BASE4_DUR, Original_TASK_BASE5_DUR, Original_TASK_BASE6_DUR, Original_TASK_BASE7_DUR, Original_TASK_BASE8_DUR, Original_TASK_BASE9_DUR, _
                             Original_TASK_BASE10_DUR, Original_TASK_BASE_START, Original_TASK_BASE1_START, Original_TASK_BASE2_START, Original_TASK_BASE3_START, Original_TASK_BASE4_START, Original_TASK_BASE5_START, Original_TASK_BASE6_START, Original_TASK_BASE7_START, Original_TASK_BASE8_START, Original_TASK_BASE9_START, Original_TASK_BASE10_START, Original_TASK_BASE_FINISH, Original_TASK_BASE1_FINISH, Original_TASK_BASE2_FINISH, Original_TASK_BASE3_FINISH, Original_TASK_BASE4_FINISH, Original_TASK_BASE5_FINISH, Original_TASK_BASE6_FINISH, Original_TASK_BASE7_FINISH, Original_TASK_BASE8_FINISH, Original_TASK_BASE9_FINISH, _
                             Original_TASK_BASE10_FINISH, Original_TASK_BASE_WORK, Original_TASK_BASE1_WORK, Original_TASK_BASE2_WORK, Original_TASK_BASE3_WORK, Original_TASK_BASE4_WORK, Original_TASK_BASE5_WORK, Original_TASK_BASE6_WORK, Original_TASK_BASE7_WORK, Original_TASK_BASE8_WORK, Original_TASK_BASE9_WORK, Original_TASK_BASE10_WORK, Original_TASK_BASE_COST, Original_TASK_BASE1_COST, Original_TASK_BASE2_COST, Original_TASK_BASE3_COST, Original_TASK_BASE4_COST, Original_TASK_BASE5_COST, Original_TASK_BASE6_COST, Original_TASK_BASE7_COST, Original_TASK_BASE8_COST, Original_TASK_BASE9_COST, Original_TASK_BASE10_COST, Original_TASK_BASE_BUDGET_COST, _
                             Original_TASK_BASE1_BUDGET_COST, Original_TASK_BASE2_BUDGET_COST, Original_TASK_BASE3_BUDGET_COST, Original_TASK_BASE4_BUDGET_COST, Original_TASK_BASE5_BUDGET_COST, Original_TASK_BASE6_BUDGET_COST, Original_TASK_BASE7_BUDGET_COST, Original_TASK_BASE8_BUDGET_COST, Original_TASK_BASE9_BUDGET_COST, Original_TASK_BASE10_BUDGET_COST, Original_TASK_BASE_BUDGET_WORK, Original_TASK_BASE1_BUDGET_WORK, Original_TASK_BASE2_BUDGET_WORK, Original_TASK_BASE3_BUDGET_WORK, Original_TASK_BASE4_BUDGET_WORK, Original_TASK_BASE5_BUDGET_WORK, Original_TASK_BASE6_BUDGET_WORK, Original_TASK_BASE7_BUDGET_WORK, Original_TASK_BASE8_BUDGET_WORK, _
                             Original_TASK_BASE9_BUDGET_WORK, Original_TASK_BASE10_BUDGET_WORK, Original_TASK_BASE_FIXED_COST, Original_TASK_BASE1_FIXED_COST, Original_TASK_BASE2_FIXED_COST, Original_TASK_BASE3_FIXED_COST, Original_TASK_BASE4_FIXED_COST, Original_TASK_BASE5_FIXED_COST, Original_TASK_BASE6_FIXED_COST, Original_TASK_BASE7_FIXED_COST, Original_TASK_BASE8_FIXED_COST, Original_TASK_BASE9_FIXED_COST, Original_TASK_BASE10_FIXED_COST, Original_TASK_BASE_FIXED_COST_ACCRUAL, Original_TASK_BASE1_FIXED_COST_ACCRUAL, Original_TASK_BASE2_FIXED_COST_ACCRUAL, Original_TASK_BASE3_FIXED_COST_ACCRUAL, Original_TASK_BASE4_FIXED_COST_ACCRUAL, _
                             Original_TASK_BASE5_FIXED_COST_ACCRUAL, Original_TASK_BASE6_FIXED_COST_ACCRUAL, Original_TASK_BASE7_FIXED_COST_ACCRUAL, Original_TASK_BASE8_FIXED_COST_ACCRUAL, Original_TASK_BASE9_FIXED_COST_ACCRUAL, Original_TASK_BASE10_FIXED_COST_ACCRUAL, Original_TASK_BASE_DELIVERABLE_START, Original_TASK_BASE1_DELIVERABLE_START, Original_TASK_BASE2_DELIVERABLE_START, Original_TASK_BASE3_DELIVERABLE_START, Original_TASK_BASE4_DELIVERABLE_START, Original_TASK_BASE5_DELIVERABLE_START, Original_TASK_BASE6_DELIVERABLE_START, Original_TASK_BASE7_DELIVERABLE_START, Original_TASK_BASE8_DELIVERABLE_START, Original_TASK_BASE9_DELIVERABLE_START, Original_TASK_BASE10_DELIVERABLE_START, Original_TASK_BASE_DELIVERABLE_FINISH, Original_TASK_BASE1_DELIVERABLE_FINISH, Original_TASK_BASE2_DELIVERABLE_FINISH, _
                             Original_TASK_BASE3_DELIVERABLE_FINISH, Original_TASK_BASE4_DELIVERABLE_FINISH, Original_TASK_BASE5_DELIVERABLE_FINISH, Original_TASK_BASE6_DELIVERABLE_FINISH, Original_TASK_BASE7_DELIVERABLE_FINISH, Original_TASK_BASE8_DELIVERABLE_FINISH, Original_TASK_BASE9_DELIVERABLE_FINISH, Original_TASK_BASE10_DELIVERABLE_FINISH, Original_TASK_OUTLINECODE1_GUID, Original_TASK_OUTLINECODE2_GUID, Original_TASK_OUTLINECODE3_GUID, Original_TASK_OUTLINECODE4_GUID, Original_TASK_OUTLINECODE5_GUID, Original_TASK_OUTLINECODE6_GUID, Original_TASK_OUTLINECODE7_GUID, Original_TASK_OUTLINECODE8_GUID, Original_TASK_OUTLINECODE9_GUID, Original_TASK_OUTLINECODE10_GUID, _
                             Original_TASK_DEADLINE, Original_TASK_NOTES, Original_TASK_IS_MILESTONE, Original_TASK_IS_SUMMARY, Original_TASK_IS_SUBPROJ, Original_change_flag, Original_TASK_IS_OVERALLOCATED, Original_TASK_IS_CRITICAL, Original_TASK_IGNORES_RES_CALENDAR, Original_TASK_IS_EFFORT_DRIVEN, Original_TASK_IS_EXTERNAL, Original_TASK_IS_MANUALLY_SCHEDULED, Original_TASK_IS_ACTIVE, Original_TASK_IS_MARKED, Original_TASK_OVERTIME_COST, Original_TASK_ACT_OVERTIME_COST, Original_TASK_OVERTIME_WORK, Original_TASK_ACT_OVERTIME_WORK, Original_TASK_INDEX, Original_TASK_DUR_VARIANCE, Original_TASK_START_VARIANCE, Original_TASK_FINISH_VARIANCE, _
                             Original_TASK_COST_VARIANCE, Original_TASK_WORK_VARIANCE, Original_TASK_DELIVERABLE_START, Original_TASK_DELIVERABLE_FINISH, Original_TASK_BUDGET_COST, Original_TASK_BUDGET_WORK, Original_TASK_PRIORITY, Original_TASK_ACWP, Original_TASK_BCWP, Original_TASK_BCWS, Original_TASK_SPI, Original_TASK_TCPI, Original_TASK_VAC, Original_TASK_EAC, Original_TASK_CV, Original_TASK_CPI, Original_TASK_SV, Original_TASK_EARLY_START, Original_TASK_EARLY_FINISH, Original_TASK_LATE_START, Original_TASK_LATE_FINISH, Original_TASK_LEVELING_DELAY, Original_TASK_HYPERLINK, Original_TASK_HYPERLINK_ADDRESS, _
                             Original_TASK_HYPERLINK_SUBADDRESS, Original_TASK_TOTAL_SLACK, Original_TASK_FREE_SLACK)
        End Function
    End Class
    
End Namespace
