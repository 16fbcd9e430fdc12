Option Strict Off
Option Explicit On

Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_ASSIGNMENTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_ASSIGNMENTSRow)
        
        Private columnPROJ_ID As Global.System.Data.DataColumn
        
        Private columnTASK_UID As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnTASK_GUID As Global.System.Data.DataColumn
        
        Private columnRES_GUID As Global.System.Data.DataColumn
        
        Private columnASSN_GUID As Global.System.Data.DataColumn
        
        Private columnASSN_START_DATE As Global.System.Data.DataColumn
        
        Private columnASSN_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnASSN_WBS As Global.System.Data.DataColumn
        
        Private columnASSN_TASK_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_SUMTASK_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_RES_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_OUTLINE_NUM As Global.System.Data.DataColumn
        
        Private columnASSN_PCT_WORK_COMP As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_START As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_FINISH As Global.System.Data.DataColumn
        
        Private columnASSN_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_REM_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_COST As Global.System.Data.DataColumn
        
        Private columnASSN_COST1 As Global.System.Data.DataColumn
        
        Private columnASSN_COST2 As Global.System.Data.DataColumn
        
        Private columnASSN_COST3 As Global.System.Data.DataColumn
        
        Private columnASSN_COST4 As Global.System.Data.DataColumn
        
        Private columnASSN_COST5 As Global.System.Data.DataColumn
        
        Private columnASSN_COST6 As Global.System.Data.DataColumn
        
        Private columnASSN_COST7 As Global.System.Data.DataColumn
        
        Private columnASSN_COST8 As Global.System.Data.DataColumn
        
        Private columnASSN_COST9 As Global.System.Data.DataColumn
        
        Private columnASSN_COST10 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG1 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG2 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG3 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG4 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG5 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG6 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG7 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG8 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG9 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG10 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG11 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG12 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG13 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG14 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG15 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG16 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG17 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG18 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG19 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG20 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM1 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM2 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM3 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM4 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM5 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM6 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM7 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM8 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM9 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM10 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM11 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM12 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM13 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM14 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM15 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM16 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM17 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM18 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM19 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM20 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE1 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE2 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE3 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE4 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE5 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE6 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE7 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE8 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE9 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE10 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT1 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT2 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT3 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT4 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT5 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT6 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT7 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT8 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT9 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT10 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT11 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT12 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT13 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT14 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT15 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT16 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT17 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT18 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT19 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT20 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT21 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT22 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT23 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT24 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT25 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT26 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT27 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT28 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT29 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT30 As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_START As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_FINISH As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE1_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE2_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE3_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE4_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE5_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE6_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE7_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE8_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE9_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE10_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE1_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE2_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE3_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE4_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE5_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE6_COST As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPROJ_ID = MyBase.Columns("PROJ_ID")
            Me.columnTASK_UID = MyBase.Columns("TASK_UID")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnTASK_GUID = MyBase.Columns("TASK_GUID")
            Me.columnRES_GUID = MyBase.Columns("RES_GUID")
            Me.columnASSN_GUID = MyBase.Columns("ASSN_GUID")
            Me.columnASSN_START_DATE = MyBase.Columns("ASSN_START_DATE")
            Me.columnASSN_FINISH_DATE = MyBase.Columns("ASSN_FINISH_DATE")
            Me.columnASSN_WBS = MyBase.Columns("ASSN_WBS")
            Me.columnASSN_TASK_NAME = MyBase.Columns("ASSN_TASK_NAME")
            Me.columnASSN_SUMTASK_NAME = MyBase.Columns("ASSN_SUMTASK_NAME")
            Me.columnASSN_RES_NAME = MyBase.Columns("ASSN_RES_NAME")
            Me.columnASSN_OUTLINE_NUM = MyBase.Columns("ASSN_OUTLINE_NUM")
            Me.columnASSN_PCT_WORK_COMP = MyBase.Columns("ASSN_PCT_WORK_COMP")
            Me.columnASSN_ACT_START = MyBase.Columns("ASSN_ACT_START")
            Me.columnASSN_ACT_FINISH = MyBase.Columns("ASSN_ACT_FINISH")
            Me.columnASSN_WORK = MyBase.Columns("ASSN_WORK")
            Me.columnASSN_ACT_WORK = MyBase.Columns("ASSN_ACT_WORK")
            Me.columnASSN_REM_WORK = MyBase.Columns("ASSN_REM_WORK")
            Me.columnASSN_COST = MyBase.Columns("ASSN_COST")
            Me.columnASSN_COST1 = MyBase.Columns("ASSN_COST1")
            Me.columnASSN_COST2 = MyBase.Columns("ASSN_COST2")
            Me.columnASSN_COST3 = MyBase.Columns("ASSN_COST3")
            Me.columnASSN_COST4 = MyBase.Columns("ASSN_COST4")
            Me.columnASSN_COST5 = MyBase.Columns("ASSN_COST5")
            Me.columnASSN_COST6 = MyBase.Columns("ASSN_COST6")
            Me.columnASSN_COST7 = MyBase.Columns("ASSN_COST7")
            Me.columnASSN_COST8 = MyBase.Columns("ASSN_COST8")
            Me.columnASSN_COST9 = MyBase.Columns("ASSN_COST9")
            Me.columnASSN_COST10 = MyBase.Columns("ASSN_COST10")
            Me.columnASSN_FLAG1 = MyBase.Columns("ASSN_FLAG1")
            Me.columnASSN_FLAG2 = MyBase.Columns("ASSN_FLAG2")
            Me.columnASSN_FLAG3 = MyBase.Columns("ASSN_FLAG3")
            Me.columnASSN_FLAG4 = MyBase.Columns("ASSN_FLAG4")
            Me.columnASSN_FLAG5 = MyBase.Columns("ASSN_FLAG5")
            Me.columnASSN_FLAG6 = MyBase.Columns("ASSN_FLAG6")
            Me.columnASSN_FLAG7 = MyBase.Columns("ASSN_FLAG7")
            Me.columnASSN_FLAG8 = MyBase.Columns("ASSN_FLAG8")
            Me.columnASSN_FLAG9 = MyBase.Columns("ASSN_FLAG9")
            Me.columnASSN_FLAG10 = MyBase.Columns("ASSN_FLAG10")
            Me.columnASSN_FLAG11 = MyBase.Columns("ASSN_FLAG11")
            Me.columnASSN_FLAG12 = MyBase.Columns("ASSN_FLAG12")
            Me.columnASSN_FLAG13 = MyBase.Columns("ASSN_FLAG13")
            Me.columnASSN_FLAG14 = MyBase.Columns("ASSN_FLAG14")
            Me.columnASSN_FLAG15 = MyBase.Columns("ASSN_FLAG15")
            Me.columnASSN_FLAG16 = MyBase.Columns("ASSN_FLAG16")
            Me.columnASSN_FLAG17 = MyBase.Columns("ASSN_FLAG17")
            Me.columnASSN_FLAG18 = MyBase.Columns("ASSN_FLAG18")
            Me.columnASSN_FLAG19 = MyBase.Columns("ASSN_FLAG19")
            Me.columnASSN_FLAG20 = MyBase.Columns("ASSN_FLAG20")
            Me.columnASSN_NUM1 = MyBase.Columns("ASSN_NUM1")
            Me.columnASSN_NUM2 = MyBase.Columns("ASSN_NUM2")
            Me.columnASSN_NUM3 = MyBase.Columns("ASSN_NUM3")
            Me.columnASSN_NUM4 = MyBase.Columns("ASSN_NUM4")
            Me.columnASSN_NUM5 = MyBase.Columns("ASSN_NUM5")
            Me.columnASSN_NUM6 = MyBase.Columns("ASSN_NUM6")
            Me.columnASSN_NUM7 = MyBase.Columns("ASSN_NUM7")
            Me.columnASSN_NUM8 = MyBase.Columns("ASSN_NUM8")
            Me.columnASSN_NUM9 = MyBase.Columns("ASSN_NUM9")
            Me.columnASSN_NUM10 = MyBase.Columns("ASSN_NUM10")
            Me.columnASSN_NUM11 = MyBase.Columns("ASSN_NUM11")
            Me.columnASSN_NUM12 = MyBase.Columns("ASSN_NUM12")
            Me.columnASSN_NUM13 = MyBase.Columns("ASSN_NUM13")
            Me.columnASSN_NUM14 = MyBase.Columns("ASSN_NUM14")
            Me.columnASSN_NUM15 = MyBase.Columns("ASSN_NUM15")
            Me.columnASSN_NUM16 = MyBase.Columns("ASSN_NUM16")
            Me.columnASSN_NUM17 = MyBase.Columns("ASSN_NUM17")
            Me.columnASSN_NUM18 = MyBase.Columns("ASSN_NUM18")
            Me.columnASSN_NUM19 = MyBase.Columns("ASSN_NUM19")
            Me.columnASSN_NUM20 = MyBase.Columns("ASSN_NUM20")
            Me.columnASSN_DATE1 = MyBase.Columns("ASSN_DATE1")
            Me.columnASSN_DATE2 = MyBase.Columns("ASSN_DATE2")
            Me.columnASSN_DATE3 = MyBase.Columns("ASSN_DATE3")
            Me.columnASSN_DATE4 = MyBase.Columns("ASSN_DATE4")
            Me.columnASSN_DATE5 = MyBase.Columns("ASSN_DATE5")
            Me.columnASSN_DATE6 = MyBase.Columns("ASSN_DATE6")
            Me.columnASSN_DATE7 = MyBase.Columns("ASSN_DATE7")
            Me.columnASSN_DATE8 = MyBase.Columns("ASSN_DATE8")
            Me.columnASSN_DATE9 = MyBase.Columns("ASSN_DATE9")
            Me.columnASSN_DATE10 = MyBase.Columns("ASSN_DATE10")
            Me.columnASSN_TEXT1 = MyBase.Columns("ASSN_TEXT1")
            Me.columnASSN_TEXT2 = MyBase.Columns("ASSN_TEXT2")
            Me.columnASSN_TEXT3 = MyBase.Columns("ASSN_TEXT3")
            Me.columnASSN_TEXT4 = MyBase.Columns("ASSN_TEXT4")
            Me.columnASSN_TEXT5 = MyBase.Columns("ASSN_TEXT5")
            Me.columnASSN_TEXT6 = MyBase.Columns("ASSN_TEXT6")
            Me.columnASSN_TEXT7 = MyBase.Columns("ASSN_TEXT7")
            Me.columnASSN_TEXT8 = MyBase.Columns("ASSN_TEXT8")
            Me.columnASSN_TEXT9 = MyBase.Columns("ASSN_TEXT9")
            Me.columnASSN_TEXT10 = MyBase.Columns("ASSN_TEXT10")
            Me.columnASSN_TEXT11 = MyBase.Columns("ASSN_TEXT11")
            Me.columnASSN_TEXT12 = MyBase.Columns("ASSN_TEXT12")
            Me.columnASSN_TEXT13 = MyBase.Columns("ASSN_TEXT13")
            Me.columnASSN_TEXT14 = MyBase.Columns("ASSN_TEXT14")
            Me.columnASSN_TEXT15 = MyBase.Columns("ASSN_TEXT15")
            Me.columnASSN_TEXT16 = MyBase.Columns("ASSN_TEXT16")
            Me.columnASSN_TEXT17 = MyBase.Columns("ASSN_TEXT17")
            Me.columnASSN_TEXT18 = MyBase.Columns("ASSN_TEXT18")
            Me.columnASSN_TEXT19 = MyBase.Columns("ASSN_TEXT19")
            Me.columnASSN_TEXT20 = MyBase.Columns("ASSN_TEXT20")
            Me.columnASSN_TEXT21 = MyBase.Columns("ASSN_TEXT21")
            Me.columnASSN_TEXT22 = MyBase.Columns("ASSN_TEXT22")
            Me.columnASSN_TEXT23 = MyBase.Columns("ASSN_TEXT23")
            Me.columnASSN_TEXT24 = MyBase.Columns("ASSN_TEXT24")
            Me.columnASSN_TEXT25 = MyBase.Columns("ASSN_TEXT25")
            Me.columnASSN_TEXT26 = MyBase.Columns("ASSN_TEXT26")
            Me.columnASSN_TEXT27 = MyBase.Columns("ASSN_TEXT27")
            Me.columnASSN_TEXT28 = MyBase.Columns("ASSN_TEXT28")
            Me.columnASSN_TEXT29 = MyBase.Columns("ASSN_TEXT29")
            Me.columnASSN_TEXT30 = MyBase.Columns("ASSN_TEXT30")
            Me.columnASSN_BASE_START = MyBase.Columns("ASSN_BASE_START")
            Me.columnASSN_BASE_FINISH = MyBase.Columns("ASSN_BASE_FINISH")
            Me.columnASSN_BASE_WORK = MyBase.Columns("ASSN_BASE_WORK")
            Me.columnASSN_BASE1_WORK = MyBase.Columns("ASSN_BASE1_WORK")
            Me.columnASSN_BASE2_WORK = MyBase.Columns("ASSN_BASE2_WORK")
            Me.columnASSN_BASE3_WORK = MyBase.Columns("ASSN_BASE3_WORK")
            Me.columnASSN_BASE4_WORK = MyBase.Columns("ASSN_BASE4_WORK")
            Me.columnASSN_BASE5_WORK = MyBase.Columns("ASSN_BASE5_WORK")
            Me.columnASSN_BASE6_WORK = MyBase.Columns("ASSN_BASE6_WORK")
            Me.columnASSN_BASE7_WORK = MyBase.Columns("ASSN_BASE7_WORK")
            Me.columnASSN_BASE8_WORK = MyBase.Columns("ASSN_BASE8_WORK")
            Me.columnASSN_BASE9_WORK = MyBase.Columns("ASSN_BASE9_WORK")
            Me.columnASSN_BASE10_WORK = MyBase.Columns("ASSN_BASE10_WORK")
            Me.columnASSN_BASE_COST = MyBase.Columns("ASSN_BASE_COST")
            Me.columnASSN_BASE1_COST = MyBase.Columns("ASSN_BASE1_COST")
            Me.columnASSN_BASE2_COST = MyBase.Columns("ASSN_BASE2_COST")
            Me.columnASSN_BASE3_COST = MyBase.Columns("ASSN_BASE3_COST")
            Me.columnASSN_BASE4_COST = MyBase.Columns("ASSN_BASE4_COST")
            Me.columnASSN_BASE5_COST = MyBase.Columns("ASSN_BASE5_COST")
            Me.columnASSN_BASE6_COST = MyBase.Columns("ASSN_BASE6_COST")
            Me.columnASSN_BASE7_COST = MyBase.Columns("ASSN_BASE7_COST")
            Me.columnASSN_BASE8_COST = MyBase.Columns("ASSN_BASE8_COST")
            Me.columnASSN_BASE9_COST = MyBase.Columns("ASSN_BASE9_COST")
            Me.columnASSN_BASE10_COST = MyBase.Columns("ASSN_BASE10_COST")
            Me.columnASSN_NOTES = MyBase.Columns("ASSN_NOTES")
            Me.columnASSN_UNITS = MyBase.Columns("ASSN_UNITS")
            Me.columnchange_flag = MyBase.Columns("change_flag")
        End Sub
        
    End Class
    
End Class
