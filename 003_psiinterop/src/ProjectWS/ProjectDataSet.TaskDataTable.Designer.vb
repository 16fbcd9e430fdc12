Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TaskDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnTASK_UID As Global.System.Data.DataColumn
        
        Private columnTASK_PARENT_UID As Global.System.Data.DataColumn
        
        Private columnTASK_NAME As Global.System.Data.DataColumn
        
        Private columnTASK_ID As Global.System.Data.DataColumn
        
        Private columnTASK_IS_MILESTONE As Global.System.Data.DataColumn
        
        Private columnTASK_IS_SUMMARY As Global.System.Data.DataColumn
        
        Private columnTASK_IS_MARKED As Global.System.Data.DataColumn
        
        Private columnTASK_IGNORES_RES_CAL As Global.System.Data.DataColumn
        
        Private columnTASK_IS_EFFORT_DRIVEN As Global.System.Data.DataColumn
        
        Private columnTASK_IS_CRITICAL As Global.System.Data.DataColumn
        
        Private columnTASK_IS_EXTERNAL As Global.System.Data.DataColumn
        
        Private columnTASK_IS_FROM_FINISH_SUBPROJ As Global.System.Data.DataColumn
        
        Private columnTASK_IS_OVERALLOCATED As Global.System.Data.DataColumn
        
        Private columnTASK_IS_RECURRING As Global.System.Data.DataColumn
        
        Private columnTASK_IS_RECURRING_SUMMARY As Global.System.Data.DataColumn
        
        Private columnTASK_IS_SUBPROJ As Global.System.Data.DataColumn
        
        Private columnTASK_IS_READONLY_SUBPROJ As Global.System.Data.DataColumn
        
        Private columnTASK_LOCKDOWN_BY_MANAGER As Global.System.Data.DataColumn
        
        Private columnTASK_LEVELING_DELAY As Global.System.Data.DataColumn
        
        Private columnTASK_LEVELING_DELAY_FMT As Global.System.Data.DataColumn
        
        Private columnTASK_LEVELING_CAN_SPLIT As Global.System.Data.DataColumn
        
        Private columnTASK_LEVELING_ADJUSTS_ASSN As Global.System.Data.DataColumn
        
        Private columnTASK_DUR_IS_EST As Global.System.Data.DataColumn
        
        Private columnTASK_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_DUR_FMT As Global.System.Data.DataColumn
        
        Private columnTASK_DUR_VAR As Global.System.Data.DataColumn
        
        Private columnTASK_EAC As Global.System.Data.DataColumn
        
        Private columnTASK_VAC As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_REM_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_CONSTRAINT_TYPE As Global.System.Data.DataColumn
        
        Private columnTASK_CONSTRAINT_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_START As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_PRIORITY As Global.System.Data.DataColumn
        
        Private columnTASK_PCT_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_PCT_WORK_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_TYPE As Global.System.Data.DataColumn
        
        Private columnTASK_FIXED_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnTASK_DEADLINE As Global.System.Data.DataColumn
        
        Private columnTASK_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_REG_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_REM_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_REM_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_COST As Global.System.Data.DataColumn
        
        Private columnTASK_OVT_COST As Global.System.Data.DataColumn
        
        Private columnTASK_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_COST As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_OVT_COST As Global.System.Data.DataColumn
        
        Private columnTASK_REM_COST As Global.System.Data.DataColumn
        
        Private columnTASK_REM_OVT_COST As Global.System.Data.DataColumn
        
        Private columnTASK_PHY_PCT_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_EVMETHOD As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINE_LEVEL As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINE_NUM As Global.System.Data.DataColumn
        
        Private columnTASK_CAL_UID As Global.System.Data.DataColumn
        
        Private columnTASK_START_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_START_VAR As Global.System.Data.DataColumn
        
        Private columnTASK_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_FINISH_VAR As Global.System.Data.DataColumn
        
        Private columnTASK_RESUME_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_STOP_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_PRELEVELED_START As Global.System.Data.DataColumn
        
        Private columnTASK_PRELEVELED_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_EARLY_START As Global.System.Data.DataColumn
        
        Private columnTASK_EARLY_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_LATE_START As Global.System.Data.DataColumn
        
        Private columnTASK_LATE_FINISH As Global.System.Data.DataColumn
        
        Private columnTB_START As Global.System.Data.DataColumn
        
        Private columnTB_FINISH As Global.System.Data.DataColumn
        
        Private columnTB_COST As Global.System.Data.DataColumn
        
        Private columnTB_WORK As Global.System.Data.DataColumn
        
        Private columnTB_DUR As Global.System.Data.DataColumn
        
        Private columnTB_DUR_FMT As Global.System.Data.DataColumn
        
        Private columnTASK_BCWS As Global.System.Data.DataColumn
        
        Private columnTASK_BCWP As Global.System.Data.DataColumn
        
        Private columnTASK_ACWP As Global.System.Data.DataColumn
        
        Private columnTASK_FREE_SLACK As Global.System.Data.DataColumn
        
        Private columnTASK_TOTAL_SLACK As Global.System.Data.DataColumn
        
        Private columnTASK_HAS_LINKED_FIELDS As Global.System.Data.DataColumn
        
        Private columnTASK_WBS As Global.System.Data.DataColumn
        
        Private columnAddPosition As Global.System.Data.DataColumn
        
        Private columnAddAfterTaskUID As Global.System.Data.DataColumn
        
        Private columnDurationType As Global.System.Data.DataColumn
        
        Private columnWOBJ_DOC_REF_CNT As Global.System.Data.DataColumn
        
        Private columnWOBJ_ISSUE_REF_CNT As Global.System.Data.DataColumn
        
        Private columnWOBJ_RISK_REF_CNT As Global.System.Data.DataColumn
        
        Private columnWOBJ_OTHER_REF_CNT As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        Private columnMOD_DATE As Global.System.Data.DataColumn
        
        Private columnPROJ_NAME As Global.System.Data.DataColumn
        
        Private columnPROJ_TYPE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_DIGITS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_POSITION As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_SYMBOL As Global.System.Data.DataColumn
        
        Private columnTASK_EXT_PROJ_UID As Global.System.Data.DataColumn
        
        Private columnTASK_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnTASK_IS_NULL As Global.System.Data.DataColumn
        
        Private columnTASK_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_CONTACT As Global.System.Data.DataColumn
        
        Private columnTASK_COST_VAR As Global.System.Data.DataColumn
        
        Private columnTASK_CPI As Global.System.Data.DataColumn
        
        Private columnTASK_CV As Global.System.Data.DataColumn
        
        Private columnTaskCVP As Global.System.Data.DataColumn
        
        Private columnTASK_START_SLACK As Global.System.Data.DataColumn
        
        Private columnTASK_FINISH_SLACK As Global.System.Data.DataColumn
        
        Private columnTASK_HYPERLINK_FRIENDLY_NAME As Global.System.Data.DataColumn
        
        Private columnTASK_HYPERLINK_ADDRESS As Global.System.Data.DataColumn
        
        Private columnTASK_HYPERLINK_SUB_ADDRESS As Global.System.Data.DataColumn
        
        Private columnTASK_IS_ROLLED_UP As Global.System.Data.DataColumn
        
        Private columnTASK_NOTES As Global.System.Data.DataColumn
        
        Private columnTASK_SPI As Global.System.Data.DataColumn
        
        Private columnTASK_SV As Global.System.Data.DataColumn
        
        Private columnTaskSVP As Global.System.Data.DataColumn
        
        Private columnTASK_TCPI As Global.System.Data.DataColumn
        
        Private columnTASK_WORK_VAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
            Me.columnTASK_UID = MyBase.Columns("TASK_UID")
            Me.columnTASK_PARENT_UID = MyBase.Columns("TASK_PARENT_UID")
            Me.columnTASK_NAME = MyBase.Columns("TASK_NAME")
            Me.columnTASK_ID = MyBase.Columns("TASK_ID")
            Me.columnTASK_IS_MILESTONE = MyBase.Columns("TASK_IS_MILESTONE")
            Me.columnTASK_IS_SUMMARY = MyBase.Columns("TASK_IS_SUMMARY")
            Me.columnTASK_IS_MARKED = MyBase.Columns("TASK_IS_MARKED")
            Me.columnTASK_IGNORES_RES_CAL = MyBase.Columns("TASK_IGNORES_RES_CAL")
            Me.columnTASK_IS_EFFORT_DRIVEN = MyBase.Columns("TASK_IS_EFFORT_DRIVEN")
            Me.columnTASK_IS_CRITICAL = MyBase.Columns("TASK_IS_CRITICAL")
            Me.columnTASK_IS_EXTERNAL = MyBase.Columns("TASK_IS_EXTERNAL")
            Me.columnTASK_IS_FROM_FINISH_SUBPROJ = MyBase.Columns("TASK_IS_FROM_FINISH_SUBPROJ")
            Me.columnTASK_IS_OVERALLOCATED = MyBase.Columns("TASK_IS_OVERALLOCATED")
            Me.columnTASK_IS_RECURRING = MyBase.Columns("TASK_IS_RECURRING")
            Me.columnTASK_IS_RECURRING_SUMMARY = MyBase.Columns("TASK_IS_RECURRING_SUMMARY")
            Me.columnTASK_IS_SUBPROJ = MyBase.Columns("TASK_IS_SUBPROJ")
            Me.columnTASK_IS_READONLY_SUBPROJ = MyBase.Columns("TASK_IS_READONLY_SUBPROJ")
            Me.columnTASK_LOCKDOWN_BY_MANAGER = MyBase.Columns("TASK_LOCKDOWN_BY_MANAGER")
            Me.columnTASK_LEVELING_DELAY = MyBase.Columns("TASK_LEVELING_DELAY")
            Me.columnTASK_LEVELING_DELAY_FMT = MyBase.Columns("TASK_LEVELING_DELAY_FMT")
            Me.columnTASK_LEVELING_CAN_SPLIT = MyBase.Columns("TASK_LEVELING_CAN_SPLIT")
            Me.columnTASK_LEVELING_ADJUSTS_ASSN = MyBase.Columns("TASK_LEVELING_ADJUSTS_ASSN")
            Me.columnTASK_DUR_IS_EST = MyBase.Columns("TASK_DUR_IS_EST")
            Me.columnTASK_DUR = MyBase.Columns("TASK_DUR")
            Me.columnTASK_DUR_FMT = MyBase.Columns("TASK_DUR_FMT")
            Me.columnTASK_DUR_VAR = MyBase.Columns("TASK_DUR_VAR")
            Me.columnTASK_EAC = MyBase.Columns("TASK_EAC")
            Me.columnTASK_VAC = MyBase.Columns("TASK_VAC")
            Me.columnTASK_ACT_DUR = MyBase.Columns("TASK_ACT_DUR")
            Me.columnTASK_REM_DUR = MyBase.Columns("TASK_REM_DUR")
            Me.columnTASK_CONSTRAINT_TYPE = MyBase.Columns("TASK_CONSTRAINT_TYPE")
            Me.columnTASK_CONSTRAINT_DATE = MyBase.Columns("TASK_CONSTRAINT_DATE")
            Me.columnTASK_ACT_START = MyBase.Columns("TASK_ACT_START")
            Me.columnTASK_ACT_FINISH = MyBase.Columns("TASK_ACT_FINISH")
            Me.columnTASK_PRIORITY = MyBase.Columns("TASK_PRIORITY")
            Me.columnTASK_PCT_COMP = MyBase.Columns("TASK_PCT_COMP")
            Me.columnTASK_PCT_WORK_COMP = MyBase.Columns("TASK_PCT_WORK_COMP")
            Me.columnTASK_TYPE = MyBase.Columns("TASK_TYPE")
            Me.columnTASK_FIXED_COST_ACCRUAL = MyBase.Columns("TASK_FIXED_COST_ACCRUAL")
            Me.columnTASK_DEADLINE = MyBase.Columns("TASK_DEADLINE")
            Me.columnTASK_WORK = MyBase.Columns("TASK_WORK")
            Me.columnTASK_OVT_WORK = MyBase.Columns("TASK_OVT_WORK")
            Me.columnTASK_REG_WORK = MyBase.Columns("TASK_REG_WORK")
            Me.columnTASK_ACT_WORK = MyBase.Columns("TASK_ACT_WORK")
            Me.columnTASK_ACT_OVT_WORK = MyBase.Columns("TASK_ACT_OVT_WORK")
            Me.columnTASK_REM_WORK = MyBase.Columns("TASK_REM_WORK")
            Me.columnTASK_REM_OVT_WORK = MyBase.Columns("TASK_REM_OVT_WORK")
            Me.columnTASK_COST = MyBase.Columns("TASK_COST")
            Me.columnTASK_OVT_COST = MyBase.Columns("TASK_OVT_COST")
            Me.columnTASK_FIXED_COST = MyBase.Columns("TASK_FIXED_COST")
            Me.columnTASK_ACT_COST = MyBase.Columns("TASK_ACT_COST")
            Me.columnTASK_ACT_OVT_COST = MyBase.Columns("TASK_ACT_OVT_COST")
            Me.columnTASK_REM_COST = MyBase.Columns("TASK_REM_COST")
            Me.columnTASK_REM_OVT_COST = MyBase.Columns("TASK_REM_OVT_COST")
            Me.columnTASK_PHY_PCT_COMP = MyBase.Columns("TASK_PHY_PCT_COMP")
            Me.columnTASK_EVMETHOD = MyBase.Columns("TASK_EVMETHOD")
            Me.columnTASK_OUTLINE_LEVEL = MyBase.Columns("TASK_OUTLINE_LEVEL")
            Me.columnTASK_OUTLINE_NUM = MyBase.Columns("TASK_OUTLINE_NUM")
            Me.columnTASK_CAL_UID = MyBase.Columns("TASK_CAL_UID")
            Me.columnTASK_START_DATE = MyBase.Columns("TASK_START_DATE")
            Me.columnTASK_START_VAR = MyBase.Columns("TASK_START_VAR")
            Me.columnTASK_FINISH_DATE = MyBase.Columns("TASK_FINISH_DATE")
            Me.columnTASK_FINISH_VAR = MyBase.Columns("TASK_FINISH_VAR")
            Me.columnTASK_RESUME_DATE = MyBase.Columns("TASK_RESUME_DATE")
            Me.columnTASK_STOP_DATE = MyBase.Columns("TASK_STOP_DATE")
            Me.columnTASK_PRELEVELED_START = MyBase.Columns("TASK_PRELEVELED_START")
            Me.columnTASK_PRELEVELED_FINISH = MyBase.Columns("TASK_PRELEVELED_FINISH")
            Me.columnTASK_EARLY_START = MyBase.Columns("TASK_EARLY_START")
            Me.columnTASK_EARLY_FINISH = MyBase.Columns("TASK_EARLY_FINISH")
            Me.columnTASK_LATE_START = MyBase.Columns("TASK_LATE_START")
            Me.columnTASK_LATE_FINISH = MyBase.Columns("TASK_LATE_FINISH")
            Me.columnTB_START = MyBase.Columns("TB_START")
            Me.columnTB_FINISH = MyBase.Columns("TB_FINISH")
            Me.columnTB_COST = MyBase.Columns("TB_COST")
            Me.columnTB_WORK = MyBase.Columns("TB_WORK")
            Me.columnTB_DUR = MyBase.Columns("TB_DUR")
            Me.columnTB_DUR_FMT = MyBase.Columns("TB_DUR_FMT")
            Me.columnTASK_BCWS = MyBase.Columns("TASK_BCWS")
            Me.columnTASK_BCWP = MyBase.Columns("TASK_BCWP")
            Me.columnTASK_ACWP = MyBase.Columns("TASK_ACWP")
            Me.columnTASK_FREE_SLACK = MyBase.Columns("TASK_FREE_SLACK")
            Me.columnTASK_TOTAL_SLACK = MyBase.Columns("TASK_TOTAL_SLACK")
            Me.columnTASK_HAS_LINKED_FIELDS = MyBase.Columns("TASK_HAS_LINKED_FIELDS")
            Me.columnTASK_WBS = MyBase.Columns("TASK_WBS")
            Me.columnAddPosition = MyBase.Columns("AddPosition")
            Me.columnAddAfterTaskUID = MyBase.Columns("AddAfterTaskUID")
            Me.columnDurationType = MyBase.Columns("DurationType")
            Me.columnWOBJ_DOC_REF_CNT = MyBase.Columns("WOBJ_DOC_REF_CNT")
            Me.columnWOBJ_ISSUE_REF_CNT = MyBase.Columns("WOBJ_ISSUE_REF_CNT")
            Me.columnWOBJ_RISK_REF_CNT = MyBase.Columns("WOBJ_RISK_REF_CNT")
            Me.columnWOBJ_OTHER_REF_CNT = MyBase.Columns("WOBJ_OTHER_REF_CNT")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
            Me.columnMOD_DATE = MyBase.Columns("MOD_DATE")
            Me.columnPROJ_NAME = MyBase.Columns("PROJ_NAME")
            Me.columnPROJ_TYPE = MyBase.Columns("PROJ_TYPE")
            Me.columnPROJ_OPT_CURRENCY_DIGITS = MyBase.Columns("PROJ_OPT_CURRENCY_DIGITS")
            Me.columnPROJ_OPT_CURRENCY_POSITION = MyBase.Columns("PROJ_OPT_CURRENCY_POSITION")
            Me.columnPROJ_OPT_CURRENCY_SYMBOL = MyBase.Columns("PROJ_OPT_CURRENCY_SYMBOL")
            Me.columnTASK_EXT_PROJ_UID = MyBase.Columns("TASK_EXT_PROJ_UID")
            Me.columnTASK_BUDGET_COST = MyBase.Columns("TASK_BUDGET_COST")
            Me.columnTASK_IS_NULL = MyBase.Columns("TASK_IS_NULL")
            Me.columnTASK_BUDGET_WORK = MyBase.Columns("TASK_BUDGET_WORK")
            Me.columnTASK_CONTACT = MyBase.Columns("TASK_CONTACT")
            Me.columnTASK_COST_VAR = MyBase.Columns("TASK_COST_VAR")
            Me.columnTASK_CPI = MyBase.Columns("TASK_CPI")
            Me.columnTASK_CV = MyBase.Columns("TASK_CV")
            Me.columnTaskCVP = MyBase.Columns("TaskCVP")
            Me.columnTASK_START_SLACK = MyBase.Columns("TASK_START_SLACK")
            Me.columnTASK_FINISH_SLACK = MyBase.Columns("TASK_FINISH_SLACK")
            Me.columnTASK_HYPERLINK_FRIENDLY_NAME = MyBase.Columns("TASK_HYPERLINK_FRIENDLY_NAME")
            Me.columnTASK_HYPERLINK_ADDRESS = MyBase.Columns("TASK_HYPERLINK_ADDRESS")
            Me.columnTASK_HYPERLINK_SUB_ADDRESS = MyBase.Columns("TASK_HYPERLINK_SUB_ADDRESS")
            Me.columnTASK_IS_ROLLED_UP = MyBase.Columns("TASK_IS_ROLLED_UP")
            Me.columnTASK_NOTES = MyBase.Columns("TASK_NOTES")
            Me.columnTASK_SPI = MyBase.Columns("TASK_SPI")
            Me.columnTASK_SV = MyBase.Columns("TASK_SV")
            Me.columnTaskSVP = MyBase.Columns("TaskSVP")
            Me.columnTASK_TCPI = MyBase.Columns("TASK_TCPI")
            Me.columnTASK_WORK_VAR = MyBase.Columns("TASK_WORK_VAR")
        End Sub
        
    End Class
    
End Class
End Namespace
