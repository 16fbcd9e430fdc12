Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TASKS_RMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_RMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTASKS_RMRow(ByVal row As TASKS_RMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTASKS_RMRow(
                    ByVal PROJ_ID As Integer,
                    ByVal TASK_UID As Integer,
                    ByVal TASK_ID As Integer,
                    ByVal TASK_PARENT_UID As Integer,
                    ByVal TASK_GUID As String,
                    ByVal TASK_START_DATE As Date,
                    ByVal TASK_FINISH_DATE As Date,
                    ByVal TASK_WBS As String,
                    ByVal TASK_NAME As String,
                    ByVal TASK_RES_NAME As String,
                    ByVal TASK_OUTLINE_LEVEL As Short,
                    ByVal TASK_OUTLINE_NUM As String,
                    ByVal TASK_PCT_COMP As Short,
                    ByVal TASK_PCT_WORK_COMP As Short,
                    ByVal TASK_PHY_PCT_COMP As Short,
                    ByVal TASK_ACT_START As Date,
                    ByVal TASK_ACT_FINISH As Date,
                    ByVal TASK_WORK As Decimal,
                    ByVal TASK_ACT_WORK As Decimal,
                    ByVal TASK_REM_WORK As Decimal,
                    ByVal TASK_DUR As Integer,
                    ByVal TASK_ACT_DUR As Integer,
                    ByVal TASK_REM_DUR As Integer,
                    ByVal TASK_FIXED_COST As Decimal,
                    ByVal TASK_COST As Decimal,
                    ByVal TASK_COST1 As Decimal,
                    ByVal TASK_COST2 As Decimal,
                    ByVal TASK_COST3 As Decimal,
                    ByVal TASK_COST4 As Decimal,
                    ByVal TASK_COST5 As Decimal,
                    ByVal TASK_COST6 As Decimal,
                    ByVal TASK_COST7 As Decimal,
                    ByVal TASK_COST8 As Decimal,
                    ByVal TASK_COST9 As Decimal,
                    ByVal TASK_COST10 As Decimal,
                    ByVal TASK_FLAG1 As Boolean,
                    ByVal TASK_FLAG2 As Boolean,
                    ByVal TASK_FLAG3 As Boolean,
                    ByVal TASK_FLAG4 As Boolean,
                    ByVal TASK_FLAG5 As Boolean,
                    ByVal TASK_FLAG6 As Boolean,
                    ByVal TASK_FLAG7 As Boolean,
                    ByVal TASK_FLAG8 As Boolean,
                    ByVal TASK_FLAG9 As Boolean,
                    ByVal TASK_FLAG10 As Boolean,
                    ByVal TASK_NUM1 As Decimal,
                    ByVal TASK_NUM2 As Decimal,
                    ByVal TASK_NUM3 As Decimal,
                    ByVal TASK_NUM4 As Decimal,
                    ByVal TASK_NUM5 As Decimal,
                    ByVal TASK_NUM6 As Decimal,
                    ByVal TASK_NUM7 As Decimal,
                    ByVal TASK_NUM8 As Decimal,
                    ByVal TASK_NUM9 As Decimal,
                    ByVal TASK_NUM10 As Decimal,
                    ByVal TASK_NUM11 As Decimal,
                    ByVal TASK_NUM12 As Decimal,
                    ByVal TASK_NUM13 As Decimal,
                    ByVal TASK_NUM14 As Decimal,
                    ByVal TASK_NUM15 As Decimal,
                    ByVal TASK_NUM16 As Decimal,
                    ByVal TASK_NUM17 As Decimal,
                    ByVal TASK_NUM18 As Decimal,
                    ByVal TASK_NUM19 As Decimal,
                    ByVal TASK_NUM20 As Decimal,
                    ByVal TASK_DATE1 As Date,
                    ByVal TASK_DATE2 As Date,
                    ByVal TASK_DATE3 As Date,
                    ByVal TASK_DATE4 As Date,
                    ByVal TASK_DATE5 As Date,
                    ByVal TASK_DATE6 As Date,
                    ByVal TASK_DATE7 As Date,
                    ByVal TASK_DATE8 As Date,
                    ByVal TASK_DATE9 As Date,
                    ByVal TASK_DATE10 As Date,
                    ByVal TASK_TEXT1 As String,
                    ByVal TASK_TEXT2 As String,
                    ByVal TASK_TEXT3 As String,
                    ByVal TASK_TEXT4 As String,
                    ByVal TASK_TEXT5 As String,
                    ByVal TASK_TEXT6 As String,
                    ByVal TASK_TEXT7 As String,
                    ByVal TASK_TEXT8 As String,
                    ByVal TASK_TEXT9 As String,
                    ByVal TASK_TEXT10 As String,
                    ByVal TASK_TEXT11 As String,
                    ByVal TASK_TEXT12 As String,
                    ByVal TASK_TEXT13 As String,
                    ByVal TASK_TEXT14 As String,
                    ByVal TASK_TEXT15 As String,
                    ByVal TASK_TEXT16 As String,
                    ByVal TASK_TEXT17 As String,
                    ByVal TASK_TEXT18 As String,
                    ByVal TASK_TEXT19 As String,
                    ByVal TASK_TEXT20 As String,
                    ByVal TASK_BASE_DUR As Integer,
                    ByVal TASK_BASE_START As Date,
                    ByVal TASK_BASE_FINISH As Date,
                    ByVal TASK_BASE_WORK As Decimal,
                    ByVal TASK_BASE_COST As Decimal,
                    ByVal TASK_DEADLINE As Date,
                    ByVal TASK_NOTES As String,
                    ByVal TASK_IS_MILESTONE As Boolean,
                    ByVal TASK_IS_SUMMARY As Boolean,
                    ByVal TASK_IS_SUBPROJ As Boolean,
                    ByVal change_flag As Boolean,
                    ByVal PM_TASK_GUID As String) As TASKS_RMRow
            Dim row As TASKS_RMRow = CType(Me.NewRow,TASKS_RMRow)
            Dim columnValuesArray() As Object = New Object() {PROJ_ID, TASK_UID, TASK_ID, TASK_PARENT_UID, TASK_GUID, TASK_START_DATE, TASK_FINISH_DATE, TASK_WBS, TASK_NAME, TASK_RES_NAME, TASK_OUTLINE_LEVEL, TASK_OUTLINE_NUM, TASK_PCT_COMP, TASK_PCT_WORK_COMP, TASK_PHY_PCT_COMP, TASK_ACT_START, TASK_ACT_FINISH, TASK_WORK, TASK_ACT_WORK, TASK_REM_WORK, TASK_DUR, TASK_ACT_DUR, TASK_REM_DUR, TASK_FIXED_COST, TASK_COST, TASK_COST1, TASK_COST2, TASK_COST3, TASK_COST4, TASK_COST5, TASK_COST6, TASK_COST7, TASK_COST8, TASK_COST9, TASK_COST10, TASK_FLAG1, TASK_FLAG2, TASK_FLAG3, TASK_FLAG4, TASK_FLAG5, TASK_FLAG6, TASK_FLAG7, TASK_FLAG8, TASK_FLAG9, TASK_FLAG10, TASK_NUM1, TASK_NUM2, TASK_NUM3, TASK_NUM4, TASK_NUM5, TASK_NUM6, TASK_NUM7, TASK_NUM8, TASK_NUM9, TASK_NUM10, TASK_NUM11, TASK_NUM12, TASK_NUM13, TASK_NUM14, TASK_NUM15, TASK_NUM16, TASK_NUM17, TASK_NUM18, TASK_NUM19, TASK_NUM20, TASK_DATE1, TASK_DATE2, TASK_DATE3, TASK_DATE4, TASK_DATE5, TASK_DATE6, TASK_DATE7, TASK_DATE8, TASK_DATE9, TASK_DATE10, TASK_TEXT1, TASK_TEXT2, TASK_TEXT3, TASK_TEXT4, TASK_TEXT5, TASK_TEXT6, TASK_TEXT7, TASK_TEXT8, TASK_TEXT9, TASK_TEXT10, TASK_TEXT11, TASK_TEXT12, TASK_TEXT13, TASK_TEXT14, TASK_TEXT15, TASK_TEXT16, TASK_TEXT17, TASK_TEXT18, TASK_TEXT19, TASK_TEXT20, TASK_BASE_DUR, TASK_BASE_START, TASK_BASE_FINISH, TASK_BASE_WORK, TASK_BASE_COST, TASK_DEADLINE, TASK_NOTES, TASK_IS_MILESTONE, TASK_IS_SUMMARY, TASK_IS_SUBPROJ, change_flag, PM_TASK_GUID}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByTASK_GUID(ByVal TASK_GUID As String) As TASKS_RMRow
            Return CType(Me.Rows.Find(New Object() {TASK_GUID}),TASKS_RMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TASKS_RMDataTable = CType(MyBase.Clone,TASKS_RMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TASKS_RMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPROJ_ID = MyBase.Columns("PROJ_ID")
            Me.columnTASK_UID = MyBase.Columns("TASK_UID")
            Me.columnTASK_ID = MyBase.Columns("TASK_ID")
            Me.columnTASK_PARENT_UID = MyBase.Columns("TASK_PARENT_UID")
            Me.columnTASK_GUID = MyBase.Columns("TASK_GUID")
            Me.columnTASK_START_DATE = MyBase.Columns("TASK_START_DATE")
            Me.columnTASK_FINISH_DATE = MyBase.Columns("TASK_FINISH_DATE")
            Me.columnTASK_WBS = MyBase.Columns("TASK_WBS")
            Me.columnTASK_NAME = MyBase.Columns("TASK_NAME")
            Me.columnTASK_RES_NAME = MyBase.Columns("TASK_RES_NAME")
            Me.columnTASK_OUTLINE_LEVEL = MyBase.Columns("TASK_OUTLINE_LEVEL")
            Me.columnTASK_OUTLINE_NUM = MyBase.Columns("TASK_OUTLINE_NUM")
            Me.columnTASK_PCT_COMP = MyBase.Columns("TASK_PCT_COMP")
            Me.columnTASK_PCT_WORK_COMP = MyBase.Columns("TASK_PCT_WORK_COMP")
            Me.columnTASK_PHY_PCT_COMP = MyBase.Columns("TASK_PHY_PCT_COMP")
            Me.columnTASK_ACT_START = MyBase.Columns("TASK_ACT_START")
            Me.columnTASK_ACT_FINISH = MyBase.Columns("TASK_ACT_FINISH")
            Me.columnTASK_WORK = MyBase.Columns("TASK_WORK")
            Me.columnTASK_ACT_WORK = MyBase.Columns("TASK_ACT_WORK")
            Me.columnTASK_REM_WORK = MyBase.Columns("TASK_REM_WORK")
            Me.columnTASK_DUR = MyBase.Columns("TASK_DUR")
            Me.columnTASK_ACT_DUR = MyBase.Columns("TASK_ACT_DUR")
            Me.columnTASK_REM_DUR = MyBase.Columns("TASK_REM_DUR")
            Me.columnTASK_FIXED_COST = MyBase.Columns("TASK_FIXED_COST")
            Me.columnTASK_COST = MyBase.Columns("TASK_COST")
            Me.columnTASK_COST1 = MyBase.Columns("TASK_COST1")
            Me.columnTASK_COST2 = MyBase.Columns("TASK_COST2")
            Me.columnTASK_COST3 = MyBase.Columns("TASK_COST3")
            Me.columnTASK_COST4 = MyBase.Columns("TASK_COST4")
            Me.columnTASK_COST5 = MyBase.Columns("TASK_COST5")
            Me.columnTASK_COST6 = MyBase.Columns("TASK_COST6")
            Me.columnTASK_COST7 = MyBase.Columns("TASK_COST7")
            Me.columnTASK_COST8 = MyBase.Columns("TASK_COST8")
            Me.columnTASK_COST9 = MyBase.Columns("TASK_COST9")
            Me.columnTASK_COST10 = MyBase.Columns("TASK_COST10")
            Me.columnTASK_FLAG1 = MyBase.Columns("TASK_FLAG1")
            Me.columnTASK_FLAG2 = MyBase.Columns("TASK_FLAG2")
            Me.columnTASK_FLAG3 = MyBase.Columns("TASK_FLAG3")
            Me.columnTASK_FLAG4 = MyBase.Columns("TASK_FLAG4")
            Me.columnTASK_FLAG5 = MyBase.Columns("TASK_FLAG5")
            Me.columnTASK_FLAG6 = MyBase.Columns("TASK_FLAG6")
            Me.columnTASK_FLAG7 = MyBase.Columns("TASK_FLAG7")
            Me.columnTASK_FLAG8 = MyBase.Columns("TASK_FLAG8")
            Me.columnTASK_FLAG9 = MyBase.Columns("TASK_FLAG9")
            Me.columnTASK_FLAG10 = MyBase.Columns("TASK_FLAG10")
            Me.columnTASK_NUM1 = MyBase.Columns("TASK_NUM1")
            Me.columnTASK_NUM2 = MyBase.Columns("TASK_NUM2")
            Me.columnTASK_NUM3 = MyBase.Columns("TASK_NUM3")
            Me.columnTASK_NUM4 = MyBase.Columns("TASK_NUM4")
            Me.columnTASK_NUM5 = MyBase.Columns("TASK_NUM5")
            Me.columnTASK_NUM6 = MyBase.Columns("TASK_NUM6")
            Me.columnTASK_NUM7 = MyBase.Columns("TASK_NUM7")
            Me.columnTASK_NUM8 = MyBase.Columns("TASK_NUM8")
            Me.columnTASK_NUM9 = MyBase.Columns("TASK_NUM9")
            Me.columnTASK_NUM10 = MyBase.Columns("TASK_NUM10")
            Me.columnTASK_NUM11 = MyBase.Columns("TASK_NUM11")
            Me.columnTASK_NUM12 = MyBase.Columns("TASK_NUM12")
            Me.columnTASK_NUM13 = MyBase.Columns("TASK_NUM13")
            Me.columnTASK_NUM14 = MyBase.Columns("TASK_NUM14")
            Me.columnTASK_NUM15 = MyBase.Columns("TASK_NUM15")
            Me.columnTASK_NUM16 = MyBase.Columns("TASK_NUM16")
            Me.columnTASK_NUM17 = MyBase.Columns("TASK_NUM17")
            Me.columnTASK_NUM18 = MyBase.Columns("TASK_NUM18")
            Me.columnTASK_NUM19 = MyBase.Columns("TASK_NUM19")
            Me.columnTASK_NUM20 = MyBase.Columns("TASK_NUM20")
            Me.columnTASK_DATE1 = MyBase.Columns("TASK_DATE1")
            Me.columnTASK_DATE2 = MyBase.Columns("TASK_DATE2")
            Me.columnTASK_DATE3 = MyBase.Columns("TASK_DATE3")
            Me.columnTASK_DATE4 = MyBase.Columns("TASK_DATE4")
            Me.columnTASK_DATE5 = MyBase.Columns("TASK_DATE5")
            Me.columnTASK_DATE6 = MyBase.Columns("TASK_DATE6")
            Me.columnTASK_DATE7 = MyBase.Columns("TASK_DATE7")
            Me.columnTASK_DATE8 = MyBase.Columns("TASK_DATE8")
            Me.columnTASK_DATE9 = MyBase.Columns("TASK_DATE9")
            Me.columnTASK_DATE10 = MyBase.Columns("TASK_DATE10")
            Me.columnTASK_TEXT1 = MyBase.Columns("TASK_TEXT1")
            Me.columnTASK_TEXT2 = MyBase.Columns("TASK_TEXT2")
            Me.columnTASK_TEXT3 = MyBase.Columns("TASK_TEXT3")
            Me.columnTASK_TEXT4 = MyBase.Columns("TASK_TEXT4")
            Me.columnTASK_TEXT5 = MyBase.Columns("TASK_TEXT5")
            Me.columnTASK_TEXT6 = MyBase.Columns("TASK_TEXT6")
            Me.columnTASK_TEXT7 = MyBase.Columns("TASK_TEXT7")
            Me.columnTASK_TEXT8 = MyBase.Columns("TASK_TEXT8")
            Me.columnTASK_TEXT9 = MyBase.Columns("TASK_TEXT9")
            Me.columnTASK_TEXT10 = MyBase.Columns("TASK_TEXT10")
            Me.columnTASK_TEXT11 = MyBase.Columns("TASK_TEXT11")
            Me.columnTASK_TEXT12 = MyBase.Columns("TASK_TEXT12")
            Me.columnTASK_TEXT13 = MyBase.Columns("TASK_TEXT13")
            Me.columnTASK_TEXT14 = MyBase.Columns("TASK_TEXT14")
            Me.columnTASK_TEXT15 = MyBase.Columns("TASK_TEXT15")
            Me.columnTASK_TEXT16 = MyBase.Columns("TASK_TEXT16")
            Me.columnTASK_TEXT17 = MyBase.Columns("TASK_TEXT17")
            Me.columnTASK_TEXT18 = MyBase.Columns("TASK_TEXT18")
            Me.columnTASK_TEXT19 = MyBase.Columns("TASK_TEXT19")
            Me.columnTASK_TEXT20 = MyBase.Columns("TASK_TEXT20")
            Me.columnTASK_BASE_DUR = MyBase.Columns("TASK_BASE_DUR")
            Me.columnTASK_BASE_START = MyBase.Columns("TASK_BASE_START")
            Me.columnTASK_BASE_FINISH = MyBase.Columns("TASK_BASE_FINISH")
            Me.columnTASK_BASE_WORK = MyBase.Columns("TASK_BASE_WORK")
            Me.columnTASK_BASE_COST = MyBase.Columns("TASK_BASE_COST")
            Me.columnTASK_DEADLINE = MyBase.Columns("TASK_DEADLINE")
            Me.columnTASK_NOTES = MyBase.Columns("TASK_NOTES")
            Me.columnTASK_IS_MILESTONE = MyBase.Columns("TASK_IS_MILESTONE")
            Me.columnTASK_IS_SUMMARY = MyBase.Columns("TASK_IS_SUMMARY")
            Me.columnTASK_IS_SUBPROJ = MyBase.Columns("TASK_IS_SUBPROJ")
            Me.columnchange_flag = MyBase.Columns("change_flag")
            Me.columnPM_TASK_GUID = MyBase.Columns("PM_TASK_GUID")
        End Sub
        
    End Class
    
End Class
