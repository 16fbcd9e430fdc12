Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_RMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_RMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPROJ_ID = New Global.System.Data.DataColumn("PROJ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_ID)
            Me.columnTASK_UID = New Global.System.Data.DataColumn("TASK_UID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_UID)
            Me.columnTASK_ID = New Global.System.Data.DataColumn("TASK_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ID)
            Me.columnTASK_PARENT_UID = New Global.System.Data.DataColumn("TASK_PARENT_UID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PARENT_UID)
            Me.columnTASK_GUID = New Global.System.Data.DataColumn("TASK_GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_GUID)
            Me.columnTASK_START_DATE = New Global.System.Data.DataColumn("TASK_START_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_START_DATE)
            Me.columnTASK_FINISH_DATE = New Global.System.Data.DataColumn("TASK_FINISH_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FINISH_DATE)
            Me.columnTASK_WBS = New Global.System.Data.DataColumn("TASK_WBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_WBS)
            Me.columnTASK_NAME = New Global.System.Data.DataColumn("TASK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NAME)
            Me.columnTASK_RES_NAME = New Global.System.Data.DataColumn("TASK_RES_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_RES_NAME)
            Me.columnTASK_OUTLINE_LEVEL = New Global.System.Data.DataColumn("TASK_OUTLINE_LEVEL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_OUTLINE_LEVEL)
            Me.columnTASK_OUTLINE_NUM = New Global.System.Data.DataColumn("TASK_OUTLINE_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_OUTLINE_NUM)
            Me.columnTASK_PCT_COMP = New Global.System.Data.DataColumn("TASK_PCT_COMP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PCT_COMP)
            Me.columnTASK_PCT_WORK_COMP = New Global.System.Data.DataColumn("TASK_PCT_WORK_COMP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PCT_WORK_COMP)
            Me.columnTASK_PHY_PCT_COMP = New Global.System.Data.DataColumn("TASK_PHY_PCT_COMP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_PHY_PCT_COMP)
            Me.columnTASK_ACT_START = New Global.System.Data.DataColumn("TASK_ACT_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_START)
            Me.columnTASK_ACT_FINISH = New Global.System.Data.DataColumn("TASK_ACT_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_FINISH)
            Me.columnTASK_WORK = New Global.System.Data.DataColumn("TASK_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_WORK)
            Me.columnTASK_ACT_WORK = New Global.System.Data.DataColumn("TASK_ACT_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_WORK)
            Me.columnTASK_REM_WORK = New Global.System.Data.DataColumn("TASK_REM_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REM_WORK)
            Me.columnTASK_DUR = New Global.System.Data.DataColumn("TASK_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DUR)
            Me.columnTASK_ACT_DUR = New Global.System.Data.DataColumn("TASK_ACT_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_ACT_DUR)
            Me.columnTASK_REM_DUR = New Global.System.Data.DataColumn("TASK_REM_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_REM_DUR)
            Me.columnTASK_FIXED_COST = New Global.System.Data.DataColumn("TASK_FIXED_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FIXED_COST)
            Me.columnTASK_COST = New Global.System.Data.DataColumn("TASK_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST)
            Me.columnTASK_COST1 = New Global.System.Data.DataColumn("TASK_COST1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST1)
            Me.columnTASK_COST2 = New Global.System.Data.DataColumn("TASK_COST2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST2)
            Me.columnTASK_COST3 = New Global.System.Data.DataColumn("TASK_COST3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST3)
            Me.columnTASK_COST4 = New Global.System.Data.DataColumn("TASK_COST4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST4)
            Me.columnTASK_COST5 = New Global.System.Data.DataColumn("TASK_COST5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST5)
            Me.columnTASK_COST6 = New Global.System.Data.DataColumn("TASK_COST6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST6)
            Me.columnTASK_COST7 = New Global.System.Data.DataColumn("TASK_COST7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST7)
            Me.columnTASK_COST8 = New Global.System.Data.DataColumn("TASK_COST8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST8)
            Me.columnTASK_COST9 = New Global.System.Data.DataColumn("TASK_COST9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST9)
            Me.columnTASK_COST10 = New Global.System.Data.DataColumn("TASK_COST10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_COST10)
            Me.columnTASK_FLAG1 = New Global.System.Data.DataColumn("TASK_FLAG1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG1)
            Me.columnTASK_FLAG2 = New Global.System.Data.DataColumn("TASK_FLAG2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG2)
            Me.columnTASK_FLAG3 = New Global.System.Data.DataColumn("TASK_FLAG3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG3)
            Me.columnTASK_FLAG4 = New Global.System.Data.DataColumn("TASK_FLAG4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG4)
            Me.columnTASK_FLAG5 = New Global.System.Data.DataColumn("TASK_FLAG5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG5)
            Me.columnTASK_FLAG6 = New Global.System.Data.DataColumn("TASK_FLAG6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG6)
            Me.columnTASK_FLAG7 = New Global.System.Data.DataColumn("TASK_FLAG7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG7)
            Me.columnTASK_FLAG8 = New Global.System.Data.DataColumn("TASK_FLAG8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG8)
            Me.columnTASK_FLAG9 = New Global.System.Data.DataColumn("TASK_FLAG9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG9)
            Me.columnTASK_FLAG10 = New Global.System.Data.DataColumn("TASK_FLAG10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_FLAG10)
            Me.columnTASK_NUM1 = New Global.System.Data.DataColumn("TASK_NUM1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM1)
            Me.columnTASK_NUM2 = New Global.System.Data.DataColumn("TASK_NUM2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM2)
            Me.columnTASK_NUM3 = New Global.System.Data.DataColumn("TASK_NUM3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM3)
            Me.columnTASK_NUM4 = New Global.System.Data.DataColumn("TASK_NUM4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM4)
            Me.columnTASK_NUM5 = New Global.System.Data.DataColumn("TASK_NUM5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM5)
            Me.columnTASK_NUM6 = New Global.System.Data.DataColumn("TASK_NUM6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM6)
            Me.columnTASK_NUM7 = New Global.System.Data.DataColumn("TASK_NUM7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM7)
            Me.columnTASK_NUM8 = New Global.System.Data.DataColumn("TASK_NUM8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM8)
            Me.columnTASK_NUM9 = New Global.System.Data.DataColumn("TASK_NUM9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM9)
            Me.columnTASK_NUM10 = New Global.System.Data.DataColumn("TASK_NUM10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM10)
            Me.columnTASK_NUM11 = New Global.System.Data.DataColumn("TASK_NUM11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM11)
            Me.columnTASK_NUM12 = New Global.System.Data.DataColumn("TASK_NUM12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM12)
            Me.columnTASK_NUM13 = New Global.System.Data.DataColumn("TASK_NUM13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM13)
            Me.columnTASK_NUM14 = New Global.System.Data.DataColumn("TASK_NUM14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM14)
            Me.columnTASK_NUM15 = New Global.System.Data.DataColumn("TASK_NUM15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM15)
            Me.columnTASK_NUM16 = New Global.System.Data.DataColumn("TASK_NUM16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM16)
            Me.columnTASK_NUM17 = New Global.System.Data.DataColumn("TASK_NUM17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM17)
            Me.columnTASK_NUM18 = New Global.System.Data.DataColumn("TASK_NUM18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM18)
            Me.columnTASK_NUM19 = New Global.System.Data.DataColumn("TASK_NUM19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM19)
            Me.columnTASK_NUM20 = New Global.System.Data.DataColumn("TASK_NUM20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NUM20)
            Me.columnTASK_DATE1 = New Global.System.Data.DataColumn("TASK_DATE1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE1)
            Me.columnTASK_DATE2 = New Global.System.Data.DataColumn("TASK_DATE2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE2)
            Me.columnTASK_DATE3 = New Global.System.Data.DataColumn("TASK_DATE3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE3)
            Me.columnTASK_DATE4 = New Global.System.Data.DataColumn("TASK_DATE4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE4)
            Me.columnTASK_DATE5 = New Global.System.Data.DataColumn("TASK_DATE5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE5)
            Me.columnTASK_DATE6 = New Global.System.Data.DataColumn("TASK_DATE6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE6)
            Me.columnTASK_DATE7 = New Global.System.Data.DataColumn("TASK_DATE7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE7)
            Me.columnTASK_DATE8 = New Global.System.Data.DataColumn("TASK_DATE8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE8)
            Me.columnTASK_DATE9 = New Global.System.Data.DataColumn("TASK_DATE9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE9)
            Me.columnTASK_DATE10 = New Global.System.Data.DataColumn("TASK_DATE10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DATE10)
            Me.columnTASK_TEXT1 = New Global.System.Data.DataColumn("TASK_TEXT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT1)
            Me.columnTASK_TEXT2 = New Global.System.Data.DataColumn("TASK_TEXT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT2)
            Me.columnTASK_TEXT3 = New Global.System.Data.DataColumn("TASK_TEXT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT3)
            Me.columnTASK_TEXT4 = New Global.System.Data.DataColumn("TASK_TEXT4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT4)
            Me.columnTASK_TEXT5 = New Global.System.Data.DataColumn("TASK_TEXT5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT5)
            Me.columnTASK_TEXT6 = New Global.System.Data.DataColumn("TASK_TEXT6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT6)
            Me.columnTASK_TEXT7 = New Global.System.Data.DataColumn("TASK_TEXT7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT7)
            Me.columnTASK_TEXT8 = New Global.System.Data.DataColumn("TASK_TEXT8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT8)
            Me.columnTASK_TEXT9 = New Global.System.Data.DataColumn("TASK_TEXT9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT9)
            Me.columnTASK_TEXT10 = New Global.System.Data.DataColumn("TASK_TEXT10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT10)
            Me.columnTASK_TEXT11 = New Global.System.Data.DataColumn("TASK_TEXT11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT11)
            Me.columnTASK_TEXT12 = New Global.System.Data.DataColumn("TASK_TEXT12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT12)
            Me.columnTASK_TEXT13 = New Global.System.Data.DataColumn("TASK_TEXT13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT13)
            Me.columnTASK_TEXT14 = New Global.System.Data.DataColumn("TASK_TEXT14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT14)
            Me.columnTASK_TEXT15 = New Global.System.Data.DataColumn("TASK_TEXT15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT15)
            Me.columnTASK_TEXT16 = New Global.System.Data.DataColumn("TASK_TEXT16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT16)
            Me.columnTASK_TEXT17 = New Global.System.Data.DataColumn("TASK_TEXT17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT17)
            Me.columnTASK_TEXT18 = New Global.System.Data.DataColumn("TASK_TEXT18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT18)
            Me.columnTASK_TEXT19 = New Global.System.Data.DataColumn("TASK_TEXT19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT19)
            Me.columnTASK_TEXT20 = New Global.System.Data.DataColumn("TASK_TEXT20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_TEXT20)
            Me.columnTASK_BASE_DUR = New Global.System.Data.DataColumn("TASK_BASE_DUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BASE_DUR)
            Me.columnTASK_BASE_START = New Global.System.Data.DataColumn("TASK_BASE_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BASE_START)
            Me.columnTASK_BASE_FINISH = New Global.System.Data.DataColumn("TASK_BASE_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BASE_FINISH)
            Me.columnTASK_BASE_WORK = New Global.System.Data.DataColumn("TASK_BASE_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BASE_WORK)
            Me.columnTASK_BASE_COST = New Global.System.Data.DataColumn("TASK_BASE_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_BASE_COST)
            Me.columnTASK_DEADLINE = New Global.System.Data.DataColumn("TASK_DEADLINE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_DEADLINE)
            Me.columnTASK_NOTES = New Global.System.Data.DataColumn("TASK_NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_NOTES)
            Me.columnTASK_IS_MILESTONE = New Global.System.Data.DataColumn("TASK_IS_MILESTONE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_MILESTONE)
            Me.columnTASK_IS_SUMMARY = New Global.System.Data.DataColumn("TASK_IS_SUMMARY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_SUMMARY)
            Me.columnTASK_IS_SUBPROJ = New Global.System.Data.DataColumn("TASK_IS_SUBPROJ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_IS_SUBPROJ)
            Me.columnchange_flag = New Global.System.Data.DataColumn("change_flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchange_flag)
            Me.columnPM_TASK_GUID = New Global.System.Data.DataColumn("PM_TASK_GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_TASK_GUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTASK_GUID}, true))
            Me.columnTASK_GUID.AllowDBNull = false
            Me.columnTASK_GUID.Unique = true
            Me.columnTASK_GUID.MaxLength = 50
            Me.columnTASK_WBS.MaxLength = 255
            Me.columnTASK_NAME.MaxLength = 255
            Me.columnTASK_RES_NAME.MaxLength = 255
            Me.columnTASK_OUTLINE_NUM.MaxLength = 255
            Me.columnTASK_TEXT1.MaxLength = 255
            Me.columnTASK_TEXT2.MaxLength = 255
            Me.columnTASK_TEXT3.MaxLength = 255
            Me.columnTASK_TEXT4.MaxLength = 255
            Me.columnTASK_TEXT5.MaxLength = 255
            Me.columnTASK_TEXT6.MaxLength = 255
            Me.columnTASK_TEXT7.MaxLength = 255
            Me.columnTASK_TEXT8.MaxLength = 255
            Me.columnTASK_TEXT9.MaxLength = 255
            Me.columnTASK_TEXT10.MaxLength = 255
            Me.columnTASK_TEXT11.MaxLength = 255
            Me.columnTASK_TEXT12.MaxLength = 255
            Me.columnTASK_TEXT13.MaxLength = 255
            Me.columnTASK_TEXT14.MaxLength = 255
            Me.columnTASK_TEXT15.MaxLength = 255
            Me.columnTASK_TEXT16.MaxLength = 255
            Me.columnTASK_TEXT17.MaxLength = 255
            Me.columnTASK_TEXT18.MaxLength = 255
            Me.columnTASK_TEXT19.MaxLength = 255
            Me.columnTASK_TEXT20.MaxLength = 255
            Me.columnTASK_NOTES.MaxLength = 255
            Me.columnPM_TASK_GUID.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTASKS_RMRow() As TASKS_RMRow
            Return CType(Me.NewRow,TASKS_RMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TASKS_RMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TASKS_RMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TASKS_RMRowChanged(Me, New TASKS_RMRowChangeEvent(CType(e.Row,TASKS_RMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TASKS_RMRowChanging(Me, New TASKS_RMRowChangeEvent(CType(e.Row,TASKS_RMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TASKS_RMRowDeleted(Me, New TASKS_RMRowChangeEvent(CType(e.Row,TASKS_RMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TASKS_RMRowDeleting(Me, New TASKS_RMRowChangeEvent(CType(e.Row,TASKS_RMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTASKS_RMRow(ByVal row As TASKS_RMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RL = New RL()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TASKS_RMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
