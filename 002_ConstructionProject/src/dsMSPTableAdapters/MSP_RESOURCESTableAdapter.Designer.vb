Option Strict Off
Option Explicit On

Namespace dsMSPTableAdapters
    
    Partial Public Class MSP_RESOURCESTableAdapter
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
  RES_UID,
  RES_GUID,
  RES_ID,
  RES_NAME,
  RES_RTYPE,
  change_flag,
  RES_CODE,
  RES_OUTLINECODE1_GUID,
  RES_OUTLINECODE2_GUID,
  RES_OUTLINECODE3_GUID,
  RES_OUTLINECODE4_GUID,
  RES_OUTLINECODE5_GUID,
  RES_OUTLINECODE6_GUID,
  RES_OUTLINECODE7_GUID,
  RES_OUTLINECODE8_GUID,
  RES_OUTLINECODE9_GUID,
  RES_OUTLINECODE10_GUID,
  RES_STANDARD_RATE,
  RES_OVERTIME_RATE,
  RES_COST_PER_USE,
  RES_EMAIL_ADDRESS,
  RES_MATERIAL_LABEL,
  RES_GROUP,
  RES_MAX_UNITS,
  RES_BOOKING_TYPE,
  RES_CANLEVEL,
  RES_HYPERLINK,
  RES_HYPERLINK_HREF,
  RES_NTACCOUNT,
  RES_IS_GENERIC,
  RES_IS_TEAM,
  RES_BASE_CALENDAR,
  RES_COST_CENTER,
  RES_WORK,
  RES_ACT_WORK,
  RES_REM_WORK,
  RES_ACT_COST,
  RES_ACT_OVERTIME_COST,
  RES_ACT_OVERTIME_WORK,
  RES_COST_VARIANCE,
  RES_WORK_VARIANCE,
  RES_BUDGET_COST,
  RES_BUDGET_WORK,
  RES_BCWP,
  RES_BCWS,
  RES_DUR1,
  RES_DUR2,
  RES_DUR3,
  RES_DUR4,
  RES_DUR5,
  RES_DUR6,
  RES_DUR7,
  RES_DUR8,
  RES_DUR9,
  RES_DUR10,
  RES_COST,
  RES_COST1,
  RES_COST2,
  RES_COST3,
  RES_COST4,
  RES_COST5,
  RES_COST6,
  RES_COST7,
  RES_COST8,
  RES_COST9,
  RES_COST10,
  RES_FLAG1,
  RES_FLAG2,
  RES_FLAG3,
  RES_FLAG4,
  RES_FLAG5,
  RES_FLAG6,
  RES_FLAG7,
  RES_FLAG8,
  RES_FLAG9,
  RES_FLAG10,
  RES_FLAG11,
  RES_FLAG12,
  RES_FLAG13,
  RES_FLAG14,
  RES_FLAG15,
  RES_FLAG16,
  RES_FLAG17,
  RES_FLAG18,
  RES_FLAG19,
  RES_FLAG20,
  RES_NUM1,
  RES_NUM2,
  RES_NUM3,
  RES_NUM4,
  RES_NUM5,
  RES_NUM6,
  RES_NUM7,
  RES_NUM8,
  RES_NUM9,
  RES_NUM10,
  RES_NUM11,
  RES_NUM12,
  RES_NUM13,
  RES_NUM14,
  RES_NUM15,
  RES_NUM16,
  RES_NUM17,
  RES_NUM18,
  RES_NUM19,
  RES_NUM20,
  RES_DATE1,
  RES_DATE2,
  RES_DATE3,
  RES_DATE4,
  RES_DATE5,
  RES_DATE6,
  RES_DATE7,
  RES_DATE8,
  RES_DATE9,
  RES_DATE10,
  RES_TEXT1,
  RES_TEXT2,
  RES_TEXT3,
  RES_TEXT4,
  RES_TEXT5,
  RES_TEXT6,
  RES_TEXT7,
  RES_TEXT8,
  RES_TEXT9,
  RES_TEXT10,
  RES_TEXT11,
  RES_TEXT12,
  RES_TEXT13,
  RES_TEXT14,
  RES_TEXT15,
  RES_TEXT16,
  RES_TEXT17,
  RES_TEXT18,
  RES_TEXT19,
  RES_TEXT20,
  RES_TEXT21,
  RES_TEXT22,
  RES_TEXT23,
  RES_TEXT24,
  RES_TEXT25,
  RES_TEXT26,
  RES_TEXT27,
  RES_TEXT28,
  RES_TEXT29,
  RES_TEXT30,
  RES_BASE_WORK,
  RES_BASE1_WORK,
  RES_BASE2_WORK,
  RES_BASE3_WORK,
  RES_BASE4_WORK,
  RES_BASE5_WORK,
  RES_BASE6_WORK,
  RES_BASE7_WORK,
  RES_BASE8_WORK,
  RES_BASE9_WORK,
  RES_BASE10_WORK,
  RES_BASE_COST,
  RES_BASE1_COST,
  RES_BASE2_COST,
  RES_BASE3_COST,
  RES_BASE4_COST,
  RES_BASE5_COST,
  RES_BASE6_COST,
  RES_BASE7_COST,
  RES_BASE8_COST,
  RES_BASE9_COST,
  RES_BASE10_COST,
  RES_BASE_BUDGET_WORK,
  RES_BASE1_BUDGET_WORK,
  RES_BASE2_BUDGET_WORK,
  RES_BASE3_BUDGET_WORK,
  RES_BASE4_BUDGET_WORK,
  RES_BASE5_BUDGET_WORK,
  RES_BASE6_BUDGET_WORK,
  RES_BASE7_BUDGET_WORK,
  RES_BASE8_BUDGET_WORK,
  RES_BASE9_BUDGET_WORK,
  RES_BASE10_BUDGET_WORK,
  RES_BASE_BUDGET_COST,
  RES_BASE1_BUDGET_COST,
  RES_BASE2_BUDGET_COST,
  RES_BASE3_BUDGET_COST,
  RES_BASE4_BUDGET_COST,
  RES_BASE5_BUDGET_COST,
  RES_BASE6_BUDGET_COST,
  RES_BASE7_BUDGET_COST,
  RES_BASE8_BUDGET_COST,
  RES_BASE9_BUDGET_COST,
  RES_BASE10_BUDGET_COST
FROM msp.RESOURCES WITH (NOLOCK)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsMSP.MSP_RESOURCESDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As dsMSP.MSP_RESOURCESDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsMSP.MSP_RESOURCESDataTable = New dsMSP.MSP_RESOURCESDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As dsMSP.MSP_RESOURCESDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As dsMSP) As Integer
            Return Me.Adapter.Update(dataSet, "MSP_RESOURCES")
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
