' The members of ProjectDataSet's tables that none of its pieces holds: the Task and Dependency
' tables, the ProjectCustomFields and ProjectResource table members, and the column set-up of
' the Project and Assignment tables, written as the typed DataSet generator writes them.
Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    
    Partial Public Class ProjectDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
            Me.columnPROJ_NAME = MyBase.Columns("PROJ_NAME")
            Me.columnPROJ_TYPE = MyBase.Columns("PROJ_TYPE")
            Me.columnPROJ_PROP_AUTHOR = MyBase.Columns("PROJ_PROP_AUTHOR")
            Me.columnCAL_UID = MyBase.Columns("CAL_UID")
            Me.columnCAL_NAME = MyBase.Columns("CAL_NAME")
            Me.columnPROJ_PROP_CATEGORY = MyBase.Columns("PROJ_PROP_CATEGORY")
            Me.columnPROJ_PROP_COMPANY = MyBase.Columns("PROJ_PROP_COMPANY")
            Me.columnPROJ_PROP_KEYWORDS = MyBase.Columns("PROJ_PROP_KEYWORDS")
            Me.columnPROJ_PROP_MANAGER = MyBase.Columns("PROJ_PROP_MANAGER")
            Me.columnPROJ_PROP_SUBJECT = MyBase.Columns("PROJ_PROP_SUBJECT")
            Me.columnPROJ_PROP_TITLE = MyBase.Columns("PROJ_PROP_TITLE")
            Me.columnPROJ_OPT_CALC_ACT_COSTS = MyBase.Columns("PROJ_OPT_CALC_ACT_COSTS")
            Me.columnPROJ_OPT_CRITICAL_SLACK_LIMIT = MyBase.Columns("PROJ_OPT_CRITICAL_SLACK_LIMIT")
            Me.columnPROJ_OPT_CURRENCY_DIGITS = MyBase.Columns("PROJ_OPT_CURRENCY_DIGITS")
            Me.columnPROJ_OPT_CURRENCY_POSITION = MyBase.Columns("PROJ_OPT_CURRENCY_POSITION")
            Me.columnPROJ_OPT_CURRENCY_SYMBOL = MyBase.Columns("PROJ_OPT_CURRENCY_SYMBOL")
            Me.columnPROJ_OPT_CURRENCY_CODE = MyBase.Columns("PROJ_OPT_CURRENCY_CODE")
            Me.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN = MyBase.Columns("PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN")
            Me.columnPROJ_INFO_CURRENT_DATE = MyBase.Columns("PROJ_INFO_CURRENT_DATE")
            Me.columnPROJ_OPT_DEF_FINISH_TIME = MyBase.Columns("PROJ_OPT_DEF_FINISH_TIME")
            Me.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL = MyBase.Columns("PROJ_OPT_DEF_FIX_COST_ACCRUAL")
            Me.columnPROJ_OPT_DEF_OVT_RATE = MyBase.Columns("PROJ_OPT_DEF_OVT_RATE")
            Me.columnPROJ_OPT_DEF_STD_RATE = MyBase.Columns("PROJ_OPT_DEF_STD_RATE")
            Me.columnPROJ_OPT_DEF_START_TIME = MyBase.Columns("PROJ_OPT_DEF_START_TIME")
            Me.columnPROJ_OPT_DEF_TASK_TYPE = MyBase.Columns("PROJ_OPT_DEF_TASK_TYPE")
            Me.columnWPROJ_TRACKING_METHOD = MyBase.Columns("WPROJ_TRACKING_METHOD")
            Me.columnPROJ_OPT_DUR_ENTRY_FMT = MyBase.Columns("PROJ_OPT_DUR_ENTRY_FMT")
            Me.columnPROJ_INFO_FINISH_DATE = MyBase.Columns("PROJ_INFO_FINISH_DATE")
            Me.columnPROJ_OPT_HONOR_CONSTRAINTS = MyBase.Columns("PROJ_OPT_HONOR_CONSTRAINTS")
            Me.columnPROJ_OPT_MULT_CRITICAL_PATHS = MyBase.Columns("PROJ_OPT_MULT_CRITICAL_PATHS")
            Me.columnPROJ_INFO_SCHED_FROM = MyBase.Columns("PROJ_INFO_SCHED_FROM")
            Me.columnPROJ_OPT_SPLIT_IN_PROGRESS = MyBase.Columns("PROJ_OPT_SPLIT_IN_PROGRESS")
            Me.columnPROJ_OPT_SPREAD_ACT_COSTS = MyBase.Columns("PROJ_OPT_SPREAD_ACT_COSTS")
            Me.columnPROJ_OPT_SPREAD_PCT_COMP = MyBase.Columns("PROJ_OPT_SPREAD_PCT_COMP")
            Me.columnPROJ_INFO_START_DATE = MyBase.Columns("PROJ_INFO_START_DATE")
            Me.columnPROJ_INFO_STATUS_DATE = MyBase.Columns("PROJ_INFO_STATUS_DATE")
            Me.columnPROJ_OPT_TASK_UPDATES_RES = MyBase.Columns("PROJ_OPT_TASK_UPDATES_RES")
            Me.columnPROJ_OPT_WORK_ENTRY_FMT = MyBase.Columns("PROJ_OPT_WORK_ENTRY_FMT")
            Me.columnPROJ_OPT_NEW_TASK_EST = MyBase.Columns("PROJ_OPT_NEW_TASK_EST")
            Me.columnPROJ_PROTECTED_ACTUALS_SYNCH = MyBase.Columns("PROJ_PROTECTED_ACTUALS_SYNCH")
            Me.columnProjectOptionDefaultOvertimeRateFormat = MyBase.Columns("ProjectOptionDefaultOvertimeRateFormat")
            Me.columnProjectOptionDefaultStandardRateFormat = MyBase.Columns("ProjectOptionDefaultStandardRateFormat")
            Me.columnPROJ_OPT_FY_START_MONTH = MyBase.Columns("PROJ_OPT_FY_START_MONTH")
            Me.columnPROJ_OPT_FY_USE_START_YR = MyBase.Columns("PROJ_OPT_FY_USE_START_YR")
            Me.columnPROJ_OPT_MINUTES_PER_DAY = MyBase.Columns("PROJ_OPT_MINUTES_PER_DAY")
            Me.columnPROJ_OPT_MINUTES_PER_WEEK = MyBase.Columns("PROJ_OPT_MINUTES_PER_WEEK")
            Me.columnPROJ_OPT_DAYS_PER_MONTH = MyBase.Columns("PROJ_OPT_DAYS_PER_MONTH")
            Me.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER = MyBase.Columns("PROJ_OPT_MOVE_ACTUAL_IF_LATER")
            Me.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS = MyBase.Columns("PROJ_OPT_MOVE_ACTUAL_TO_STATUS")
            Me.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER = MyBase.Columns("PROJ_OPT_MOVE_REMAINING_IF_EARLIER")
            Me.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS = MyBase.Columns("PROJ_OPT_MOVE_REMAINING_TO_STATUS")
            Me.columnPROJ_OPT_SHOW_EST_DUR = MyBase.Columns("PROJ_OPT_SHOW_EST_DUR")
            Me.columnPROJ_OPT_WEEK_START_DAY = MyBase.Columns("PROJ_OPT_WEEK_START_DAY")
            Me.columnWPROJ_ISSUE_LIST_NAME = MyBase.Columns("WPROJ_ISSUE_LIST_NAME")
            Me.columnWPROJ_RISK_LIST_NAME = MyBase.Columns("WPROJ_RISK_LIST_NAME")
            Me.columnWPROJ_STS_SUBWEB_NAME = MyBase.Columns("WPROJ_STS_SUBWEB_NAME")
            Me.columnWSTS_SERVER_UID = MyBase.Columns("WSTS_SERVER_UID")
            Me.columnProjectOwnerID = MyBase.Columns("ProjectOwnerID")
            Me.columnPROJ_CHECKOUTBY = MyBase.Columns("PROJ_CHECKOUTBY")
            Me.columnPROJ_CHECKOUTDATE = MyBase.Columns("PROJ_CHECKOUTDATE")
            Me.columnPROJ_SESSION_UID = MyBase.Columns("PROJ_SESSION_UID")
            Me.columnPROJ_SESSION_DESCRIPTION = MyBase.Columns("PROJ_SESSION_DESCRIPTION")
            Me.columnPROJ_STALE_FLAGS = MyBase.Columns("PROJ_STALE_FLAGS")
            Me.columnWPROJ_DESCRIPTION = MyBase.Columns("WPROJ_DESCRIPTION")
            Me.columnWPROJ_LAST_PUB = MyBase.Columns("WPROJ_LAST_PUB")
            Me.columnPROJ_LAST_SAVED = MyBase.Columns("PROJ_LAST_SAVED")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPROJ_UID = New Global.System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_UID)
            Me.columnPROJ_NAME = New Global.System.Data.DataColumn("PROJ_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_NAME)
            Me.columnPROJ_TYPE = New Global.System.Data.DataColumn("PROJ_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_TYPE)
            Me.columnPROJ_PROP_AUTHOR = New Global.System.Data.DataColumn("PROJ_PROP_AUTHOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROP_AUTHOR)
            Me.columnCAL_UID = New Global.System.Data.DataColumn("CAL_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAL_UID)
            Me.columnCAL_NAME = New Global.System.Data.DataColumn("CAL_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAL_NAME)
            Me.columnPROJ_PROP_CATEGORY = New Global.System.Data.DataColumn("PROJ_PROP_CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROP_CATEGORY)
            Me.columnPROJ_PROP_COMPANY = New Global.System.Data.DataColumn("PROJ_PROP_COMPANY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROP_COMPANY)
            Me.columnPROJ_PROP_KEYWORDS = New Global.System.Data.DataColumn("PROJ_PROP_KEYWORDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROP_KEYWORDS)
            Me.columnPROJ_PROP_MANAGER = New Global.System.Data.DataColumn("PROJ_PROP_MANAGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROP_MANAGER)
            Me.columnPROJ_PROP_SUBJECT = New Global.System.Data.DataColumn("PROJ_PROP_SUBJECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROP_SUBJECT)
            Me.columnPROJ_PROP_TITLE = New Global.System.Data.DataColumn("PROJ_PROP_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROP_TITLE)
            Me.columnPROJ_OPT_CALC_ACT_COSTS = New Global.System.Data.DataColumn("PROJ_OPT_CALC_ACT_COSTS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CALC_ACT_COSTS)
            Me.columnPROJ_OPT_CRITICAL_SLACK_LIMIT = New Global.System.Data.DataColumn("PROJ_OPT_CRITICAL_SLACK_LIMIT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CRITICAL_SLACK_LIMIT)
            Me.columnPROJ_OPT_CURRENCY_DIGITS = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_DIGITS)
            Me.columnPROJ_OPT_CURRENCY_POSITION = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_POSITION)
            Me.columnPROJ_OPT_CURRENCY_SYMBOL = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_SYMBOL)
            Me.columnPROJ_OPT_CURRENCY_CODE = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_CODE)
            Me.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN = New Global.System.Data.DataColumn("PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN)
            Me.columnPROJ_INFO_CURRENT_DATE = New Global.System.Data.DataColumn("PROJ_INFO_CURRENT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_INFO_CURRENT_DATE)
            Me.columnPROJ_OPT_DEF_FINISH_TIME = New Global.System.Data.DataColumn("PROJ_OPT_DEF_FINISH_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DEF_FINISH_TIME)
            Me.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL = New Global.System.Data.DataColumn("PROJ_OPT_DEF_FIX_COST_ACCRUAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL)
            Me.columnPROJ_OPT_DEF_OVT_RATE = New Global.System.Data.DataColumn("PROJ_OPT_DEF_OVT_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DEF_OVT_RATE)
            Me.columnPROJ_OPT_DEF_STD_RATE = New Global.System.Data.DataColumn("PROJ_OPT_DEF_STD_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DEF_STD_RATE)
            Me.columnPROJ_OPT_DEF_START_TIME = New Global.System.Data.DataColumn("PROJ_OPT_DEF_START_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DEF_START_TIME)
            Me.columnPROJ_OPT_DEF_TASK_TYPE = New Global.System.Data.DataColumn("PROJ_OPT_DEF_TASK_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DEF_TASK_TYPE)
            Me.columnWPROJ_TRACKING_METHOD = New Global.System.Data.DataColumn("WPROJ_TRACKING_METHOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPROJ_TRACKING_METHOD)
            Me.columnPROJ_OPT_DUR_ENTRY_FMT = New Global.System.Data.DataColumn("PROJ_OPT_DUR_ENTRY_FMT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DUR_ENTRY_FMT)
            Me.columnPROJ_INFO_FINISH_DATE = New Global.System.Data.DataColumn("PROJ_INFO_FINISH_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_INFO_FINISH_DATE)
            Me.columnPROJ_OPT_HONOR_CONSTRAINTS = New Global.System.Data.DataColumn("PROJ_OPT_HONOR_CONSTRAINTS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_HONOR_CONSTRAINTS)
            Me.columnPROJ_OPT_MULT_CRITICAL_PATHS = New Global.System.Data.DataColumn("PROJ_OPT_MULT_CRITICAL_PATHS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_MULT_CRITICAL_PATHS)
            Me.columnPROJ_INFO_SCHED_FROM = New Global.System.Data.DataColumn("PROJ_INFO_SCHED_FROM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_INFO_SCHED_FROM)
            Me.columnPROJ_OPT_SPLIT_IN_PROGRESS = New Global.System.Data.DataColumn("PROJ_OPT_SPLIT_IN_PROGRESS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_SPLIT_IN_PROGRESS)
            Me.columnPROJ_OPT_SPREAD_ACT_COSTS = New Global.System.Data.DataColumn("PROJ_OPT_SPREAD_ACT_COSTS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_SPREAD_ACT_COSTS)
            Me.columnPROJ_OPT_SPREAD_PCT_COMP = New Global.System.Data.DataColumn("PROJ_OPT_SPREAD_PCT_COMP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_SPREAD_PCT_COMP)
            Me.columnPROJ_INFO_START_DATE = New Global.System.Data.DataColumn("PROJ_INFO_START_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_INFO_START_DATE)
            Me.columnPROJ_INFO_STATUS_DATE = New Global.System.Data.DataColumn("PROJ_INFO_STATUS_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_INFO_STATUS_DATE)
            Me.columnPROJ_OPT_TASK_UPDATES_RES = New Global.System.Data.DataColumn("PROJ_OPT_TASK_UPDATES_RES", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_TASK_UPDATES_RES)
            Me.columnPROJ_OPT_WORK_ENTRY_FMT = New Global.System.Data.DataColumn("PROJ_OPT_WORK_ENTRY_FMT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_WORK_ENTRY_FMT)
            Me.columnPROJ_OPT_NEW_TASK_EST = New Global.System.Data.DataColumn("PROJ_OPT_NEW_TASK_EST", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_NEW_TASK_EST)
            Me.columnPROJ_PROTECTED_ACTUALS_SYNCH = New Global.System.Data.DataColumn("PROJ_PROTECTED_ACTUALS_SYNCH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_PROTECTED_ACTUALS_SYNCH)
            Me.columnProjectOptionDefaultOvertimeRateFormat = New Global.System.Data.DataColumn("ProjectOptionDefaultOvertimeRateFormat", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectOptionDefaultOvertimeRateFormat)
            Me.columnProjectOptionDefaultStandardRateFormat = New Global.System.Data.DataColumn("ProjectOptionDefaultStandardRateFormat", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectOptionDefaultStandardRateFormat)
            Me.columnPROJ_OPT_FY_START_MONTH = New Global.System.Data.DataColumn("PROJ_OPT_FY_START_MONTH", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_FY_START_MONTH)
            Me.columnPROJ_OPT_FY_USE_START_YR = New Global.System.Data.DataColumn("PROJ_OPT_FY_USE_START_YR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_FY_USE_START_YR)
            Me.columnPROJ_OPT_MINUTES_PER_DAY = New Global.System.Data.DataColumn("PROJ_OPT_MINUTES_PER_DAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_MINUTES_PER_DAY)
            Me.columnPROJ_OPT_MINUTES_PER_WEEK = New Global.System.Data.DataColumn("PROJ_OPT_MINUTES_PER_WEEK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_MINUTES_PER_WEEK)
            Me.columnPROJ_OPT_DAYS_PER_MONTH = New Global.System.Data.DataColumn("PROJ_OPT_DAYS_PER_MONTH", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_DAYS_PER_MONTH)
            Me.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER = New Global.System.Data.DataColumn("PROJ_OPT_MOVE_ACTUAL_IF_LATER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER)
            Me.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS = New Global.System.Data.DataColumn("PROJ_OPT_MOVE_ACTUAL_TO_STATUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS)
            Me.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER = New Global.System.Data.DataColumn("PROJ_OPT_MOVE_REMAINING_IF_EARLIER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER)
            Me.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS = New Global.System.Data.DataColumn("PROJ_OPT_MOVE_REMAINING_TO_STATUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS)
            Me.columnPROJ_OPT_SHOW_EST_DUR = New Global.System.Data.DataColumn("PROJ_OPT_SHOW_EST_DUR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_SHOW_EST_DUR)
            Me.columnPROJ_OPT_WEEK_START_DAY = New Global.System.Data.DataColumn("PROJ_OPT_WEEK_START_DAY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_WEEK_START_DAY)
            Me.columnWPROJ_ISSUE_LIST_NAME = New Global.System.Data.DataColumn("WPROJ_ISSUE_LIST_NAME", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPROJ_ISSUE_LIST_NAME)
            Me.columnWPROJ_RISK_LIST_NAME = New Global.System.Data.DataColumn("WPROJ_RISK_LIST_NAME", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPROJ_RISK_LIST_NAME)
            Me.columnWPROJ_STS_SUBWEB_NAME = New Global.System.Data.DataColumn("WPROJ_STS_SUBWEB_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPROJ_STS_SUBWEB_NAME)
            Me.columnWSTS_SERVER_UID = New Global.System.Data.DataColumn("WSTS_SERVER_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSTS_SERVER_UID)
            Me.columnProjectOwnerID = New Global.System.Data.DataColumn("ProjectOwnerID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectOwnerID)
            Me.columnPROJ_CHECKOUTBY = New Global.System.Data.DataColumn("PROJ_CHECKOUTBY", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_CHECKOUTBY)
            Me.columnPROJ_CHECKOUTDATE = New Global.System.Data.DataColumn("PROJ_CHECKOUTDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_CHECKOUTDATE)
            Me.columnPROJ_SESSION_UID = New Global.System.Data.DataColumn("PROJ_SESSION_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_SESSION_UID)
            Me.columnPROJ_SESSION_DESCRIPTION = New Global.System.Data.DataColumn("PROJ_SESSION_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_SESSION_DESCRIPTION)
            Me.columnPROJ_STALE_FLAGS = New Global.System.Data.DataColumn("PROJ_STALE_FLAGS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_STALE_FLAGS)
            Me.columnWPROJ_DESCRIPTION = New Global.System.Data.DataColumn("WPROJ_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPROJ_DESCRIPTION)
            Me.columnWPROJ_LAST_PUB = New Global.System.Data.DataColumn("WPROJ_LAST_PUB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPROJ_LAST_PUB)
            Me.columnPROJ_LAST_SAVED = New Global.System.Data.DataColumn("PROJ_LAST_SAVED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_LAST_SAVED)
            Me.columnCREATED_DATE = New Global.System.Data.DataColumn("CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_DATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ProjectKey", New Global.System.Data.DataColumn() {Me.columnPROJ_UID}, true))
            Me.columnPROJ_UID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectRow() As ProjectRow
            Return CType(Me.NewRow,ProjectRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectRow)
        End Function
    End Class

    Partial Public Class TaskDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Task"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_PARENT_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PARENT_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_MILESTONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_MILESTONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_SUMMARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_SUMMARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_MARKEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_MARKED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IGNORES_RES_CALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IGNORES_RES_CAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_EFFORT_DRIVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_EFFORT_DRIVEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_CRITICALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_CRITICAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_EXTERNALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_EXTERNAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_FROM_FINISH_SUBPROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_FROM_FINISH_SUBPROJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_OVERALLOCATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_OVERALLOCATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_RECURRINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_RECURRING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_RECURRING_SUMMARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_RECURRING_SUMMARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_SUBPROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_SUBPROJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_READONLY_SUBPROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_READONLY_SUBPROJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_LOCKDOWN_BY_MANAGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LOCKDOWN_BY_MANAGER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_LEVELING_DELAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LEVELING_DELAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_LEVELING_DELAY_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LEVELING_DELAY_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_LEVELING_CAN_SPLITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LEVELING_CAN_SPLIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_LEVELING_ADJUSTS_ASSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LEVELING_ADJUSTS_ASSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_DUR_IS_ESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DUR_IS_EST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_DUR_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DUR_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_DUR_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DUR_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_EACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_VACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_VAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACT_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_REM_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_CONSTRAINT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CONSTRAINT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_CONSTRAINT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CONSTRAINT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACT_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACT_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_PRIORITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PRIORITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_PCT_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PCT_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_PCT_WORK_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PCT_WORK_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_FIXED_COST_ACCRUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FIXED_COST_ACCRUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_DEADLINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DEADLINE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_OVT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OVT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_REG_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REG_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACT_OVT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_OVT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_REM_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_REM_OVT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_OVT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_OVT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OVT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACT_OVT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_OVT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_REM_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_REM_OVT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_OVT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_PHY_PCT_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PHY_PCT_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_EVMETHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EVMETHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_OUTLINE_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINE_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_OUTLINE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_CAL_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CAL_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_START_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_START_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_START_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_START_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_FINISH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FINISH_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_FINISH_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FINISH_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_RESUME_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_RESUME_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_STOP_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_STOP_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_PRELEVELED_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PRELEVELED_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_PRELEVELED_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PRELEVELED_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_EARLY_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EARLY_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_EARLY_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EARLY_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_LATE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LATE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_LATE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_LATE_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB_DUR_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_DUR_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_BCWSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BCWS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_BCWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BCWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_ACWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_FREE_SLACKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FREE_SLACK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_TOTAL_SLACKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_TOTAL_SLACK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_HAS_LINKED_FIELDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_HAS_LINKED_FIELDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_WBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddAfterTaskUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddAfterTaskUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurationType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WOBJ_DOC_REF_CNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOBJ_DOC_REF_CNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WOBJ_ISSUE_REF_CNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOBJ_ISSUE_REF_CNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WOBJ_RISK_REF_CNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOBJ_RISK_REF_CNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WOBJ_OTHER_REF_CNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOBJ_OTHER_REF_CNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOD_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOD_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_DIGITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_DIGITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_POSITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_POSITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_SYMBOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_SYMBOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_EXT_PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_EXT_PROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_NULLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_NULL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CONTACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_COST_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_COST_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_CPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_CVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_CV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaskCVPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskCVP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_START_SLACKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_START_SLACK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_FINISH_SLACKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FINISH_SLACK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_HYPERLINK_FRIENDLY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_HYPERLINK_FRIENDLY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_HYPERLINK_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_HYPERLINK_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_HYPERLINK_SUB_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_HYPERLINK_SUB_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_IS_ROLLED_UPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_IS_ROLLED_UP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_NOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_SPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_SPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_SVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_SV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaskSVPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskSVP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_TCPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_TCPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_WORK_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WORK_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TaskRow
            Get
                Return CType(Me.Rows(index),TaskRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTaskRow(ByVal row As TaskRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTASK_UIDPROJ_UID(ByVal TASK_UID As System.Guid, ByVal PROJ_UID As System.Guid) As TaskRow
            Return CType(Me.Rows.Find(New Object() {TASK_UID, PROJ_UID}),TaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TaskDataTable = CType(MyBase.Clone,TaskDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TaskDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPROJ_UID = New Global.System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_UID)
            Me.columnTASK_UID = New Global.System.Data.DataColumn("TASK_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_UID)
            Me.columnTASK_PARENT_UID = New Global.System.Data.DataColumn("TASK_PARENT_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PARENT_UID)
            Me.columnTASK_NAME = New Global.System.Data.DataColumn("TASK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NAME)
            Me.columnTASK_ID = New Global.System.Data.DataColumn("TASK_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ID)
            Me.columnTASK_IS_MILESTONE = New Global.System.Data.DataColumn("TASK_IS_MILESTONE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_MILESTONE)
            Me.columnTASK_IS_SUMMARY = New Global.System.Data.DataColumn("TASK_IS_SUMMARY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_SUMMARY)
            Me.columnTASK_IS_MARKED = New Global.System.Data.DataColumn("TASK_IS_MARKED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_MARKED)
            Me.columnTASK_IGNORES_RES_CAL = New Global.System.Data.DataColumn("TASK_IGNORES_RES_CAL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IGNORES_RES_CAL)
            Me.columnTASK_IS_EFFORT_DRIVEN = New Global.System.Data.DataColumn("TASK_IS_EFFORT_DRIVEN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_EFFORT_DRIVEN)
            Me.columnTASK_IS_CRITICAL = New Global.System.Data.DataColumn("TASK_IS_CRITICAL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_CRITICAL)
            Me.columnTASK_IS_EXTERNAL = New Global.System.Data.DataColumn("TASK_IS_EXTERNAL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_EXTERNAL)
            Me.columnTASK_IS_FROM_FINISH_SUBPROJ = New Global.System.Data.DataColumn("TASK_IS_FROM_FINISH_SUBPROJ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_FROM_FINISH_SUBPROJ)
            Me.columnTASK_IS_OVERALLOCATED = New Global.System.Data.DataColumn("TASK_IS_OVERALLOCATED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_OVERALLOCATED)
            Me.columnTASK_IS_RECURRING = New Global.System.Data.DataColumn("TASK_IS_RECURRING", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_RECURRING)
            Me.columnTASK_IS_RECURRING_SUMMARY = New Global.System.Data.DataColumn("TASK_IS_RECURRING_SUMMARY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_RECURRING_SUMMARY)
            Me.columnTASK_IS_SUBPROJ = New Global.System.Data.DataColumn("TASK_IS_SUBPROJ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_SUBPROJ)
            Me.columnTASK_IS_READONLY_SUBPROJ = New Global.System.Data.DataColumn("TASK_IS_READONLY_SUBPROJ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_READONLY_SUBPROJ)
            Me.columnTASK_LOCKDOWN_BY_MANAGER = New Global.System.Data.DataColumn("TASK_LOCKDOWN_BY_MANAGER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_LOCKDOWN_BY_MANAGER)
            Me.columnTASK_LEVELING_DELAY = New Global.System.Data.DataColumn("TASK_LEVELING_DELAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_LEVELING_DELAY)
            Me.columnTASK_LEVELING_DELAY_FMT = New Global.System.Data.DataColumn("TASK_LEVELING_DELAY_FMT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_LEVELING_DELAY_FMT)
            Me.columnTASK_LEVELING_CAN_SPLIT = New Global.System.Data.DataColumn("TASK_LEVELING_CAN_SPLIT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_LEVELING_CAN_SPLIT)
            Me.columnTASK_LEVELING_ADJUSTS_ASSN = New Global.System.Data.DataColumn("TASK_LEVELING_ADJUSTS_ASSN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_LEVELING_ADJUSTS_ASSN)
            Me.columnTASK_DUR_IS_EST = New Global.System.Data.DataColumn("TASK_DUR_IS_EST", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DUR_IS_EST)
            Me.columnTASK_DUR = New Global.System.Data.DataColumn("TASK_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DUR)
            Me.columnTASK_DUR_FMT = New Global.System.Data.DataColumn("TASK_DUR_FMT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DUR_FMT)
            Me.columnTASK_DUR_VAR = New Global.System.Data.DataColumn("TASK_DUR_VAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DUR_VAR)
            Me.columnTASK_EAC = New Global.System.Data.DataColumn("TASK_EAC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_EAC)
            Me.columnTASK_VAC = New Global.System.Data.DataColumn("TASK_VAC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_VAC)
            Me.columnTASK_ACT_DUR = New Global.System.Data.DataColumn("TASK_ACT_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_DUR)
            Me.columnTASK_REM_DUR = New Global.System.Data.DataColumn("TASK_REM_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REM_DUR)
            Me.columnTASK_CONSTRAINT_TYPE = New Global.System.Data.DataColumn("TASK_CONSTRAINT_TYPE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_CONSTRAINT_TYPE)
            Me.columnTASK_CONSTRAINT_DATE = New Global.System.Data.DataColumn("TASK_CONSTRAINT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_CONSTRAINT_DATE)
            Me.columnTASK_ACT_START = New Global.System.Data.DataColumn("TASK_ACT_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_START)
            Me.columnTASK_ACT_FINISH = New Global.System.Data.DataColumn("TASK_ACT_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_FINISH)
            Me.columnTASK_PRIORITY = New Global.System.Data.DataColumn("TASK_PRIORITY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PRIORITY)
            Me.columnTASK_PCT_COMP = New Global.System.Data.DataColumn("TASK_PCT_COMP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PCT_COMP)
            Me.columnTASK_PCT_WORK_COMP = New Global.System.Data.DataColumn("TASK_PCT_WORK_COMP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PCT_WORK_COMP)
            Me.columnTASK_TYPE = New Global.System.Data.DataColumn("TASK_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TYPE)
            Me.columnTASK_FIXED_COST_ACCRUAL = New Global.System.Data.DataColumn("TASK_FIXED_COST_ACCRUAL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FIXED_COST_ACCRUAL)
            Me.columnTASK_DEADLINE = New Global.System.Data.DataColumn("TASK_DEADLINE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DEADLINE)
            Me.columnTASK_WORK = New Global.System.Data.DataColumn("TASK_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_WORK)
            Me.columnTASK_OVT_WORK = New Global.System.Data.DataColumn("TASK_OVT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_OVT_WORK)
            Me.columnTASK_REG_WORK = New Global.System.Data.DataColumn("TASK_REG_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REG_WORK)
            Me.columnTASK_ACT_WORK = New Global.System.Data.DataColumn("TASK_ACT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_WORK)
            Me.columnTASK_ACT_OVT_WORK = New Global.System.Data.DataColumn("TASK_ACT_OVT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_OVT_WORK)
            Me.columnTASK_REM_WORK = New Global.System.Data.DataColumn("TASK_REM_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REM_WORK)
            Me.columnTASK_REM_OVT_WORK = New Global.System.Data.DataColumn("TASK_REM_OVT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REM_OVT_WORK)
            Me.columnTASK_COST = New Global.System.Data.DataColumn("TASK_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST)
            Me.columnTASK_OVT_COST = New Global.System.Data.DataColumn("TASK_OVT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_OVT_COST)
            Me.columnTASK_FIXED_COST = New Global.System.Data.DataColumn("TASK_FIXED_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FIXED_COST)
            Me.columnTASK_ACT_COST = New Global.System.Data.DataColumn("TASK_ACT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_COST)
            Me.columnTASK_ACT_OVT_COST = New Global.System.Data.DataColumn("TASK_ACT_OVT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_OVT_COST)
            Me.columnTASK_REM_COST = New Global.System.Data.DataColumn("TASK_REM_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REM_COST)
            Me.columnTASK_REM_OVT_COST = New Global.System.Data.DataColumn("TASK_REM_OVT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REM_OVT_COST)
            Me.columnTASK_PHY_PCT_COMP = New Global.System.Data.DataColumn("TASK_PHY_PCT_COMP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PHY_PCT_COMP)
            Me.columnTASK_EVMETHOD = New Global.System.Data.DataColumn("TASK_EVMETHOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_EVMETHOD)
            Me.columnTASK_OUTLINE_LEVEL = New Global.System.Data.DataColumn("TASK_OUTLINE_LEVEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_OUTLINE_LEVEL)
            Me.columnTASK_OUTLINE_NUM = New Global.System.Data.DataColumn("TASK_OUTLINE_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_OUTLINE_NUM)
            Me.columnTASK_CAL_UID = New Global.System.Data.DataColumn("TASK_CAL_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_CAL_UID)
            Me.columnTASK_START_DATE = New Global.System.Data.DataColumn("TASK_START_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_START_DATE)
            Me.columnTASK_START_VAR = New Global.System.Data.DataColumn("TASK_START_VAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_START_VAR)
            Me.columnTASK_FINISH_DATE = New Global.System.Data.DataColumn("TASK_FINISH_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FINISH_DATE)
            Me.columnTASK_FINISH_VAR = New Global.System.Data.DataColumn("TASK_FINISH_VAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FINISH_VAR)
            Me.columnTASK_RESUME_DATE = New Global.System.Data.DataColumn("TASK_RESUME_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_RESUME_DATE)
            Me.columnTASK_STOP_DATE = New Global.System.Data.DataColumn("TASK_STOP_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_STOP_DATE)
            Me.columnTASK_PRELEVELED_START = New Global.System.Data.DataColumn("TASK_PRELEVELED_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PRELEVELED_START)
            Me.columnTASK_PRELEVELED_FINISH = New Global.System.Data.DataColumn("TASK_PRELEVELED_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PRELEVELED_FINISH)
            Me.columnTASK_EARLY_START = New Global.System.Data.DataColumn("TASK_EARLY_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_EARLY_START)
            Me.columnTASK_EARLY_FINISH = New Global.System.Data.DataColumn("TASK_EARLY_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_EARLY_FINISH)
            Me.columnTASK_LATE_START = New Global.System.Data.DataColumn("TASK_LATE_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_LATE_START)
            Me.columnTASK_LATE_FINISH = New Global.System.Data.DataColumn("TASK_LATE_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_LATE_FINISH)
            Me.columnTB_START = New Global.System.Data.DataColumn("TB_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_START)
            Me.columnTB_FINISH = New Global.System.Data.DataColumn("TB_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_FINISH)
            Me.columnTB_COST = New Global.System.Data.DataColumn("TB_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_COST)
            Me.columnTB_WORK = New Global.System.Data.DataColumn("TB_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_WORK)
            Me.columnTB_DUR = New Global.System.Data.DataColumn("TB_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_DUR)
            Me.columnTB_DUR_FMT = New Global.System.Data.DataColumn("TB_DUR_FMT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_DUR_FMT)
            Me.columnTASK_BCWS = New Global.System.Data.DataColumn("TASK_BCWS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BCWS)
            Me.columnTASK_BCWP = New Global.System.Data.DataColumn("TASK_BCWP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BCWP)
            Me.columnTASK_ACWP = New Global.System.Data.DataColumn("TASK_ACWP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACWP)
            Me.columnTASK_FREE_SLACK = New Global.System.Data.DataColumn("TASK_FREE_SLACK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FREE_SLACK)
            Me.columnTASK_TOTAL_SLACK = New Global.System.Data.DataColumn("TASK_TOTAL_SLACK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TOTAL_SLACK)
            Me.columnTASK_HAS_LINKED_FIELDS = New Global.System.Data.DataColumn("TASK_HAS_LINKED_FIELDS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_HAS_LINKED_FIELDS)
            Me.columnTASK_WBS = New Global.System.Data.DataColumn("TASK_WBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_WBS)
            Me.columnAddPosition = New Global.System.Data.DataColumn("AddPosition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddPosition)
            Me.columnAddAfterTaskUID = New Global.System.Data.DataColumn("AddAfterTaskUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddAfterTaskUID)
            Me.columnDurationType = New Global.System.Data.DataColumn("DurationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurationType)
            Me.columnWOBJ_DOC_REF_CNT = New Global.System.Data.DataColumn("WOBJ_DOC_REF_CNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWOBJ_DOC_REF_CNT)
            Me.columnWOBJ_ISSUE_REF_CNT = New Global.System.Data.DataColumn("WOBJ_ISSUE_REF_CNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWOBJ_ISSUE_REF_CNT)
            Me.columnWOBJ_RISK_REF_CNT = New Global.System.Data.DataColumn("WOBJ_RISK_REF_CNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWOBJ_RISK_REF_CNT)
            Me.columnWOBJ_OTHER_REF_CNT = New Global.System.Data.DataColumn("WOBJ_OTHER_REF_CNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWOBJ_OTHER_REF_CNT)
            Me.columnCREATED_DATE = New Global.System.Data.DataColumn("CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_DATE)
            Me.columnMOD_DATE = New Global.System.Data.DataColumn("MOD_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOD_DATE)
            Me.columnPROJ_NAME = New Global.System.Data.DataColumn("PROJ_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_NAME)
            Me.columnPROJ_TYPE = New Global.System.Data.DataColumn("PROJ_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_TYPE)
            Me.columnPROJ_OPT_CURRENCY_DIGITS = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_DIGITS)
            Me.columnPROJ_OPT_CURRENCY_POSITION = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_POSITION)
            Me.columnPROJ_OPT_CURRENCY_SYMBOL = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_SYMBOL)
            Me.columnTASK_EXT_PROJ_UID = New Global.System.Data.DataColumn("TASK_EXT_PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_EXT_PROJ_UID)
            Me.columnTASK_BUDGET_COST = New Global.System.Data.DataColumn("TASK_BUDGET_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BUDGET_COST)
            Me.columnTASK_IS_NULL = New Global.System.Data.DataColumn("TASK_IS_NULL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_NULL)
            Me.columnTASK_BUDGET_WORK = New Global.System.Data.DataColumn("TASK_BUDGET_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BUDGET_WORK)
            Me.columnTASK_CONTACT = New Global.System.Data.DataColumn("TASK_CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_CONTACT)
            Me.columnTASK_COST_VAR = New Global.System.Data.DataColumn("TASK_COST_VAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST_VAR)
            Me.columnTASK_CPI = New Global.System.Data.DataColumn("TASK_CPI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_CPI)
            Me.columnTASK_CV = New Global.System.Data.DataColumn("TASK_CV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_CV)
            Me.columnTaskCVP = New Global.System.Data.DataColumn("TaskCVP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskCVP)
            Me.columnTASK_START_SLACK = New Global.System.Data.DataColumn("TASK_START_SLACK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_START_SLACK)
            Me.columnTASK_FINISH_SLACK = New Global.System.Data.DataColumn("TASK_FINISH_SLACK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FINISH_SLACK)
            Me.columnTASK_HYPERLINK_FRIENDLY_NAME = New Global.System.Data.DataColumn("TASK_HYPERLINK_FRIENDLY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_HYPERLINK_FRIENDLY_NAME)
            Me.columnTASK_HYPERLINK_ADDRESS = New Global.System.Data.DataColumn("TASK_HYPERLINK_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_HYPERLINK_ADDRESS)
            Me.columnTASK_HYPERLINK_SUB_ADDRESS = New Global.System.Data.DataColumn("TASK_HYPERLINK_SUB_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_HYPERLINK_SUB_ADDRESS)
            Me.columnTASK_IS_ROLLED_UP = New Global.System.Data.DataColumn("TASK_IS_ROLLED_UP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_ROLLED_UP)
            Me.columnTASK_NOTES = New Global.System.Data.DataColumn("TASK_NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NOTES)
            Me.columnTASK_SPI = New Global.System.Data.DataColumn("TASK_SPI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_SPI)
            Me.columnTASK_SV = New Global.System.Data.DataColumn("TASK_SV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_SV)
            Me.columnTaskSVP = New Global.System.Data.DataColumn("TaskSVP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskSVP)
            Me.columnTASK_TCPI = New Global.System.Data.DataColumn("TASK_TCPI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TCPI)
            Me.columnTASK_WORK_VAR = New Global.System.Data.DataColumn("TASK_WORK_VAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_WORK_VAR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("TaskKey", New Global.System.Data.DataColumn() {Me.columnTASK_UID, Me.columnPROJ_UID}, true))
            Me.columnPROJ_UID.AllowDBNull = false
            Me.columnTASK_UID.AllowDBNull = false
            Me.columnTASK_LOCKDOWN_BY_MANAGER.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTaskRow() As TaskRow
            Return CType(Me.NewRow,TaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TaskRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TaskRow)
        End Function
    End Class

    Partial Public Class ProjectResourceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnRES_AD_GUID As Global.System.Data.DataColumn
        
        Private columnRES_NAME As Global.System.Data.DataColumn
        
        Private columnRES_ID As Global.System.Data.DataColumn
        
        Private columnRES_INITIALS As Global.System.Data.DataColumn
        
        Private columnRES_PHONETICS As Global.System.Data.DataColumn
        
        Private columnRES_CODE As Global.System.Data.DataColumn
        
        Private columnRES_GROUP As Global.System.Data.DataColumn
        
        Private columnRES_HYPERLINK_ADDRESS As Global.System.Data.DataColumn
        
        Private columnRES_HYPERLINK_FRIENDLY_NAME As Global.System.Data.DataColumn
        
        Private columnRES_HYPERLINK_SUB_ADDRESS As Global.System.Data.DataColumn
        
        Private columnRES_TYPE As Global.System.Data.DataColumn
        
        Private columnRES_BOOKING_TYPE As Global.System.Data.DataColumn
        
        Private columnRES_MATERIAL_LABEL As Global.System.Data.DataColumn
        
        Private columnRES_STD_RATE As Global.System.Data.DataColumn
        
        Private columnRES_STD_RATE_FMT As Global.System.Data.DataColumn
        
        Private columnRES_PEAK As Global.System.Data.DataColumn
        
        Private columnRES_COST As Global.System.Data.DataColumn
        
        Private columnRES_OVT_COST As Global.System.Data.DataColumn
        
        Private columnRES_OVT_RATE As Global.System.Data.DataColumn
        
        Private columnRES_OVT_RATE_FMT As Global.System.Data.DataColumn
        
        Private columnRES_COST_PER_USE As Global.System.Data.DataColumn
        
        Private columnRES_ACT_COST As Global.System.Data.DataColumn
        
        Private columnRES_ACT_OVT_COST As Global.System.Data.DataColumn
        
        Private columnRES_REM_COST As Global.System.Data.DataColumn
        
        Private columnRES_REM_OVT_COST As Global.System.Data.DataColumn
        
        Private columnRES_WORK As Global.System.Data.DataColumn
        
        Private columnRES_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnRES_ACT_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnRES_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnRES_REM_WORK As Global.System.Data.DataColumn
        
        Private columnRES_REM_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnRES_REG_WORK As Global.System.Data.DataColumn
        
        Private columnRES_ACCRUE_AT As Global.System.Data.DataColumn
        
        Private columnRES_AVAIL_FROM As Global.System.Data.DataColumn
        
        Private columnRES_AVAIL_TO As Global.System.Data.DataColumn
        
        Private columnRES_MAX_UNITS As Global.System.Data.DataColumn
        
        Private columnRES_HAS_NOTES As Global.System.Data.DataColumn
        
        Private columnWRES_ACCOUNT As Global.System.Data.DataColumn
        
        Private columnWRES_EMAIL As Global.System.Data.DataColumn
        
        Private columnRES_ASSN_START As Global.System.Data.DataColumn
        
        Private columnRES_ASSN_FINISH As Global.System.Data.DataColumn
        
        Private columnRES_ACWP As Global.System.Data.DataColumn
        
        Private columnRES_BCWP As Global.System.Data.DataColumn
        
        Private columnRES_BCWS As Global.System.Data.DataColumn
        
        Private columnRES_PCT_WORK_COMPLETE As Global.System.Data.DataColumn
        
        Private columnRES_CAN_LEVEL As Global.System.Data.DataColumn
        
        Private columnRES_HAS_LINKED_FIELDS As Global.System.Data.DataColumn
        
        Private columnRES_IS_OVERALLOCATED As Global.System.Data.DataColumn
        
        Private columnRES_IS_ENTERPRISE_RESOURCE As Global.System.Data.DataColumn
        
        Private columnRES_DEF_ASSN_OWNER As Global.System.Data.DataColumn
        
        Private columnResourceIsBudget As Global.System.Data.DataColumn
        
        Private columnRES_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_COST_CENTER As Global.System.Data.DataColumn
        
        Private columnPROJ_NAME As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_DIGITS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_POSITION As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_SYMBOL As Global.System.Data.DataColumn
        
        Private columnRES_NOTES As Global.System.Data.DataColumn
        
        Private columnRES_COST_VAR As Global.System.Data.DataColumn
        
        Private columnRES_CV As Global.System.Data.DataColumn
        
        Private columnResourceIsGeneric As Global.System.Data.DataColumn
        
        Private columnRES_SV As Global.System.Data.DataColumn
        
        Private columnRES_VAC As Global.System.Data.DataColumn
        
        Private columnRES_WORK_VAR As Global.System.Data.DataColumn
        
        Private columnRB_BASE_WORK As Global.System.Data.DataColumn
        
        Private columnRB_BASE_COST As Global.System.Data.DataColumn
        
        Private columnMOD_DATE As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectResource"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_AD_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_AD_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_INITIALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_INITIALS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_PHONETICSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_PHONETICS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_GROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_HYPERLINK_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HYPERLINK_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_HYPERLINK_FRIENDLY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HYPERLINK_FRIENDLY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_HYPERLINK_SUB_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HYPERLINK_SUB_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_BOOKING_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BOOKING_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_MATERIAL_LABELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_MATERIAL_LABEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_STD_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_STD_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_STD_RATE_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_STD_RATE_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_PEAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_PEAK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_OVT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OVT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_OVT_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OVT_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_OVT_RATE_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OVT_RATE_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_COST_PER_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_PER_USE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ACT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ACT_OVT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_OVT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_REM_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_REM_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_REM_OVT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_REM_OVT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ACT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ACT_OVT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_OVT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_OVT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OVT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_REM_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_REM_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_REM_OVT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_REM_OVT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_REG_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_REG_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ACCRUE_ATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACCRUE_AT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_AVAIL_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_AVAIL_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_AVAIL_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_AVAIL_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_MAX_UNITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_MAX_UNITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_HAS_NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HAS_NOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WRES_ACCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWRES_ACCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WRES_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWRES_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ASSN_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ASSN_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ASSN_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ASSN_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ACWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_BCWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BCWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_BCWSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BCWS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_PCT_WORK_COMPLETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_PCT_WORK_COMPLETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_CAN_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_CAN_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_HAS_LINKED_FIELDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HAS_LINKED_FIELDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_IS_OVERALLOCATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_IS_OVERALLOCATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_IS_ENTERPRISE_RESOURCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_IS_ENTERPRISE_RESOURCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_DEF_ASSN_OWNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DEF_ASSN_OWNER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResourceIsBudgetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResourceIsBudget
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_COST_CENTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_CENTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_DIGITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_DIGITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_POSITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_POSITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_OPT_CURRENCY_SYMBOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_OPT_CURRENCY_SYMBOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_NOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_COST_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_CVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_CV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResourceIsGenericColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResourceIsGeneric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_SVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_SV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_VACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_VAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_WORK_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_WORK_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RB_BASE_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRB_BASE_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RB_BASE_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRB_BASE_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOD_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOD_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectResourceRow
            Get
                Return CType(Me.Rows(index),ProjectResourceRow)
            End Get
        End Property
        
        Public Event ProjectResourceRowChanging As ProjectResourceRowChangeEventHandler
        
        Public Event ProjectResourceRowChanged As ProjectResourceRowChangeEventHandler
        
        Public Event ProjectResourceRowDeleting As ProjectResourceRowChangeEventHandler
        
        Public Event ProjectResourceRowDeleted As ProjectResourceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectResourceRow(ByVal row As ProjectResourceRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class AssignmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPROJ_UID = New Global.System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_UID)
            Me.columnTASK_UID = New Global.System.Data.DataColumn("TASK_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_UID)
            Me.columnASSN_UID = New Global.System.Data.DataColumn("ASSN_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_UID)
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnASSN_PARENT_UID = New Global.System.Data.DataColumn("ASSN_PARENT_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_PARENT_UID)
            Me.columnASSN_ACT_START = New Global.System.Data.DataColumn("ASSN_ACT_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_START)
            Me.columnASSN_ACT_FINISH = New Global.System.Data.DataColumn("ASSN_ACT_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_FINISH)
            Me.columnASSN_WORK_CONTOUR = New Global.System.Data.DataColumn("ASSN_WORK_CONTOUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_WORK_CONTOUR)
            Me.columnASSN_DELAY = New Global.System.Data.DataColumn("ASSN_DELAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_DELAY)
            Me.columnASSN_LEVELING_DELAY = New Global.System.Data.DataColumn("ASSN_LEVELING_DELAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_LEVELING_DELAY)
            Me.columnASSN_COST_RATE_TABLE = New Global.System.Data.DataColumn("ASSN_COST_RATE_TABLE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_COST_RATE_TABLE)
            Me.columnASSN_UNITS = New Global.System.Data.DataColumn("ASSN_UNITS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_UNITS)
            Me.columnASSN_WORK = New Global.System.Data.DataColumn("ASSN_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_WORK)
            Me.columnASSN_ACT_WORK = New Global.System.Data.DataColumn("ASSN_ACT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_WORK)
            Me.columnASSN_REG_WORK = New Global.System.Data.DataColumn("ASSN_REG_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_REG_WORK)
            Me.columnASSN_OVT_WORK = New Global.System.Data.DataColumn("ASSN_OVT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_OVT_WORK)
            Me.columnASSN_REM_WORK = New Global.System.Data.DataColumn("ASSN_REM_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_REM_WORK)
            Me.columnASSN_ACT_OVT_WORK = New Global.System.Data.DataColumn("ASSN_ACT_OVT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_OVT_WORK)
            Me.columnASSN_REM_OVT_WORK = New Global.System.Data.DataColumn("ASSN_REM_OVT_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_REM_OVT_WORK)
            Me.columnASSN_START_DATE = New Global.System.Data.DataColumn("ASSN_START_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_START_DATE)
            Me.columnASSN_FINISH_DATE = New Global.System.Data.DataColumn("ASSN_FINISH_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_FINISH_DATE)
            Me.columnAB_WORK = New Global.System.Data.DataColumn("AB_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAB_WORK)
            Me.columnAB_START = New Global.System.Data.DataColumn("AB_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAB_START)
            Me.columnAB_FINISH = New Global.System.Data.DataColumn("AB_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAB_FINISH)
            Me.columnAB_COST_PER_USE = New Global.System.Data.DataColumn("AB_COST_PER_USE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAB_COST_PER_USE)
            Me.columnAB_COST = New Global.System.Data.DataColumn("AB_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAB_COST)
            Me.columnASSN_RESUME_DATE = New Global.System.Data.DataColumn("ASSN_RESUME_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_RESUME_DATE)
            Me.columnASSN_STOP_DATE = New Global.System.Data.DataColumn("ASSN_STOP_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_STOP_DATE)
            Me.columnASSN_ENTSUMPROJID = New Global.System.Data.DataColumn("ASSN_ENTSUMPROJID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ENTSUMPROJID)
            Me.columnASSN_COST = New Global.System.Data.DataColumn("ASSN_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_COST)
            Me.columnASSN_ACT_COST = New Global.System.Data.DataColumn("ASSN_ACT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_COST)
            Me.columnASSN_ACT_OVT_COST = New Global.System.Data.DataColumn("ASSN_ACT_OVT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_OVT_COST)
            Me.columnASSN_REM_COST = New Global.System.Data.DataColumn("ASSN_REM_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_REM_COST)
            Me.columnASSN_REM_OVT_COST = New Global.System.Data.DataColumn("ASSN_REM_OVT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_REM_OVT_COST)
            Me.columnASSN_OVT_COST = New Global.System.Data.DataColumn("ASSN_OVT_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_OVT_COST)
            Me.columnTASK_NAME = New Global.System.Data.DataColumn("TASK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NAME)
            Me.columnRES_NAME = New Global.System.Data.DataColumn("RES_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_NAME)
            Me.columnASSN_PCT_WORK_COMPLETE = New Global.System.Data.DataColumn("ASSN_PCT_WORK_COMPLETE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_PCT_WORK_COMPLETE)
            Me.columnASSN_ACWP = New Global.System.Data.DataColumn("ASSN_ACWP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACWP)
            Me.columnASSN_BCWP = New Global.System.Data.DataColumn("ASSN_BCWP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BCWP)
            Me.columnASSN_BCWS = New Global.System.Data.DataColumn("ASSN_BCWS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BCWS)
            Me.columnASSN_BOOKING_TYPE = New Global.System.Data.DataColumn("ASSN_BOOKING_TYPE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BOOKING_TYPE)
            Me.columnASSN_DEMAND_REQ = New Global.System.Data.DataColumn("ASSN_DEMAND_REQ", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_DEMAND_REQ)
            Me.columnASSN_MATERIAL_RATE_FMT = New Global.System.Data.DataColumn("ASSN_MATERIAL_RATE_FMT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_MATERIAL_RATE_FMT)
            Me.columnASSN_DELAY_FMT = New Global.System.Data.DataColumn("ASSN_DELAY_FMT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_DELAY_FMT)
            Me.columnASSN_START_VAR = New Global.System.Data.DataColumn("ASSN_START_VAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_START_VAR)
            Me.columnASSN_FINISH_VAR = New Global.System.Data.DataColumn("ASSN_FINISH_VAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_FINISH_VAR)
            Me.columnASSN_HAS_LINKED_FIELDS = New Global.System.Data.DataColumn("ASSN_HAS_LINKED_FIELDS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_HAS_LINKED_FIELDS)
            Me.columnWASSN_LOCKDOWN_BY_MANAGER = New Global.System.Data.DataColumn("WASSN_LOCKDOWN_BY_MANAGER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWASSN_LOCKDOWN_BY_MANAGER)
            Me.columnASSN_IS_CONFIRMED = New Global.System.Data.DataColumn("ASSN_IS_CONFIRMED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_IS_CONFIRMED)
            Me.columnASSN_IS_PUBLISHED = New Global.System.Data.DataColumn("ASSN_IS_PUBLISHED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_IS_PUBLISHED)
            Me.columnASSN_IS_OVERALLOCATED = New Global.System.Data.DataColumn("ASSN_IS_OVERALLOCATED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_IS_OVERALLOCATED)
            Me.columnASSN_RES_TYPE = New Global.System.Data.DataColumn("ASSN_RES_TYPE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_RES_TYPE)
            Me.columnASSN_RESPONSE_PENDING = New Global.System.Data.DataColumn("ASSN_RESPONSE_PENDING", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_RESPONSE_PENDING)
            Me.columnASSN_UPDATE_NEEDED = New Global.System.Data.DataColumn("ASSN_UPDATE_NEEDED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_UPDATE_NEEDED)
            Me.columnRES_UID_OWNER = New Global.System.Data.DataColumn("RES_UID_OWNER", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID_OWNER)
            Me.columnASSN_BUDGET_COST = New Global.System.Data.DataColumn("ASSN_BUDGET_COST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BUDGET_COST)
            Me.columnASSN_BUDGET_WORK = New Global.System.Data.DataColumn("ASSN_BUDGET_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BUDGET_WORK)
            Me.columnPROJ_NAME = New Global.System.Data.DataColumn("PROJ_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_NAME)
            Me.columnPROJ_OPT_CURRENCY_DIGITS = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_DIGITS)
            Me.columnPROJ_OPT_CURRENCY_POSITION = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_POSITION)
            Me.columnPROJ_OPT_CURRENCY_SYMBOL = New Global.System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_SYMBOL)
            Me.columnASSN_COST_VAR = New Global.System.Data.DataColumn("ASSN_COST_VAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_COST_VAR)
            Me.columnASSN_CV = New Global.System.Data.DataColumn("ASSN_CV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_CV)
            Me.columnASSN_HYPERLINK_FRIENDLY_NAME = New Global.System.Data.DataColumn("ASSN_HYPERLINK_FRIENDLY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_HYPERLINK_FRIENDLY_NAME)
            Me.columnASSN_HYPERLINK_ADDRESS = New Global.System.Data.DataColumn("ASSN_HYPERLINK_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_HYPERLINK_ADDRESS)
            Me.columnAssignmentHyperlinkHref = New Global.System.Data.DataColumn("AssignmentHyperlinkHref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssignmentHyperlinkHref)
            Me.columnASSN_NOTES = New Global.System.Data.DataColumn("ASSN_NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_NOTES)
            Me.columnASSN_SV = New Global.System.Data.DataColumn("ASSN_SV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_SV)
            Me.columnASSN_VAC = New Global.System.Data.DataColumn("ASSN_VAC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_VAC)
            Me.columnASSN_WORK_VAR = New Global.System.Data.DataColumn("ASSN_WORK_VAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_WORK_VAR)
            Me.columnRES_MATERIAL_LABEL = New Global.System.Data.DataColumn("RES_MATERIAL_LABEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_MATERIAL_LABEL)
            Me.columnRES_BOOKING_TYPE = New Global.System.Data.DataColumn("RES_BOOKING_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_BOOKING_TYPE)
            Me.columnRES_TYPE = New Global.System.Data.DataColumn("RES_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_TYPE)
            Me.columnRES_GROUP = New Global.System.Data.DataColumn("RES_GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_GROUP)
            Me.columnResourceIsGeneric = New Global.System.Data.DataColumn("ResourceIsGeneric", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResourceIsGeneric)
            Me.columnMOD_DATE = New Global.System.Data.DataColumn("MOD_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOD_DATE)
            Me.columnCREATED_DATE = New Global.System.Data.DataColumn("CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_DATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("AssignmentKey", New Global.System.Data.DataColumn() {Me.columnASSN_UID, Me.columnPROJ_UID}, true))
            Me.columnPROJ_UID.AllowDBNull = false
            Me.columnTASK_UID.AllowDBNull = false
            Me.columnASSN_UID.AllowDBNull = false
            Me.columnRES_UID.AllowDBNull = false
            Me.columnWASSN_LOCKDOWN_BY_MANAGER.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAssignmentRow() As AssignmentRow
            Return CType(Me.NewRow,AssignmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AssignmentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AssignmentRow)
        End Function
    End Class

    Partial Public Class ProjectCustomFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUSTOM_FIELD_UID As Global.System.Data.DataColumn
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_ID As Global.System.Data.DataColumn
        
        Private columnFIELD_TYPE_ENUM As Global.System.Data.DataColumn
        
        Private columnFLAG_VALUE As Global.System.Data.DataColumn
        
        Private columnTEXT_VALUE As Global.System.Data.DataColumn
        
        Private columnDATE_VALUE As Global.System.Data.DataColumn
        
        Private columnCODE_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_VALUE As Global.System.Data.DataColumn
        
        Private columnNUM_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_FMT As Global.System.Data.DataColumn
        
        Private columnINDICATOR_VALUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectCustomFields"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOM_FIELD_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_FIELD_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIELD_TYPE_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_TYPE_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAG_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEXT_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUR_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUR_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUR_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUR_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDICATOR_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDICATOR_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectCustomFieldsRow
            Get
                Return CType(Me.Rows(index),ProjectCustomFieldsRow)
            End Get
        End Property
        
        Public Event ProjectCustomFieldsRowChanging As ProjectCustomFieldsRowChangeEventHandler
        
        Public Event ProjectCustomFieldsRowChanged As ProjectCustomFieldsRowChangeEventHandler
        
        Public Event ProjectCustomFieldsRowDeleting As ProjectCustomFieldsRowChangeEventHandler
        
        Public Event ProjectCustomFieldsRowDeleted As ProjectCustomFieldsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectCustomFieldsRow(ByVal row As ProjectCustomFieldsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectCustomFieldsDataTable = CType(MyBase.Clone,ProjectCustomFieldsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectCustomFieldsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOM_FIELD_UID = MyBase.Columns("CUSTOM_FIELD_UID")
            Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
            Me.columnMD_PROP_UID = MyBase.Columns("MD_PROP_UID")
            Me.columnMD_PROP_ID = MyBase.Columns("MD_PROP_ID")
            Me.columnFIELD_TYPE_ENUM = MyBase.Columns("FIELD_TYPE_ENUM")
            Me.columnFLAG_VALUE = MyBase.Columns("FLAG_VALUE")
            Me.columnTEXT_VALUE = MyBase.Columns("TEXT_VALUE")
            Me.columnDATE_VALUE = MyBase.Columns("DATE_VALUE")
            Me.columnCODE_VALUE = MyBase.Columns("CODE_VALUE")
            Me.columnDUR_VALUE = MyBase.Columns("DUR_VALUE")
            Me.columnNUM_VALUE = MyBase.Columns("NUM_VALUE")
            Me.columnDUR_FMT = MyBase.Columns("DUR_FMT")
            Me.columnINDICATOR_VALUE = MyBase.Columns("INDICATOR_VALUE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOM_FIELD_UID = New Global.System.Data.DataColumn("CUSTOM_FIELD_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_FIELD_UID)
            Me.columnPROJ_UID = New Global.System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_UID)
            Me.columnMD_PROP_UID = New Global.System.Data.DataColumn("MD_PROP_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_UID)
            Me.columnMD_PROP_ID = New Global.System.Data.DataColumn("MD_PROP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_ID)
            Me.columnFIELD_TYPE_ENUM = New Global.System.Data.DataColumn("FIELD_TYPE_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIELD_TYPE_ENUM)
            Me.columnFLAG_VALUE = New Global.System.Data.DataColumn("FLAG_VALUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAG_VALUE)
            Me.columnTEXT_VALUE = New Global.System.Data.DataColumn("TEXT_VALUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT_VALUE)
            Me.columnDATE_VALUE = New Global.System.Data.DataColumn("DATE_VALUE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_VALUE)
            Me.columnCODE_VALUE = New Global.System.Data.DataColumn("CODE_VALUE", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_VALUE)
            Me.columnDUR_VALUE = New Global.System.Data.DataColumn("DUR_VALUE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUR_VALUE)
            Me.columnNUM_VALUE = New Global.System.Data.DataColumn("NUM_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_VALUE)
            Me.columnDUR_FMT = New Global.System.Data.DataColumn("DUR_FMT", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUR_FMT)
            Me.columnINDICATOR_VALUE = New Global.System.Data.DataColumn("INDICATOR_VALUE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDICATOR_VALUE)
            Me.columnCUSTOM_FIELD_UID.AllowDBNull = false
            Me.columnCUSTOM_FIELD_UID.Unique = true
            Me.columnPROJ_UID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectCustomFieldsRow() As ProjectCustomFieldsRow
            Return CType(Me.NewRow,ProjectCustomFieldsRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class DependencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLINK_UID As Global.System.Data.DataColumn
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnLINK_PRED_UID As Global.System.Data.DataColumn
        
        Private columnLINK_SUCC_UID As Global.System.Data.DataColumn
        
        Private columnLINK_TYPE As Global.System.Data.DataColumn
        
        Private columnLINK_LAG As Global.System.Data.DataColumn
        
        Private columnLINK_LAG_FMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Dependency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINK_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINK_PRED_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINK_PRED_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINK_SUCC_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINK_SUCC_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINK_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINK_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINK_LAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINK_LAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINK_LAG_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINK_LAG_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DependencyRow
            Get
                Return CType(Me.Rows(index),DependencyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDependencyRow(ByVal row As DependencyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DependencyDataTable = CType(MyBase.Clone,DependencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DependencyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLINK_UID = MyBase.Columns("LINK_UID")
            Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
            Me.columnLINK_PRED_UID = MyBase.Columns("LINK_PRED_UID")
            Me.columnLINK_SUCC_UID = MyBase.Columns("LINK_SUCC_UID")
            Me.columnLINK_TYPE = MyBase.Columns("LINK_TYPE")
            Me.columnLINK_LAG = MyBase.Columns("LINK_LAG")
            Me.columnLINK_LAG_FMT = MyBase.Columns("LINK_LAG_FMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLINK_UID = New Global.System.Data.DataColumn("LINK_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINK_UID)
            Me.columnPROJ_UID = New Global.System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_UID)
            Me.columnLINK_PRED_UID = New Global.System.Data.DataColumn("LINK_PRED_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINK_PRED_UID)
            Me.columnLINK_SUCC_UID = New Global.System.Data.DataColumn("LINK_SUCC_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINK_SUCC_UID)
            Me.columnLINK_TYPE = New Global.System.Data.DataColumn("LINK_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINK_TYPE)
            Me.columnLINK_LAG = New Global.System.Data.DataColumn("LINK_LAG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINK_LAG)
            Me.columnLINK_LAG_FMT = New Global.System.Data.DataColumn("LINK_LAG_FMT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINK_LAG_FMT)
            Me.columnLINK_UID.AllowDBNull = false
            Me.columnPROJ_UID.AllowDBNull = false
            Me.columnLINK_PRED_UID.AllowDBNull = false
            Me.columnLINK_SUCC_UID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDependencyRow() As DependencyRow
            Return CType(Me.NewRow,DependencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DependencyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DependencyRow)
        End Function
    End Class
End Class
End Namespace
