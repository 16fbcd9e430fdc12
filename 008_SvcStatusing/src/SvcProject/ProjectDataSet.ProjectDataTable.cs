namespace SvcProject {
    
    
    public partial class ProjectDataSet : System.Data.DataSet {
        
        public partial class ProjectDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            
            private System.Data.DataColumn columnPROJ_UID;
            
            private System.Data.DataColumn columnPROJ_NAME;
            
            private System.Data.DataColumn columnPROJ_TYPE;
            
            private System.Data.DataColumn columnPROJ_PROP_AUTHOR;
            
            private System.Data.DataColumn columnCAL_UID;
            
            private System.Data.DataColumn columnCAL_NAME;
            
            private System.Data.DataColumn columnPROJ_PROP_CATEGORY;
            
            private System.Data.DataColumn columnPROJ_PROP_COMPANY;
            
            private System.Data.DataColumn columnPROJ_PROP_KEYWORDS;
            
            private System.Data.DataColumn columnPROJ_PROP_MANAGER;
            
            private System.Data.DataColumn columnPROJ_PROP_SUBJECT;
            
            private System.Data.DataColumn columnPROJ_PROP_TITLE;
            
            private System.Data.DataColumn columnPROJ_OPT_CALC_ACT_COSTS;
            
            private System.Data.DataColumn columnPROJ_OPT_CRITICAL_SLACK_LIMIT;
            
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_CODE;
            
            private System.Data.DataColumn columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN;
            
            private System.Data.DataColumn columnPROJ_INFO_CURRENT_DATE;
            
            private System.Data.DataColumn columnPROJ_OPT_DEF_FINISH_TIME;
            
            private System.Data.DataColumn columnPROJ_OPT_DEF_FIX_COST_ACCRUAL;
            
            private System.Data.DataColumn columnPROJ_OPT_DEF_OVT_RATE;
            
            private System.Data.DataColumn columnPROJ_OPT_DEF_STD_RATE;
            
            private System.Data.DataColumn columnPROJ_OPT_DEF_START_TIME;
            
            private System.Data.DataColumn columnPROJ_OPT_DEF_TASK_TYPE;
            
            private System.Data.DataColumn columnWPROJ_TRACKING_METHOD;
            
            private System.Data.DataColumn columnPROJ_OPT_DUR_ENTRY_FMT;
            
            private System.Data.DataColumn columnPROJ_INFO_FINISH_DATE;
            
            private System.Data.DataColumn columnPROJ_OPT_HONOR_CONSTRAINTS;
            
            private System.Data.DataColumn columnPROJ_OPT_MULT_CRITICAL_PATHS;
            
            private System.Data.DataColumn columnPROJ_INFO_SCHED_FROM;
            
            private System.Data.DataColumn columnPROJ_OPT_SPLIT_IN_PROGRESS;
            
            private System.Data.DataColumn columnPROJ_OPT_SPREAD_ACT_COSTS;
            
            private System.Data.DataColumn columnPROJ_OPT_SPREAD_PCT_COMP;
            
            private System.Data.DataColumn columnPROJ_INFO_START_DATE;
            
            private System.Data.DataColumn columnPROJ_INFO_STATUS_DATE;
            
            private System.Data.DataColumn columnPROJ_OPT_TASK_UPDATES_RES;
            
            private System.Data.DataColumn columnPROJ_OPT_WORK_ENTRY_FMT;
            
            private System.Data.DataColumn columnPROJ_OPT_NEW_TASK_EST;
            
            private System.Data.DataColumn columnPROJ_PROTECTED_ACTUALS_SYNCH;
            
            private System.Data.DataColumn columnProjectOptionDefaultOvertimeRateFormat;
            
            private System.Data.DataColumn columnProjectOptionDefaultStandardRateFormat;
            
            private System.Data.DataColumn columnPROJ_OPT_FY_START_MONTH;
            
            private System.Data.DataColumn columnPROJ_OPT_FY_USE_START_YR;
            
            private System.Data.DataColumn columnPROJ_OPT_MINUTES_PER_DAY;
            
            private System.Data.DataColumn columnPROJ_OPT_MINUTES_PER_WEEK;
            
            private System.Data.DataColumn columnPROJ_OPT_DAYS_PER_MONTH;
            
            private System.Data.DataColumn columnPROJ_OPT_MOVE_ACTUAL_IF_LATER;
            
            private System.Data.DataColumn columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS;
            
            private System.Data.DataColumn columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER;
            
            private System.Data.DataColumn columnPROJ_OPT_MOVE_REMAINING_TO_STATUS;
            
            private System.Data.DataColumn columnPROJ_OPT_SHOW_EST_DUR;
            
            private System.Data.DataColumn columnPROJ_OPT_WEEK_START_DAY;
            
            private System.Data.DataColumn columnWPROJ_ISSUE_LIST_NAME;
            
            private System.Data.DataColumn columnWPROJ_RISK_LIST_NAME;
            
            private System.Data.DataColumn columnWPROJ_STS_SUBWEB_NAME;
            
            private System.Data.DataColumn columnWSTS_SERVER_UID;
            
            private System.Data.DataColumn columnProjectOwnerID;
            
            private System.Data.DataColumn columnPROJ_CHECKOUTBY;
            
            private System.Data.DataColumn columnPROJ_CHECKOUTDATE;
            
            private System.Data.DataColumn columnPROJ_SESSION_UID;
            
            private System.Data.DataColumn columnPROJ_SESSION_DESCRIPTION;
            
            private System.Data.DataColumn columnPROJ_STALE_FLAGS;
            
            private System.Data.DataColumn columnWPROJ_DESCRIPTION;
            
            private System.Data.DataColumn columnWPROJ_LAST_PUB;
            
            private System.Data.DataColumn columnPROJ_LAST_SAVED;
            
            private System.Data.DataColumn columnPROJ_SUMMARY_TASK_UID;
            
            private System.Data.DataColumn columnCREATED_DATE;
            
            private System.Data.DataColumn columnENTERPRISE_PROJECT_TYPE_UID;
            
            private System.Data.DataColumn columnENTERPRISE_PROJECT_TYPE_NAME;
            
            private System.Data.DataColumn columnWORKFLOW_INSTANCE_UID;
            
            private System.Data.DataColumn columnPHASE_UID;
            
            private System.Data.DataColumn columnPHASE_NAME;
            
            private System.Data.DataColumn columnSTAGE_UID;
            
            private System.Data.DataColumn columnSTAGE_NAME;
            
            private System.Data.DataColumn columnSKIP_TO_STAGE_UID;
            
            private System.Data.DataColumn columnOPTIMIZER_SOLUTION_UID;
            
            private System.Data.DataColumn columnPLANNER_SOLUTION_UID;
            
            private System.Data.DataColumn columnOPTIMIZER_DECISION;
            
            private System.Data.DataColumn columnPLANNER_DECISION;
            
            private System.Data.DataColumn columnPLANNER_START_DATE;
            
            private System.Data.DataColumn columnPLANNER_END_DATE;
            
            private System.Data.DataColumn columnOPTIMIZER_FORCE_ALIAS_LT_VALUE_UID;
            
            private System.Data.DataColumn columnPLANNER_FORCE_ALIAS_LT_VALUE_UID;
            
            private System.Data.DataColumn columnPROJ_NEW_TASKS_ARE_MANUAL;
            
            private System.Data.DataColumn columnPROJ_WINPROJ_VERSION_NUMBER;
            
            private System.Data.DataColumn columnIDEA_WEB_UID;
            
            private System.Data.DataColumn columnIDEA_LIST_UID;
            
            private System.Data.DataColumn columnIDEA_ITEM_ID;
            
            private System.Data.DataColumn columnPROJ_IS_TASK_LIST;
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnPROJ_UID = base.Columns["PROJ_UID"];
                this.columnPROJ_NAME = base.Columns["PROJ_NAME"];
                this.columnPROJ_TYPE = base.Columns["PROJ_TYPE"];
                this.columnPROJ_PROP_AUTHOR = base.Columns["PROJ_PROP_AUTHOR"];
                this.columnCAL_UID = base.Columns["CAL_UID"];
                this.columnCAL_NAME = base.Columns["CAL_NAME"];
                this.columnPROJ_PROP_CATEGORY = base.Columns["PROJ_PROP_CATEGORY"];
                this.columnPROJ_PROP_COMPANY = base.Columns["PROJ_PROP_COMPANY"];
                this.columnPROJ_PROP_KEYWORDS = base.Columns["PROJ_PROP_KEYWORDS"];
                this.columnPROJ_PROP_MANAGER = base.Columns["PROJ_PROP_MANAGER"];
                this.columnPROJ_PROP_SUBJECT = base.Columns["PROJ_PROP_SUBJECT"];
                this.columnPROJ_PROP_TITLE = base.Columns["PROJ_PROP_TITLE"];
                this.columnPROJ_OPT_CALC_ACT_COSTS = base.Columns["PROJ_OPT_CALC_ACT_COSTS"];
                this.columnPROJ_OPT_CRITICAL_SLACK_LIMIT = base.Columns["PROJ_OPT_CRITICAL_SLACK_LIMIT"];
                this.columnPROJ_OPT_CURRENCY_DIGITS = base.Columns["PROJ_OPT_CURRENCY_DIGITS"];
                this.columnPROJ_OPT_CURRENCY_POSITION = base.Columns["PROJ_OPT_CURRENCY_POSITION"];
                this.columnPROJ_OPT_CURRENCY_SYMBOL = base.Columns["PROJ_OPT_CURRENCY_SYMBOL"];
                this.columnPROJ_OPT_CURRENCY_CODE = base.Columns["PROJ_OPT_CURRENCY_CODE"];
                this.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN = base.Columns["PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN"];
                this.columnPROJ_INFO_CURRENT_DATE = base.Columns["PROJ_INFO_CURRENT_DATE"];
                this.columnPROJ_OPT_DEF_FINISH_TIME = base.Columns["PROJ_OPT_DEF_FINISH_TIME"];
                this.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL = base.Columns["PROJ_OPT_DEF_FIX_COST_ACCRUAL"];
                this.columnPROJ_OPT_DEF_OVT_RATE = base.Columns["PROJ_OPT_DEF_OVT_RATE"];
                this.columnPROJ_OPT_DEF_STD_RATE = base.Columns["PROJ_OPT_DEF_STD_RATE"];
                this.columnPROJ_OPT_DEF_START_TIME = base.Columns["PROJ_OPT_DEF_START_TIME"];
                this.columnPROJ_OPT_DEF_TASK_TYPE = base.Columns["PROJ_OPT_DEF_TASK_TYPE"];
                this.columnWPROJ_TRACKING_METHOD = base.Columns["WPROJ_TRACKING_METHOD"];
                this.columnPROJ_OPT_DUR_ENTRY_FMT = base.Columns["PROJ_OPT_DUR_ENTRY_FMT"];
                this.columnPROJ_INFO_FINISH_DATE = base.Columns["PROJ_INFO_FINISH_DATE"];
                this.columnPROJ_OPT_HONOR_CONSTRAINTS = base.Columns["PROJ_OPT_HONOR_CONSTRAINTS"];
                this.columnPROJ_OPT_MULT_CRITICAL_PATHS = base.Columns["PROJ_OPT_MULT_CRITICAL_PATHS"];
                this.columnPROJ_INFO_SCHED_FROM = base.Columns["PROJ_INFO_SCHED_FROM"];
                this.columnPROJ_OPT_SPLIT_IN_PROGRESS = base.Columns["PROJ_OPT_SPLIT_IN_PROGRESS"];
                this.columnPROJ_OPT_SPREAD_ACT_COSTS = base.Columns["PROJ_OPT_SPREAD_ACT_COSTS"];
                this.columnPROJ_OPT_SPREAD_PCT_COMP = base.Columns["PROJ_OPT_SPREAD_PCT_COMP"];
                this.columnPROJ_INFO_START_DATE = base.Columns["PROJ_INFO_START_DATE"];
                this.columnPROJ_INFO_STATUS_DATE = base.Columns["PROJ_INFO_STATUS_DATE"];
                this.columnPROJ_OPT_TASK_UPDATES_RES = base.Columns["PROJ_OPT_TASK_UPDATES_RES"];
                this.columnPROJ_OPT_WORK_ENTRY_FMT = base.Columns["PROJ_OPT_WORK_ENTRY_FMT"];
                this.columnPROJ_OPT_NEW_TASK_EST = base.Columns["PROJ_OPT_NEW_TASK_EST"];
                this.columnPROJ_PROTECTED_ACTUALS_SYNCH = base.Columns["PROJ_PROTECTED_ACTUALS_SYNCH"];
                this.columnProjectOptionDefaultOvertimeRateFormat = base.Columns["ProjectOptionDefaultOvertimeRateFormat"];
                this.columnProjectOptionDefaultStandardRateFormat = base.Columns["ProjectOptionDefaultStandardRateFormat"];
                this.columnPROJ_OPT_FY_START_MONTH = base.Columns["PROJ_OPT_FY_START_MONTH"];
                this.columnPROJ_OPT_FY_USE_START_YR = base.Columns["PROJ_OPT_FY_USE_START_YR"];
                this.columnPROJ_OPT_MINUTES_PER_DAY = base.Columns["PROJ_OPT_MINUTES_PER_DAY"];
                this.columnPROJ_OPT_MINUTES_PER_WEEK = base.Columns["PROJ_OPT_MINUTES_PER_WEEK"];
                this.columnPROJ_OPT_DAYS_PER_MONTH = base.Columns["PROJ_OPT_DAYS_PER_MONTH"];
                this.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER = base.Columns["PROJ_OPT_MOVE_ACTUAL_IF_LATER"];
                this.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS = base.Columns["PROJ_OPT_MOVE_ACTUAL_TO_STATUS"];
                this.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER = base.Columns["PROJ_OPT_MOVE_REMAINING_IF_EARLIER"];
                this.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS = base.Columns["PROJ_OPT_MOVE_REMAINING_TO_STATUS"];
                this.columnPROJ_OPT_SHOW_EST_DUR = base.Columns["PROJ_OPT_SHOW_EST_DUR"];
                this.columnPROJ_OPT_WEEK_START_DAY = base.Columns["PROJ_OPT_WEEK_START_DAY"];
                this.columnWPROJ_ISSUE_LIST_NAME = base.Columns["WPROJ_ISSUE_LIST_NAME"];
                this.columnWPROJ_RISK_LIST_NAME = base.Columns["WPROJ_RISK_LIST_NAME"];
                this.columnWPROJ_STS_SUBWEB_NAME = base.Columns["WPROJ_STS_SUBWEB_NAME"];
                this.columnWSTS_SERVER_UID = base.Columns["WSTS_SERVER_UID"];
                this.columnProjectOwnerID = base.Columns["ProjectOwnerID"];
                this.columnPROJ_CHECKOUTBY = base.Columns["PROJ_CHECKOUTBY"];
                this.columnPROJ_CHECKOUTDATE = base.Columns["PROJ_CHECKOUTDATE"];
                this.columnPROJ_SESSION_UID = base.Columns["PROJ_SESSION_UID"];
                this.columnPROJ_SESSION_DESCRIPTION = base.Columns["PROJ_SESSION_DESCRIPTION"];
                this.columnPROJ_STALE_FLAGS = base.Columns["PROJ_STALE_FLAGS"];
                this.columnWPROJ_DESCRIPTION = base.Columns["WPROJ_DESCRIPTION"];
                this.columnWPROJ_LAST_PUB = base.Columns["WPROJ_LAST_PUB"];
                this.columnPROJ_LAST_SAVED = base.Columns["PROJ_LAST_SAVED"];
                this.columnPROJ_SUMMARY_TASK_UID = base.Columns["PROJ_SUMMARY_TASK_UID"];
                this.columnCREATED_DATE = base.Columns["CREATED_DATE"];
                this.columnENTERPRISE_PROJECT_TYPE_UID = base.Columns["ENTERPRISE_PROJECT_TYPE_UID"];
                this.columnENTERPRISE_PROJECT_TYPE_NAME = base.Columns["ENTERPRISE_PROJECT_TYPE_NAME"];
                this.columnWORKFLOW_INSTANCE_UID = base.Columns["WORKFLOW_INSTANCE_UID"];
                this.columnPHASE_UID = base.Columns["PHASE_UID"];
                this.columnPHASE_NAME = base.Columns["PHASE_NAME"];
                this.columnSTAGE_UID = base.Columns["STAGE_UID"];
                this.columnSTAGE_NAME = base.Columns["STAGE_NAME"];
                this.columnSKIP_TO_STAGE_UID = base.Columns["SKIP_TO_STAGE_UID"];
                this.columnOPTIMIZER_SOLUTION_UID = base.Columns["OPTIMIZER_SOLUTION_UID"];
                this.columnPLANNER_SOLUTION_UID = base.Columns["PLANNER_SOLUTION_UID"];
                this.columnOPTIMIZER_DECISION = base.Columns["OPTIMIZER_DECISION"];
                this.columnPLANNER_DECISION = base.Columns["PLANNER_DECISION"];
                this.columnPLANNER_START_DATE = base.Columns["PLANNER_START_DATE"];
                this.columnPLANNER_END_DATE = base.Columns["PLANNER_END_DATE"];
                this.columnOPTIMIZER_FORCE_ALIAS_LT_VALUE_UID = base.Columns["OPTIMIZER_FORCE_ALIAS_LT_VALUE_UID"];
                this.columnPLANNER_FORCE_ALIAS_LT_VALUE_UID = base.Columns["PLANNER_FORCE_ALIAS_LT_VALUE_UID"];
                this.columnPROJ_NEW_TASKS_ARE_MANUAL = base.Columns["PROJ_NEW_TASKS_ARE_MANUAL"];
                this.columnPROJ_WINPROJ_VERSION_NUMBER = base.Columns["PROJ_WINPROJ_VERSION_NUMBER"];
                this.columnIDEA_WEB_UID = base.Columns["IDEA_WEB_UID"];
                this.columnIDEA_LIST_UID = base.Columns["IDEA_LIST_UID"];
                this.columnIDEA_ITEM_ID = base.Columns["IDEA_ITEM_ID"];
                this.columnPROJ_IS_TASK_LIST = base.Columns["PROJ_IS_TASK_LIST"];
            }
        }
    }
}
