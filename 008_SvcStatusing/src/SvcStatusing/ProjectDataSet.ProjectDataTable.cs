namespace SvcStatusing {
    using System;

    public partial class ProjectDataSet : System.Data.DataSet {
        public partial class ProjectDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnPROJ_UID = new System.Data.DataColumn("PROJ_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_UID);
                this.columnPROJ_NAME = new System.Data.DataColumn("PROJ_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_NAME);
                this.columnPROJ_TYPE = new System.Data.DataColumn("PROJ_TYPE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_TYPE);
                this.columnPROJ_PROP_AUTHOR = new System.Data.DataColumn("PROJ_PROP_AUTHOR", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROP_AUTHOR);
                this.columnCAL_UID = new System.Data.DataColumn("CAL_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnCAL_UID);
                this.columnCAL_NAME = new System.Data.DataColumn("CAL_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnCAL_NAME);
                this.columnPROJ_PROP_CATEGORY = new System.Data.DataColumn("PROJ_PROP_CATEGORY", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROP_CATEGORY);
                this.columnPROJ_PROP_COMPANY = new System.Data.DataColumn("PROJ_PROP_COMPANY", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROP_COMPANY);
                this.columnPROJ_PROP_KEYWORDS = new System.Data.DataColumn("PROJ_PROP_KEYWORDS", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROP_KEYWORDS);
                this.columnPROJ_PROP_MANAGER = new System.Data.DataColumn("PROJ_PROP_MANAGER", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROP_MANAGER);
                this.columnPROJ_PROP_SUBJECT = new System.Data.DataColumn("PROJ_PROP_SUBJECT", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROP_SUBJECT);
                this.columnPROJ_PROP_TITLE = new System.Data.DataColumn("PROJ_PROP_TITLE", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROP_TITLE);
                this.columnPROJ_OPT_CALC_ACT_COSTS = new System.Data.DataColumn("PROJ_OPT_CALC_ACT_COSTS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CALC_ACT_COSTS);
                this.columnPROJ_OPT_CRITICAL_SLACK_LIMIT = new System.Data.DataColumn("PROJ_OPT_CRITICAL_SLACK_LIMIT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CRITICAL_SLACK_LIMIT);
                this.columnPROJ_OPT_CURRENCY_DIGITS = new System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_DIGITS);
                this.columnPROJ_OPT_CURRENCY_POSITION = new System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_POSITION);
                this.columnPROJ_OPT_CURRENCY_SYMBOL = new System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_SYMBOL);
                this.columnPROJ_OPT_CURRENCY_CODE = new System.Data.DataColumn("PROJ_OPT_CURRENCY_CODE", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_CODE);
                this.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN = new System.Data.DataColumn("PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN);
                this.columnPROJ_INFO_CURRENT_DATE = new System.Data.DataColumn("PROJ_INFO_CURRENT_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_INFO_CURRENT_DATE);
                this.columnPROJ_OPT_DEF_FINISH_TIME = new System.Data.DataColumn("PROJ_OPT_DEF_FINISH_TIME", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DEF_FINISH_TIME);
                this.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL = new System.Data.DataColumn("PROJ_OPT_DEF_FIX_COST_ACCRUAL", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL);
                this.columnPROJ_OPT_DEF_OVT_RATE = new System.Data.DataColumn("PROJ_OPT_DEF_OVT_RATE", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DEF_OVT_RATE);
                this.columnPROJ_OPT_DEF_STD_RATE = new System.Data.DataColumn("PROJ_OPT_DEF_STD_RATE", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DEF_STD_RATE);
                this.columnPROJ_OPT_DEF_START_TIME = new System.Data.DataColumn("PROJ_OPT_DEF_START_TIME", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DEF_START_TIME);
                this.columnPROJ_OPT_DEF_TASK_TYPE = new System.Data.DataColumn("PROJ_OPT_DEF_TASK_TYPE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DEF_TASK_TYPE);
                this.columnWPROJ_TRACKING_METHOD = new System.Data.DataColumn("WPROJ_TRACKING_METHOD", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPROJ_TRACKING_METHOD);
                this.columnPROJ_OPT_DUR_ENTRY_FMT = new System.Data.DataColumn("PROJ_OPT_DUR_ENTRY_FMT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DUR_ENTRY_FMT);
                this.columnPROJ_INFO_FINISH_DATE = new System.Data.DataColumn("PROJ_INFO_FINISH_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_INFO_FINISH_DATE);
                this.columnPROJ_OPT_HONOR_CONSTRAINTS = new System.Data.DataColumn("PROJ_OPT_HONOR_CONSTRAINTS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_HONOR_CONSTRAINTS);
                this.columnPROJ_OPT_MULT_CRITICAL_PATHS = new System.Data.DataColumn("PROJ_OPT_MULT_CRITICAL_PATHS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_MULT_CRITICAL_PATHS);
                this.columnPROJ_INFO_SCHED_FROM = new System.Data.DataColumn("PROJ_INFO_SCHED_FROM", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_INFO_SCHED_FROM);
                this.columnPROJ_OPT_SPLIT_IN_PROGRESS = new System.Data.DataColumn("PROJ_OPT_SPLIT_IN_PROGRESS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_SPLIT_IN_PROGRESS);
                this.columnPROJ_OPT_SPREAD_ACT_COSTS = new System.Data.DataColumn("PROJ_OPT_SPREAD_ACT_COSTS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_SPREAD_ACT_COSTS);
                this.columnPROJ_OPT_SPREAD_PCT_COMP = new System.Data.DataColumn("PROJ_OPT_SPREAD_PCT_COMP", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_SPREAD_PCT_COMP);
                this.columnPROJ_INFO_START_DATE = new System.Data.DataColumn("PROJ_INFO_START_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_INFO_START_DATE);
                this.columnPROJ_INFO_STATUS_DATE = new System.Data.DataColumn("PROJ_INFO_STATUS_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_INFO_STATUS_DATE);
                this.columnPROJ_OPT_TASK_UPDATES_RES = new System.Data.DataColumn("PROJ_OPT_TASK_UPDATES_RES", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_TASK_UPDATES_RES);
                this.columnPROJ_OPT_WORK_ENTRY_FMT = new System.Data.DataColumn("PROJ_OPT_WORK_ENTRY_FMT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_WORK_ENTRY_FMT);
                this.columnPROJ_OPT_NEW_TASK_EST = new System.Data.DataColumn("PROJ_OPT_NEW_TASK_EST", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_NEW_TASK_EST);
                this.columnPROJ_PROTECTED_ACTUALS_SYNCH = new System.Data.DataColumn("PROJ_PROTECTED_ACTUALS_SYNCH", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_PROTECTED_ACTUALS_SYNCH);
                this.columnProjectOptionDefaultOvertimeRateFormat = new System.Data.DataColumn("ProjectOptionDefaultOvertimeRateFormat", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnProjectOptionDefaultOvertimeRateFormat);
                this.columnProjectOptionDefaultStandardRateFormat = new System.Data.DataColumn("ProjectOptionDefaultStandardRateFormat", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnProjectOptionDefaultStandardRateFormat);
                this.columnPROJ_OPT_FY_START_MONTH = new System.Data.DataColumn("PROJ_OPT_FY_START_MONTH", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_FY_START_MONTH);
                this.columnPROJ_OPT_FY_USE_START_YR = new System.Data.DataColumn("PROJ_OPT_FY_USE_START_YR", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_FY_USE_START_YR);
                this.columnPROJ_OPT_MINUTES_PER_DAY = new System.Data.DataColumn("PROJ_OPT_MINUTES_PER_DAY", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_MINUTES_PER_DAY);
                this.columnPROJ_OPT_MINUTES_PER_WEEK = new System.Data.DataColumn("PROJ_OPT_MINUTES_PER_WEEK", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_MINUTES_PER_WEEK);
                this.columnPROJ_OPT_DAYS_PER_MONTH = new System.Data.DataColumn("PROJ_OPT_DAYS_PER_MONTH", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_DAYS_PER_MONTH);
                this.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER = new System.Data.DataColumn("PROJ_OPT_MOVE_ACTUAL_IF_LATER", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER);
                this.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS = new System.Data.DataColumn("PROJ_OPT_MOVE_ACTUAL_TO_STATUS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS);
                this.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER = new System.Data.DataColumn("PROJ_OPT_MOVE_REMAINING_IF_EARLIER", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER);
                this.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS = new System.Data.DataColumn("PROJ_OPT_MOVE_REMAINING_TO_STATUS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS);
                this.columnPROJ_OPT_SHOW_EST_DUR = new System.Data.DataColumn("PROJ_OPT_SHOW_EST_DUR", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_SHOW_EST_DUR);
                this.columnPROJ_OPT_WEEK_START_DAY = new System.Data.DataColumn("PROJ_OPT_WEEK_START_DAY", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_WEEK_START_DAY);
                this.columnWPROJ_ISSUE_LIST_NAME = new System.Data.DataColumn("WPROJ_ISSUE_LIST_NAME", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPROJ_ISSUE_LIST_NAME);
                this.columnWPROJ_RISK_LIST_NAME = new System.Data.DataColumn("WPROJ_RISK_LIST_NAME", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPROJ_RISK_LIST_NAME);
                this.columnWPROJ_STS_SUBWEB_NAME = new System.Data.DataColumn("WPROJ_STS_SUBWEB_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPROJ_STS_SUBWEB_NAME);
                this.columnWSTS_SERVER_UID = new System.Data.DataColumn("WSTS_SERVER_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSTS_SERVER_UID);
                this.columnProjectOwnerID = new System.Data.DataColumn("ProjectOwnerID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnProjectOwnerID);
                this.columnPROJ_CHECKOUTBY = new System.Data.DataColumn("PROJ_CHECKOUTBY", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_CHECKOUTBY);
                this.columnPROJ_CHECKOUTDATE = new System.Data.DataColumn("PROJ_CHECKOUTDATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_CHECKOUTDATE);
                this.columnPROJ_SESSION_UID = new System.Data.DataColumn("PROJ_SESSION_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_SESSION_UID);
                this.columnPROJ_SESSION_DESCRIPTION = new System.Data.DataColumn("PROJ_SESSION_DESCRIPTION", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_SESSION_DESCRIPTION);
                this.columnPROJ_STALE_FLAGS = new System.Data.DataColumn("PROJ_STALE_FLAGS", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_STALE_FLAGS);
                this.columnWPROJ_DESCRIPTION = new System.Data.DataColumn("WPROJ_DESCRIPTION", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPROJ_DESCRIPTION);
                this.columnWPROJ_LAST_PUB = new System.Data.DataColumn("WPROJ_LAST_PUB", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPROJ_LAST_PUB);
                this.columnPROJ_LAST_SAVED = new System.Data.DataColumn("PROJ_LAST_SAVED", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_LAST_SAVED);
                this.columnPROJ_SUMMARY_TASK_UID = new System.Data.DataColumn("PROJ_SUMMARY_TASK_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_SUMMARY_TASK_UID);
                this.columnCREATED_DATE = new System.Data.DataColumn("CREATED_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnCREATED_DATE);
                this.columnENTERPRISE_PROJECT_TYPE_UID = new System.Data.DataColumn("ENTERPRISE_PROJECT_TYPE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnENTERPRISE_PROJECT_TYPE_UID);
                this.columnENTERPRISE_PROJECT_TYPE_NAME = new System.Data.DataColumn("ENTERPRISE_PROJECT_TYPE_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnENTERPRISE_PROJECT_TYPE_NAME);
                this.columnWORKFLOW_INSTANCE_UID = new System.Data.DataColumn("WORKFLOW_INSTANCE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWORKFLOW_INSTANCE_UID);
                this.columnPHASE_UID = new System.Data.DataColumn("PHASE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPHASE_UID);
                this.columnPHASE_NAME = new System.Data.DataColumn("PHASE_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPHASE_NAME);
                this.columnSTAGE_UID = new System.Data.DataColumn("STAGE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnSTAGE_UID);
                this.columnSTAGE_NAME = new System.Data.DataColumn("STAGE_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnSTAGE_NAME);
                this.columnSKIP_TO_STAGE_UID = new System.Data.DataColumn("SKIP_TO_STAGE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnSKIP_TO_STAGE_UID);
                this.columnOPTIMIZER_SOLUTION_UID = new System.Data.DataColumn("OPTIMIZER_SOLUTION_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnOPTIMIZER_SOLUTION_UID);
                this.columnPLANNER_SOLUTION_UID = new System.Data.DataColumn("PLANNER_SOLUTION_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPLANNER_SOLUTION_UID);
                this.columnOPTIMIZER_DECISION = new System.Data.DataColumn("OPTIMIZER_DECISION", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnOPTIMIZER_DECISION);
                this.columnPLANNER_DECISION = new System.Data.DataColumn("PLANNER_DECISION", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPLANNER_DECISION);
                this.columnPLANNER_START_DATE = new System.Data.DataColumn("PLANNER_START_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPLANNER_START_DATE);
                this.columnPLANNER_END_DATE = new System.Data.DataColumn("PLANNER_END_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPLANNER_END_DATE);
                this.columnOPTIMIZER_FORCE_ALIAS_LT_VALUE_UID = new System.Data.DataColumn("OPTIMIZER_FORCE_ALIAS_LT_VALUE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnOPTIMIZER_FORCE_ALIAS_LT_VALUE_UID);
                this.columnPLANNER_FORCE_ALIAS_LT_VALUE_UID = new System.Data.DataColumn("PLANNER_FORCE_ALIAS_LT_VALUE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPLANNER_FORCE_ALIAS_LT_VALUE_UID);
                this.columnPROJ_NEW_TASKS_ARE_MANUAL = new System.Data.DataColumn("PROJ_NEW_TASKS_ARE_MANUAL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_NEW_TASKS_ARE_MANUAL);
                this.columnPROJ_WINPROJ_VERSION_NUMBER = new System.Data.DataColumn("PROJ_WINPROJ_VERSION_NUMBER", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_WINPROJ_VERSION_NUMBER);
                this.columnIDEA_WEB_UID = new System.Data.DataColumn("IDEA_WEB_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnIDEA_WEB_UID);
                this.columnIDEA_LIST_UID = new System.Data.DataColumn("IDEA_LIST_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnIDEA_LIST_UID);
                this.columnIDEA_ITEM_ID = new System.Data.DataColumn("IDEA_ITEM_ID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnIDEA_ITEM_ID);
                this.columnPROJ_IS_TASK_LIST = new System.Data.DataColumn("PROJ_IS_TASK_LIST", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_IS_TASK_LIST);
                this.Constraints.Add(new System.Data.UniqueConstraint("ProjectKey", new System.Data.DataColumn[] {
                                this.columnPROJ_UID}, true));
                this.columnPROJ_UID.AllowDBNull = false;
                this.columnPROJ_UID.Unique = true;
                this.columnCAL_NAME.ReadOnly = true;
                this.columnPROJ_OPT_DEF_FINISH_TIME.ReadOnly = true;
                this.columnPROJ_OPT_DEF_START_TIME.ReadOnly = true;
                this.columnProjectOptionDefaultOvertimeRateFormat.ReadOnly = true;
                this.columnProjectOptionDefaultStandardRateFormat.ReadOnly = true;
                this.columnWPROJ_ISSUE_LIST_NAME.ReadOnly = true;
                this.columnWPROJ_RISK_LIST_NAME.ReadOnly = true;
                this.columnWPROJ_STS_SUBWEB_NAME.ReadOnly = true;
                this.columnWSTS_SERVER_UID.ReadOnly = true;
                this.columnPROJ_CHECKOUTBY.ReadOnly = true;
                this.columnPROJ_CHECKOUTDATE.ReadOnly = true;
                this.columnPROJ_SESSION_UID.ReadOnly = true;
                this.columnPROJ_SESSION_DESCRIPTION.ReadOnly = true;
                this.columnPROJ_STALE_FLAGS.ReadOnly = true;
                this.columnWPROJ_LAST_PUB.ReadOnly = true;
                this.columnPROJ_LAST_SAVED.ReadOnly = true;
                this.columnCREATED_DATE.ReadOnly = true;
                this.columnENTERPRISE_PROJECT_TYPE_UID.ReadOnly = true;
                this.columnENTERPRISE_PROJECT_TYPE_NAME.ReadOnly = true;
                this.columnWORKFLOW_INSTANCE_UID.ReadOnly = true;
                this.columnPHASE_UID.ReadOnly = true;
                this.columnPHASE_NAME.ReadOnly = true;
                this.columnSTAGE_UID.ReadOnly = true;
                this.columnSTAGE_NAME.ReadOnly = true;
                this.columnOPTIMIZER_SOLUTION_UID.ReadOnly = true;
                this.columnPLANNER_SOLUTION_UID.ReadOnly = true;
                this.columnOPTIMIZER_DECISION.ReadOnly = true;
                this.columnPLANNER_DECISION.ReadOnly = true;
                this.columnPLANNER_START_DATE.ReadOnly = true;
                this.columnPLANNER_END_DATE.ReadOnly = true;
                this.columnOPTIMIZER_FORCE_ALIAS_LT_VALUE_UID.ReadOnly = true;
                this.columnPLANNER_FORCE_ALIAS_LT_VALUE_UID.ReadOnly = true;
                this.columnPROJ_WINPROJ_VERSION_NUMBER.ReadOnly = true;
                this.columnPROJ_IS_TASK_LIST.ReadOnly = true;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectDataSet.ProjectRow NewProjectRow() {
                return ((ProjectDataSet.ProjectRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new ProjectDataSet.ProjectRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override System.Type GetRowType() {
                return typeof(ProjectDataSet.ProjectRow);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanged(System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.ProjectRowChanged != null)) {
                    this.ProjectRowChanged(this, new ProjectDataSet.ProjectRowChangeEvent(((ProjectDataSet.ProjectRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanging(System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.ProjectRowChanging != null)) {
                    this.ProjectRowChanging(this, new ProjectDataSet.ProjectRowChangeEvent(((ProjectDataSet.ProjectRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleted(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.ProjectRowDeleted != null)) {
                    this.ProjectRowDeleted(this, new ProjectDataSet.ProjectRowChangeEvent(((ProjectDataSet.ProjectRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleting(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.ProjectRowDeleting != null)) {
                    this.ProjectRowDeleting(this, new ProjectDataSet.ProjectRowChangeEvent(((ProjectDataSet.ProjectRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void RemoveProjectRow(ProjectDataSet.ProjectRow row) {
                this.Rows.Remove(row);
            }
        }
    }
}

#pragma warning restore 1591
