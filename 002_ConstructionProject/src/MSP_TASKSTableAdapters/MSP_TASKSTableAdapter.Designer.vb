Option Strict Off
Option Explicit On

Namespace MSP_TASKSTableAdapters
    
    Partial Public Class MSP_TASKSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ConstructionProject.My.MySettings.Default.FenbeNiaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT
  PROJ_ID,
  TASK_UID,
  TASK_ID,
  TASK_PARENT_UID,
  TASK_GUID,
  TASK_PARENT_GUID,
  TASK_START_DATE,
  TASK_FINISH_DATE,
  TASK_WBS,
  TASK_NAME,
  TASK_RES_NAME,
  TASK_OUTLINE_LEVEL,
  TASK_OUTLINE_NUM,
  TASK_PCT_COMP,
  TASK_PCT_WORK_COMP,
  TASK_PHY_PCT_COMP,
  TASK_ACT_START,
  TASK_ACT_FINISH,
  TASK_WORK,
  TASK_ACT_WORK,
  TASK_REM_WORK,
  TASK_ACT_DUR,
  TASK_REM_DUR,
  TASK_FIXED_COST,
  TASK_DUR,
  TASK_DUR1,
  TASK_DUR2,
  TASK_DUR3,
  TASK_DUR4,
  TASK_DUR5,
  TASK_DUR6,
  TASK_DUR7,
  TASK_DUR8,
  TASK_DUR9,
  TASK_DUR10,
  TASK_COST,
  TASK_COST1,
  TASK_COST2,
  TASK_COST3,
  TASK_COST4,
  TASK_COST5,
  TASK_COST6,
  TASK_COST7,
  TASK_COST8,
  TASK_COST9,
  TASK_COST10,
  TASK_FLAG1,
  TASK_FLAG2,
  TASK_FLAG3,
  TASK_FLAG4,
  TASK_FLAG5,
  TASK_FLAG6,
  TASK_FLAG7,
  TASK_FLAG8,
  TASK_FLAG9,
  TASK_FLAG10,
  TASK_FLAG11,
  TASK_FLAG12,
  TASK_FLAG13,
  TASK_FLAG14,
  TASK_FLAG15,
  TASK_FLAG16,
  TASK_FLAG17,
  TASK_FLAG18,
  TASK_FLAG19,
  TASK_FLAG20,
  TASK_NUM1,
  TASK_NUM2,
  TASK_NUM3,
  TASK_NUM4,
  TASK_NUM5,
  TASK_NUM6,
  TASK_NUM7,
  TASK_NUM8,
  TASK_NUM9,
  TASK_NUM10,
  TASK_NUM11,
  TASK_NUM12,
  TASK_NUM13,
  TASK_NUM14,
  TASK_NUM15,
  TASK_NUM16,
  TASK_NUM17,
  TASK_NUM18,
  TASK_NUM19,
  TASK_NUM20,
  TASK_DATE1,
  TASK_DATE2,
  TASK_DATE3,
  TASK_DATE4,
  TASK_DATE5,
  TASK_DATE6,
  TASK_DATE7,
  TASK_DATE8,
  TASK_DATE9,
  TASK_DATE10,
  TASK_TEXT1,
  TASK_TEXT2,
  TASK_TEXT3,
  TASK_TEXT4,
  TASK_TEXT5,
  TASK_TEXT6,
  TASK_TEXT7,
  TASK_TEXT8,
  TASK_TEXT9,
  TASK_TEXT10,
  TASK_TEXT11,
  TASK_TEXT12,
  TASK_TEXT13,
  TASK_TEXT14,
  TASK_TEXT15,
  TASK_TEXT16,
  TASK_TEXT17,
  TASK_TEXT18,
  TASK_TEXT19,
  TASK_TEXT20,
  TASK_TEXT21,
  TASK_TEXT22,
  TASK_TEXT23,
  TASK_TEXT24,
  TASK_TEXT25,
  TASK_TEXT26,
  TASK_TEXT27,
  TASK_TEXT28,
  TASK_TEXT29,
  TASK_TEXT30,
  TASK_BASE_DUR,
  TASK_BASE1_DUR,
  TASK_BASE2_DUR,
  TASK_BASE3_DUR,
  TASK_BASE4_DUR,
  TASK_BASE5_DUR,
  TASK_BASE6_DUR,
  TASK_BASE7_DUR,
  TASK_BASE8_DUR,
  TASK_BASE9_DUR,
  TASK_BASE10_DUR,
  TASK_BASE_START,
  TASK_BASE1_START,
  TASK_BASE2_START,
  TASK_BASE3_START,
  TASK_BASE4_START,
  TASK_BASE5_START,
  TASK_BASE6_START,
  TASK_BASE7_START,
  TASK_BASE8_START,
  TASK_BASE9_START,
  TASK_BASE10_START,
  TASK_BASE_FINISH,
  TASK_BASE1_FINISH,
  TASK_BASE2_FINISH,
  TASK_BASE3_FINISH,
  TASK_BASE4_FINISH,
  TASK_BASE5_FINISH,
  TASK_BASE6_FINISH,
  TASK_BASE7_FINISH,
  TASK_BASE8_FINISH,
  TASK_BASE9_FINISH,
  TASK_BASE10_FINISH,
  TASK_BASE_WORK,
  TASK_BASE1_WORK,
  TASK_BASE2_WORK,
  TASK_BASE3_WORK,
  TASK_BASE4_WORK,
  TASK_BASE5_WORK,
  TASK_BASE6_WORK,
  TASK_BASE7_WORK,
  TASK_BASE8_WORK,
  TASK_BASE9_WORK,
  TASK_BASE10_WORK,
  TASK_BASE_COST,
  TASK_BASE1_COST,
  TASK_BASE2_COST,
  TASK_BASE3_COST,
  TASK_BASE4_COST,
  TASK_BASE5_COST,
  TASK_BASE6_COST,
  TASK_BASE7_COST,
  TASK_BASE8_COST,
  TASK_BASE9_COST,
  TASK_BASE10_COST,
  TASK_BASE_BUDGET_COST,
  TASK_BASE1_BUDGET_COST,
  TASK_BASE2_BUDGET_COST,
  TASK_BASE3_BUDGET_COST,
  TASK_BASE4_BUDGET_COST,
  TASK_BASE5_BUDGET_COST,
  TASK_BASE6_BUDGET_COST,
  TASK_BASE7_BUDGET_COST,
  TASK_BASE8_BUDGET_COST,
  TASK_BASE9_BUDGET_COST,
  TASK_BASE10_BUDGET_COST,
  TASK_BASE_BUDGET_WORK,
  TASK_BASE1_BUDGET_WORK,
  TASK_BASE2_BUDGET_WORK,
  TASK_BASE3_BUDGET_WORK,
  TASK_BASE4_BUDGET_WORK,
  TASK_BASE5_BUDGET_WORK,
  TASK_BASE6_BUDGET_WORK,
  TASK_BASE7_BUDGET_WORK,
  TASK_BASE8_BUDGET_WORK,
  TASK_BASE9_BUDGET_WORK,
  TASK_BASE10_BUDGET_WORK,
  TASK_BASE_FIXED_COST,
  TASK_BASE1_FIXED_COST,
  TASK_BASE2_FIXED_COST,
  TASK_BASE3_FIXED_COST,
  TASK_BASE4_FIXED_COST,
  TASK_BASE5_FIXED_COST,
  TASK_BASE6_FIXED_COST,
  TASK_BASE7_FIXED_COST,
  TASK_BASE8_FIXED_COST,
  TASK_BASE9_FIXED_COST,
  TASK_BASE10_FIXED_COST,
  TASK_BASE_FIXED_COST_ACCRUAL,
  TASK_BASE1_FIXED_COST_ACCRUAL,
  TASK_BASE2_FIXED_COST_ACCRUAL,
  TASK_BASE3_FIXED_COST_ACCRUAL,
  TASK_BASE4_FIXED_COST_ACCRUAL,
  TASK_BASE5_FIXED_COST_ACCRUAL,
  TASK_BASE6_FIXED_COST_ACCRUAL,
  TASK_BASE7_FIXED_COST_ACCRUAL,
  TASK_BASE8_FIXED_COST_ACCRUAL,
  TASK_BASE9_FIXED_COST_ACCRUAL,
  TASK_BASE10_FIXED_COST_ACCRUAL,
  TASK_BASE_DELIVERABLE_START,
  TASK_BASE1_DELIVERABLE_START,
  TASK_BASE2_DELIVERABLE_START,
  TASK_BASE3_DELIVERABLE_START,
  TASK_BASE4_DELIVERABLE_START,
  TASK_BASE5_DELIVERABLE_START,
  TASK_BASE6_DELIVERABLE_START,
  TASK_BASE7_DELIVERABLE_START,
  TASK_BASE8_DELIVERABLE_START,
  TASK_BASE9_DELIVERABLE_START,
  TASK_BASE10_DELIVERABLE_START,
  TASK_BASE_DELIVERABLE_FINISH,
  TASK_BASE1_DELIVERABLE_FINISH,
  TASK_BASE2_DELIVERABLE_FINISH,
  TASK_BASE3_DELIVERABLE_FINISH,
  TASK_BASE4_DELIVERABLE_FINISH,
  TASK_BASE5_DELIVERABLE_FINISH,
  TASK_BASE6_DELIVERABLE_FINISH,
  TASK_BASE7_DELIVERABLE_FINISH,
  TASK_BASE8_DELIVERABLE_FINISH,
  TASK_BASE9_DELIVERABLE_FINISH,
  TASK_BASE10_DELIVERABLE_FINISH,
  TASK_OUTLINECODE1_GUID,
  TASK_OUTLINECODE2_GUID,
  TASK_OUTLINECODE3_GUID,
  TASK_OUTLINECODE4_GUID,
  TASK_OUTLINECODE5_GUID,
  TASK_OUTLINECODE6_GUID,
  TASK_OUTLINECODE7_GUID,
  TASK_OUTLINECODE8_GUID,
  TASK_OUTLINECODE9_GUID,
  TASK_OUTLINECODE10_GUID,
  TASK_DEADLINE,
  TASK_NOTES,
  TASK_IS_MILESTONE,
  TASK_IS_SUMMARY,
  TASK_IS_SUBPROJ,
  change_flag,
  TASK_IS_OVERALLOCATED,
  TASK_IS_CRITICAL,
  TASK_IGNORES_RES_CALENDAR,
  TASK_IS_EFFORT_DRIVEN,
  TASK_IS_EXTERNAL,
  TASK_IS_MANUALLY_SCHEDULED,
  TASK_IS_ACTIVE,
  TASK_IS_MARKED,
  TASK_OVERTIME_COST,
  TASK_ACT_OVERTIME_COST,
  TASK_OVERTIME_WORK,
  TASK_ACT_OVERTIME_WORK,
  TASK_INDEX,
  TASK_DUR_VARIANCE,
  TASK_START_VARIANCE,
  TASK_FINISH_VARIANCE,
  TASK_COST_VARIANCE,
  TASK_WORK_VARIANCE,
  TASK_DELIVERABLE_START,
  TASK_DELIVERABLE_FINISH,
  TASK_BUDGET_COST,
  TASK_BUDGET_WORK,
  TASK_PRIORITY,
  TASK_ACWP,
  TASK_BCWP,
  TASK_BCWS,
  TASK_SPI,
  TASK_TCPI,
  TASK_VAC,
  TASK_EAC,
  TASK_CV,
  TASK_CPI,
  TASK_SV,
  TASK_EARLY_START,
  TASK_EARLY_FINISH,
  TASK_LATE_START,
  TASK_LATE_FINISH,
  TASK_LEVELING_DELAY,
  TASK_HYPERLINK,
  TASK_HYPERLINK_ADDRESS,
  TASK_HYPERLINK_SUBADDRESS,
  TASK_TOTAL_SLACK,
  TASK_FREE_SLACK
FROM msp.TASKS WITH (NOLOCK)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As MSP_TASKS.MSP_TASKSDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As MSP_TASKS.MSP_TASKSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MSP_TASKS.MSP_TASKSDataTable = New MSP_TASKS.MSP_TASKSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As MSP_TASKS.MSP_TASKSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As MSP_TASKS) As Integer
            Return Me.Adapter.Update(dataSet, "MSP_TASKS")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
