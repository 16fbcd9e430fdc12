Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_RESOURCESDataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_RESOURCESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMSP_RESOURCESRow( _
                    ByVal PROJ_ID As Integer,  _
                    ByVal RES_UID As Integer,  _
                    ByVal RES_GUID As String,  _
                    ByVal RES_ID As Integer,  _
                    ByVal RES_NAME As String,  _
                    ByVal RES_RTYPE As Short,  _
                    ByVal change_flag As Boolean,  _
                    ByVal RES_CODE As String,  _
                    ByVal RES_OUTLINECODE1_GUID As String,  _
                    ByVal RES_OUTLINECODE2_GUID As String,  _
                    ByVal RES_OUTLINECODE3_GUID As String,  _
                    ByVal RES_OUTLINECODE4_GUID As String,  _
                    ByVal RES_OUTLINECODE5_GUID As String,  _
                    ByVal RES_OUTLINECODE6_GUID As String,  _
                    ByVal RES_OUTLINECODE7_GUID As String,  _
                    ByVal RES_OUTLINECODE8_GUID As String,  _
                    ByVal RES_OUTLINECODE9_GUID As String,  _
                    ByVal RES_OUTLINECODE10_GUID As String,  _
                    ByVal RES_STANDARD_RATE As Decimal,  _
                    ByVal RES_OVERTIME_RATE As Decimal,  _
                    ByVal RES_COST_PER_USE As Decimal,  _
                    ByVal RES_EMAIL_ADDRESS As String,  _
                    ByVal RES_MATERIAL_LABEL As String,  _
                    ByVal RES_GROUP As String,  _
                    ByVal RES_MAX_UNITS As Decimal,  _
                    ByVal RES_BOOKING_TYPE As Byte,  _
                    ByVal RES_CANLEVEL As Boolean,  _
                    ByVal RES_HYPERLINK As String,  _
                    ByVal RES_HYPERLINK_HREF As String,  _
                    ByVal RES_NTACCOUNT As String,  _
                    ByVal RES_IS_GENERIC As Boolean,  _
                    ByVal RES_IS_TEAM As Boolean,  _
                    ByVal RES_BASE_CALENDAR As String,  _
                    ByVal RES_COST_CENTER As String,  _
                    ByVal RES_WORK As Decimal,  _
                    ByVal RES_ACT_WORK As Decimal,  _
                    ByVal RES_REM_WORK As Decimal,  _
                    ByVal RES_ACT_COST As Decimal,  _
                    ByVal RES_ACT_OVERTIME_COST As Decimal,  _
                    ByVal RES_ACT_OVERTIME_WORK As Decimal,  _
                    ByVal RES_COST_VARIANCE As Decimal,  _
                    ByVal RES_WORK_VARIANCE As Decimal,  _
                    ByVal RES_BUDGET_COST As Decimal,  _
                    ByVal RES_BUDGET_WORK As Decimal,  _
                    ByVal RES_BCWP As Decimal,  _
                    ByVal RES_BCWS As Decimal,  _
                    ByVal RES_DUR1 As Integer,  _
                    ByVal RES_DUR2 As Integer,  _
                    ByVal RES_DUR3 As Integer,  _
                    ByVal RES_DUR4 As Integer,  _
                    ByVal RES_DUR5 As Integer,  _
                    ByVal RES_DUR6 As Integer,  _
                    ByVal RES_DUR7 As Integer,  _
                    ByVal RES_DUR8 As Integer,  _
                    ByVal RES_DUR9 As Integer,  _
                    ByVal RES_DUR10 As Integer,  _
                    ByVal RES_COST As Decimal,  _
                    ByVal RES_COST1 As Decimal,  _
                    ByVal RES_COST2 As Decimal,  _
                    ByVal RES_COST3 As Decimal,  _
                    ByVal RES_COST4 As Decimal,  _
                    ByVal RES_COST5 As Decimal,  _
                    ByVal RES_COST6 As Decimal,  _
                    ByVal RES_COST7 As Decimal,  _
                    ByVal RES_COST8 As Decimal,  _
                    ByVal RES_COST9 As Decimal,  _
                    ByVal RES_COST10 As Decimal,  _
                    ByVal RES_FLAG1 As Boolean,  _
                    ByVal RES_FLAG2 As Boolean,  _
                    ByVal RES_FLAG3 As Boolean,  _
                    ByVal RES_FLAG4 As Boolean,  _
                    ByVal RES_FLAG5 As Boolean,  _
                    ByVal RES_FLAG6 As Boolean,  _
                    ByVal RES_FLAG7 As Boolean,  _
                    ByVal RES_FLAG8 As Boolean,  _
                    ByVal RES_FLAG9 As Boolean,  _
                    ByVal RES_FLAG10 As Boolean,  _
                    ByVal RES_FLAG11 As Boolean,  _
                    ByVal RES_FLAG12 As Boolean,  _
                    ByVal RES_FLAG13 As Boolean,  _
                    ByVal RES_FLAG14 As Boolean,  _
                    ByVal RES_FLAG15 As Boolean,  _
                    ByVal RES_FLAG16 As Boolean,  _
                    ByVal RES_FLAG17 As Boolean,  _
                    ByVal RES_FLAG18 As Boolean,  _
                    ByVal RES_FLAG19 As Boolean,  _
                    ByVal RES_FLAG20 As Boolean,  _
                    ByVal RES_NUM1 As Decimal,  _
                    ByVal RES_NUM2 As Decimal,  _
                    ByVal RES_NUM3 As Decimal,  _
                    ByVal RES_NUM4 As Decimal,  _
                    ByVal RES_NUM5 As Decimal,  _
                    ByVal RES_NUM6 As Decimal,  _
                    ByVal RES_NUM7 As Decimal,  _
                    ByVal RES_NUM8 As Decimal,  _
                    ByVal RES_NUM9 As Decimal,  _
                    ByVal RES_NUM10 As Decimal,  _
                    ByVal RES_NUM11 As Decimal,  _
                    ByVal RES_NUM12 As Decimal,  _
                    ByVal RES_NUM13 As Decimal,  _
                    ByVal RES_NUM14 As Decimal,  _
                    ByVal RES_NUM15 As Decimal,  _
                    ByVal RES_NUM16 As Decimal,  _
                    ByVal RES_NUM17 As Decimal,  _
                    ByVal RES_NUM18 As Decimal,  _
                    ByVal RES_NUM19 As Decimal,  _
                    ByVal RES_NUM20 As Decimal,  _
                    ByVal RES_DATE1 As Date,  _
                    ByVal RES_DATE2 As Date,  _
                    ByVal RES_DATE3 As Date,  _
                    ByVal RES_DATE4 As Date,  _
                    ByVal RES_DATE5 As Date,  _
                    ByVal RES_DATE6 As Date,  _
                    ByVal RES_DATE7 As Date,  _
                    ByVal RES_DATE8 As Date,  _
                    ByVal RES_DATE9 As Date,  _
                    ByVal RES_DATE10 As Date,  _
                    ByVal RES_TEXT1 As String,  _
                    ByVal RES_TEXT2 As String,  _
                    ByVal RES_TEXT3 As String,  _
                    ByVal RES_TEXT4 As String,  _
                    ByVal RES_TEXT5 As String,  _
                    ByVal RES_TEXT6 As String,  _
                    ByVal RES_TEXT7 As String,  _
                    ByVal RES_TEXT8 As String,  _
                    ByVal RES_TEXT9 As String,  _
                    ByVal RES_TEXT10 As String,  _
                    ByVal RES_TEXT11 As String,  _
                    ByVal RES_TEXT12 As String,  _
                    ByVal RES_TEXT13 As String,  _
                    ByVal RES_TEXT14 As String,  _
                    ByVal RES_TEXT15 As String,  _
                    ByVal RES_TEXT16 As String,  _
                    ByVal RES_TEXT17 As String,  _
                    ByVal RES_TEXT18 As String,  _
                    ByVal RES_TEXT19 As String,  _
                    ByVal RES_TEXT20 As String,  _
                    ByVal RES_TEXT21 As String,  _
                    ByVal RES_TEXT22 As String,  _
                    ByVal RES_TEXT23 As String,  _
                    ByVal RES_TEXT24 As String,  _
                    ByVal RES_TEXT25 As String,  _
                    ByVal RES_TEXT26 As String,  _
                    ByVal RES_TEXT27 As String,  _
                    ByVal RES_TEXT28 As String,  _
                    ByVal RES_TEXT29 As String,  _
                    ByVal RES_TEXT30 As String,  _
                    ByVal RES_BASE_WORK As Decimal,  _
                    ByVal RES_BASE1_WORK As Decimal,  _
                    ByVal RES_BASE2_WORK As Decimal,  _
                    ByVal RES_BASE3_WORK As Decimal,  _
                    ByVal RES_BASE4_WORK As Decimal,  _
                    ByVal RES_BASE5_WORK As Decimal,  _
                    ByVal RES_BASE6_WORK As Decimal,  _
                    ByVal RES_BASE7_WORK As Decimal,  _
                    ByVal RES_BASE8_WORK As Decimal,  _
                    ByVal RES_BASE9_WORK As Decimal,  _
                    ByVal RES_BASE10_WORK As Decimal,  _
                    ByVal RES_BASE_COST As Decimal,  _
                    ByVal RES_BASE1_COST As Decimal,  _
                    ByVal RES_BASE2_COST As Decimal,  _
                    ByVal RES_BASE3_COST As Decimal,  _
                    ByVal RES_BASE4_COST As Decimal,  _
                    ByVal RES_BASE5_COST As Decimal,  _
                    ByVal RES_BASE6_COST As Decimal,  _
                    ByVal RES_BASE7_COST As Decimal,  _
                    ByVal RES_BASE8_COST As Decimal,  _
                    ByVal RES_BASE9_COST As Decimal,  _
                    ByVal RES_BASE10_COST As Decimal,  _
                    ByVal RES_BASE_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE1_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE2_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE3_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE4_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE5_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE6_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE7_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE8_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE9_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE10_BUDGET_WORK As Decimal,  _
                    ByVal RES_BASE_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE1_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE2_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE3_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE4_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE5_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE6_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE7_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE8_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE9_BUDGET_COST As Decimal,  _
                    ByVal RES_BASE10_BUDGET_COST As Decimal) As MSP_RESOURCESRow
            Dim rowMSP_RESOURCESRow As MSP_RESOURCESRow = CType(Me.NewRow,MSP_RESOURCESRow)
            Dim columnValuesArray() As Object = New Object() {PROJ_ID, RES_UID, RES_GUID, RES_ID, RES_NAME, RES_RTYPE, change_flag, RES_CODE, RES_OUTLINECODE1_GUID, RES_OUTLINECODE2_GUID, RES_OUTLINECODE3_GUID, RES_OUTLINECODE4_GUID, RES_OUTLINECODE5_GUID, RES_OUTLINECODE6_GUID, RES_OUTLINECODE7_GUID, RES_OUTLINECODE8_GUID, RES_OUTLINECODE9_GUID, RES_OUTLINECODE10_GUID, RES_STANDARD_RATE, RES_OVERTIME_RATE, RES_COST_PER_USE, RES_EMAIL_ADDRESS, RES_MATERIAL_LABEL, RES_GROUP, RES_MAX_UNITS, RES_BOOKING_TYPE, RES_CANLEVEL, RES_HYPERLINK, RES_HYPERLINK_HREF, RES_NTACCOUNT, RES_IS_GENERIC, RES_IS_TEAM, RES_BASE_CALENDAR, RES_COST_CENTER, RES_WORK, RES_ACT_WORK, RES_REM_WORK, RES_ACT_COST, RES_ACT_OVERTIME_COST, RES_ACT_OVERTIME_WORK, RES_COST_VARIANCE, RES_WORK_VARIANCE, RES_BUDGET_COST, RES_BUDGET_WORK, RES_BCWP, RES_BCWS, RES_DUR1, RES_DUR2, RES_DUR3, RES_DUR4, RES_DUR5, RES_DUR6, RES_DUR7, RES_DUR8, RES_DUR9, RES_DUR10, RES_COST, RES_COST1, RES_COST2, RES_COST3, RES_COST4, RES_COST5, RES_COST6, RES_COST7, RES_COST8, RES_COST9, RES_COST10, RES_FLAG1, RES_FLAG2, RES_FLAG3, RES_FLAG4, RES_FLAG5, RES_FLAG6, RES_FLAG7, RES_FLAG8, RES_FLAG9, RES_FLAG10, RES_FLAG11, RES_FLAG12, RES_FLAG13, RES_FLAG14, RES_FLAG15, RES_FLAG16, RES_FLAG17, RES_FLAG18, RES_FLAG19, RES_FLAG20, RES_NUM1, RES_NUM2, RES_NUM3, RES_NUM4, RES_NUM5, RES_NUM6, RES_NUM7, RES_NUM8, RES_NUM9, RES_NUM10, RES_NUM11, RES_NUM12, RES_NUM13, RES_NUM14, RES_NUM15, RES_NUM16, RES_NUM17, RES_NUM18, RES_NUM19, RES_NUM20, RES_DATE1, RES_DATE2, RES_DATE3, RES_DATE4, RES_DATE5, RES_DATE6, RES_DATE7, RES_DATE8, RES_DATE9, RES_DATE10, RES_TEXT1, RES_TEXT2, RES_TEXT3, RES_TEXT4, RES_TEXT5, RES_TEXT6, RES_TEXT7, RES_TEXT8, RES_TEXT9, RES_TEXT10, RES_TEXT11, RES_TEXT12, RES_TEXT13, RES_TEXT14, RES_TEXT15, RES_TEXT16, RES_TEXT17, RES_TEXT18, RES_TEXT19, RES_TEXT20, RES_TEXT21, RES_TEXT22, RES_TEXT23, RES_TEXT24, RES_TEXT25, RES_TEXT26, RES_TEXT27, RES_TEXT28, RES_TEXT29, RES_TEXT30, RES_BASE_WORK, RES_BASE1_WORK, RES_BASE2_WORK, RES_BASE3_WORK, RES_BASE4_WORK, RES_BASE5_WORK, RES_BASE6_WORK, RES_BASE7_WORK, RES_BASE8_WORK, RES_BASE9_WORK, RES_BASE10_WORK, RES_BASE_COST, RES_BASE1_COST, RES_BASE2_COST, RES_BASE3_COST, RES_BASE4_COST, RES_BASE5_COST, RES_BASE6_COST, RES_BASE7_COST, RES_BASE8_COST, RES_BASE9_COST, RES_BASE10_COST, RES_BASE_BUDGET_WORK, RES_BASE1_BUDGET_WORK, RES_BASE2_BUDGET_WORK, RES_BASE3_BUDGET_WORK, RES_BASE4_BUDGET_WORK, RES_BASE5_BUDGET_WORK, RES_BASE6_BUDGET_WORK, RES_BASE7_BUDGET_WORK, RES_BASE8_BUDGET_WORK, RES_BASE9_BUDGET_WORK, RES_BASE10_BUDGET_WORK, RES_BASE_BUDGET_COST, RES_BASE1_BUDGET_COST, RES_BASE2_BUDGET_COST, RES_BASE3_BUDGET_COST, RES_BASE4_BUDGET_COST, RES_BASE5_BUDGET_COST, RES_BASE6_BUDGET_COST, RES_BASE7_BUDGET_COST, RES_BASE8_BUDGET_COST, RES_BASE9_BUDGET_COST, RES_BASE10_BUDGET_COST}
            rowMSP_RESOURCESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_RESOURCESRow)
            Return rowMSP_RESOURCESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRES_GUID(ByVal RES_GUID As String) As MSP_RESOURCESRow
            Return CType(Me.Rows.Find(New Object() {RES_GUID}),MSP_RESOURCESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_RESOURCESDataTable = CType(MyBase.Clone,MSP_RESOURCESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_RESOURCESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPROJ_ID = MyBase.Columns("PROJ_ID")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnRES_GUID = MyBase.Columns("RES_GUID")
            Me.columnRES_ID = MyBase.Columns("RES_ID")
            Me.columnRES_NAME = MyBase.Columns("RES_NAME")
            Me.columnRES_RTYPE = MyBase.Columns("RES_RTYPE")
            Me.columnchange_flag = MyBase.Columns("change_flag")
            Me.columnRES_CODE = MyBase.Columns("RES_CODE")
            Me.columnRES_OUTLINECODE1_GUID = MyBase.Columns("RES_OUTLINECODE1_GUID")
            Me.columnRES_OUTLINECODE2_GUID = MyBase.Columns("RES_OUTLINECODE2_GUID")
            Me.columnRES_OUTLINECODE3_GUID = MyBase.Columns("RES_OUTLINECODE3_GUID")
            Me.columnRES_OUTLINECODE4_GUID = MyBase.Columns("RES_OUTLINECODE4_GUID")
            Me.columnRES_OUTLINECODE5_GUID = MyBase.Columns("RES_OUTLINECODE5_GUID")
            Me.columnRES_OUTLINECODE6_GUID = MyBase.Columns("RES_OUTLINECODE6_GUID")
            Me.columnRES_OUTLINECODE7_GUID = MyBase.Columns("RES_OUTLINECODE7_GUID")
            Me.columnRES_OUTLINECODE8_GUID = MyBase.Columns("RES_OUTLINECODE8_GUID")
            Me.columnRES_OUTLINECODE9_GUID = MyBase.Columns("RES_OUTLINECODE9_GUID")
            Me.columnRES_OUTLINECODE10_GUID = MyBase.Columns("RES_OUTLINECODE10_GUID")
            Me.columnRES_STANDARD_RATE = MyBase.Columns("RES_STANDARD_RATE")
            Me.columnRES_OVERTIME_RATE = MyBase.Columns("RES_OVERTIME_RATE")
            Me.columnRES_COST_PER_USE = MyBase.Columns("RES_COST_PER_USE")
            Me.columnRES_EMAIL_ADDRESS = MyBase.Columns("RES_EMAIL_ADDRESS")
            Me.columnRES_MATERIAL_LABEL = MyBase.Columns("RES_MATERIAL_LABEL")
            Me.columnRES_GROUP = MyBase.Columns("RES_GROUP")
            Me.columnRES_MAX_UNITS = MyBase.Columns("RES_MAX_UNITS")
            Me.columnRES_BOOKING_TYPE = MyBase.Columns("RES_BOOKING_TYPE")
            Me.columnRES_CANLEVEL = MyBase.Columns("RES_CANLEVEL")
            Me.columnRES_HYPERLINK = MyBase.Columns("RES_HYPERLINK")
            Me.columnRES_HYPERLINK_HREF = MyBase.Columns("RES_HYPERLINK_HREF")
            Me.columnRES_NTACCOUNT = MyBase.Columns("RES_NTACCOUNT")
            Me.columnRES_IS_GENERIC = MyBase.Columns("RES_IS_GENERIC")
            Me.columnRES_IS_TEAM = MyBase.Columns("RES_IS_TEAM")
            Me.columnRES_BASE_CALENDAR = MyBase.Columns("RES_BASE_CALENDAR")
            Me.columnRES_COST_CENTER = MyBase.Columns("RES_COST_CENTER")
            Me.columnRES_WORK = MyBase.Columns("RES_WORK")
            Me.columnRES_ACT_WORK = MyBase.Columns("RES_ACT_WORK")
            Me.columnRES_REM_WORK = MyBase.Columns("RES_REM_WORK")
            Me.columnRES_ACT_COST = MyBase.Columns("RES_ACT_COST")
            Me.columnRES_ACT_OVERTIME_COST = MyBase.Columns("RES_ACT_OVERTIME_COST")
            Me.columnRES_ACT_OVERTIME_WORK = MyBase.Columns("RES_ACT_OVERTIME_WORK")
            Me.columnRES_COST_VARIANCE = MyBase.Columns("RES_COST_VARIANCE")
            Me.columnRES_WORK_VARIANCE = MyBase.Columns("RES_WORK_VARIANCE")
            Me.columnRES_BUDGET_COST = MyBase.Columns("RES_BUDGET_COST")
            Me.columnRES_BUDGET_WORK = MyBase.Columns("RES_BUDGET_WORK")
            Me.columnRES_BCWP = MyBase.Columns("RES_BCWP")
            Me.columnRES_BCWS = MyBase.Columns("RES_BCWS")
            Me.columnRES_DUR1 = MyBase.Columns("RES_DUR1")
            Me.columnRES_DUR2 = MyBase.Columns("RES_DUR2")
            Me.columnRES_DUR3 = MyBase.Columns("RES_DUR3")
            Me.columnRES_DUR4 = MyBase.Columns("RES_DUR4")
            Me.columnRES_DUR5 = MyBase.Columns("RES_DUR5")
            Me.columnRES_DUR6 = MyBase.Columns("RES_DUR6")
            Me.columnRES_DUR7 = MyBase.Columns("RES_DUR7")
            Me.columnRES_DUR8 = MyBase.Columns("RES_DUR8")
            Me.columnRES_DUR9 = MyBase.Columns("RES_DUR9")
            Me.columnRES_DUR10 = MyBase.Columns("RES_DUR10")
            Me.columnRES_COST = MyBase.Columns("RES_COST")
            Me.columnRES_COST1 = MyBase.Columns("RES_COST1")
            Me.columnRES_COST2 = MyBase.Columns("RES_COST2")
            Me.columnRES_COST3 = MyBase.Columns("RES_COST3")
            Me.columnRES_COST4 = MyBase.Columns("RES_COST4")
            Me.columnRES_COST5 = MyBase.Columns("RES_COST5")
            Me.columnRES_COST6 = MyBase.Columns("RES_COST6")
            Me.columnRES_COST7 = MyBase.Columns("RES_COST7")
            Me.columnRES_COST8 = MyBase.Columns("RES_COST8")
            Me.columnRES_COST9 = MyBase.Columns("RES_COST9")
            Me.columnRES_COST10 = MyBase.Columns("RES_COST10")
            Me.columnRES_FLAG1 = MyBase.Columns("RES_FLAG1")
            Me.columnRES_FLAG2 = MyBase.Columns("RES_FLAG2")
            Me.columnRES_FLAG3 = MyBase.Columns("RES_FLAG3")
            Me.columnRES_FLAG4 = MyBase.Columns("RES_FLAG4")
            Me.columnRES_FLAG5 = MyBase.Columns("RES_FLAG5")
            Me.columnRES_FLAG6 = MyBase.Columns("RES_FLAG6")
            Me.columnRES_FLAG7 = MyBase.Columns("RES_FLAG7")
            Me.columnRES_FLAG8 = MyBase.Columns("RES_FLAG8")
            Me.columnRES_FLAG9 = MyBase.Columns("RES_FLAG9")
            Me.columnRES_FLAG10 = MyBase.Columns("RES_FLAG10")
            Me.columnRES_FLAG11 = MyBase.Columns("RES_FLAG11")
            Me.columnRES_FLAG12 = MyBase.Columns("RES_FLAG12")
            Me.columnRES_FLAG13 = MyBase.Columns("RES_FLAG13")
            Me.columnRES_FLAG14 = MyBase.Columns("RES_FLAG14")
            Me.columnRES_FLAG15 = MyBase.Columns("RES_FLAG15")
            Me.columnRES_FLAG16 = MyBase.Columns("RES_FLAG16")
            Me.columnRES_FLAG17 = MyBase.Columns("RES_FLAG17")
            Me.columnRES_FLAG18 = MyBase.Columns("RES_FLAG18")
            Me.columnRES_FLAG19 = MyBase.Columns("RES_FLAG19")
            Me.columnRES_FLAG20 = MyBase.Columns("RES_FLAG20")
            Me.columnRES_NUM1 = MyBase.Columns("RES_NUM1")
            Me.columnRES_NUM2 = MyBase.Columns("RES_NUM2")
            Me.columnRES_NUM3 = MyBase.Columns("RES_NUM3")
            Me.columnRES_NUM4 = MyBase.Columns("RES_NUM4")
            Me.columnRES_NUM5 = MyBase.Columns("RES_NUM5")
            Me.columnRES_NUM6 = MyBase.Columns("RES_NUM6")
            Me.columnRES_NUM7 = MyBase.Columns("RES_NUM7")
            Me.columnRES_NUM8 = MyBase.Columns("RES_NUM8")
            Me.columnRES_NUM9 = MyBase.Columns("RES_NUM9")
            Me.columnRES_NUM10 = MyBase.Columns("RES_NUM10")
            Me.columnRES_NUM11 = MyBase.Columns("RES_NUM11")
            Me.columnRES_NUM12 = MyBase.Columns("RES_NUM12")
            Me.columnRES_NUM13 = MyBase.Columns("RES_NUM13")
            Me.columnRES_NUM14 = MyBase.Columns("RES_NUM14")
            Me.columnRES_NUM15 = MyBase.Columns("RES_NUM15")
            Me.columnRES_NUM16 = MyBase.Columns("RES_NUM16")
            Me.columnRES_NUM17 = MyBase.Columns("RES_NUM17")
            Me.columnRES_NUM18 = MyBase.Columns("RES_NUM18")
            Me.columnRES_NUM19 = MyBase.Columns("RES_NUM19")
            Me.columnRES_NUM20 = MyBase.Columns("RES_NUM20")
            Me.columnRES_DATE1 = MyBase.Columns("RES_DATE1")
            Me.columnRES_DATE2 = MyBase.Columns("RES_DATE2")
            Me.columnRES_DATE3 = MyBase.Columns("RES_DATE3")
            Me.columnRES_DATE4 = MyBase.Columns("RES_DATE4")
            Me.columnRES_DATE5 = MyBase.Columns("RES_DATE5")
            Me.columnRES_DATE6 = MyBase.Columns("RES_DATE6")
            Me.columnRES_DATE7 = MyBase.Columns("RES_DATE7")
            Me.columnRES_DATE8 = MyBase.Columns("RES_DATE8")
            Me.columnRES_DATE9 = MyBase.Columns("RES_DATE9")
            Me.columnRES_DATE10 = MyBase.Columns("RES_DATE10")
            Me.columnRES_TEXT1 = MyBase.Columns("RES_TEXT1")
            Me.columnRES_TEXT2 = MyBase.Columns("RES_TEXT2")
            Me.columnRES_TEXT3 = MyBase.Columns("RES_TEXT3")
            Me.columnRES_TEXT4 = MyBase.Columns("RES_TEXT4")
            Me.columnRES_TEXT5 = MyBase.Columns("RES_TEXT5")
            Me.columnRES_TEXT6 = MyBase.Columns("RES_TEXT6")
            Me.columnRES_TEXT7 = MyBase.Columns("RES_TEXT7")
            Me.columnRES_TEXT8 = MyBase.Columns("RES_TEXT8")
            Me.columnRES_TEXT9 = MyBase.Columns("RES_TEXT9")
            Me.columnRES_TEXT10 = MyBase.Columns("RES_TEXT10")
            Me.columnRES_TEXT11 = MyBase.Columns("RES_TEXT11")
            Me.columnRES_TEXT12 = MyBase.Columns("RES_TEXT12")
            Me.columnRES_TEXT13 = MyBase.Columns("RES_TEXT13")
            Me.columnRES_TEXT14 = MyBase.Columns("RES_TEXT14")
            Me.columnRES_TEXT15 = MyBase.Columns("RES_TEXT15")
            Me.columnRES_TEXT16 = MyBase.Columns("RES_TEXT16")
            Me.columnRES_TEXT17 = MyBase.Columns("RES_TEXT17")
            Me.columnRES_TEXT18 = MyBase.Columns("RES_TEXT18")
            Me.columnRES_TEXT19 = MyBase.Columns("RES_TEXT19")
            Me.columnRES_TEXT20 = MyBase.Columns("RES_TEXT20")
            Me.columnRES_TEXT21 = MyBase.Columns("RES_TEXT21")
            Me.columnRES_TEXT22 = MyBase.Columns("RES_TEXT22")
            Me.columnRES_TEXT23 = MyBase.Columns("RES_TEXT23")
            Me.columnRES_TEXT24 = MyBase.Columns("RES_TEXT24")
            Me.columnRES_TEXT25 = MyBase.Columns("RES_TEXT25")
            Me.columnRES_TEXT26 = MyBase.Columns("RES_TEXT26")
            Me.columnRES_TEXT27 = MyBase.Columns("RES_TEXT27")
            Me.columnRES_TEXT28 = MyBase.Columns("RES_TEXT28")
            Me.columnRES_TEXT29 = MyBase.Columns("RES_TEXT29")
            Me.columnRES_TEXT30 = MyBase.Columns("RES_TEXT30")
            Me.columnRES_BASE_WORK = MyBase.Columns("RES_BASE_WORK")
            Me.columnRES_BASE1_WORK = MyBase.Columns("RES_BASE1_WORK")
            Me.columnRES_BASE2_WORK = MyBase.Columns("RES_BASE2_WORK")
            Me.columnRES_BASE3_WORK = MyBase.Columns("RES_BASE3_WORK")
            Me.columnRES_BASE4_WORK = MyBase.Columns("RES_BASE4_WORK")
            Me.columnRES_BASE5_WORK = MyBase.Columns("RES_BASE5_WORK")
            Me.columnRES_BASE6_WORK = MyBase.Columns("RES_BASE6_WORK")
            Me.columnRES_BASE7_WORK = MyBase.Columns("RES_BASE7_WORK")
            Me.columnRES_BASE8_WORK = MyBase.Columns("RES_BASE8_WORK")
            Me.columnRES_BASE9_WORK = MyBase.Columns("RES_BASE9_WORK")
            Me.columnRES_BASE10_WORK = MyBase.Columns("RES_BASE10_WORK")
            Me.columnRES_BASE_COST = MyBase.Columns("RES_BASE_COST")
            Me.columnRES_BASE1_COST = MyBase.Columns("RES_BASE1_COST")
            Me.columnRES_BASE2_COST = MyBase.Columns("RES_BASE2_COST")
            Me.columnRES_BASE3_COST = MyBase.Columns("RES_BASE3_COST")
            Me.columnRES_BASE4_COST = MyBase.Columns("RES_BASE4_COST")
            Me.columnRES_BASE5_COST = MyBase.Columns("RES_BASE5_COST")
            Me.columnRES_BASE6_COST = MyBase.Columns("RES_BASE6_COST")
            Me.columnRES_BASE7_COST = MyBase.Columns("RES_BASE7_COST")
            Me.columnRES_BASE8_COST = MyBase.Columns("RES_BASE8_COST")
            Me.columnRES_BASE9_COST = MyBase.Columns("RES_BASE9_COST")
            Me.columnRES_BASE10_COST = MyBase.Columns("RES_BASE10_COST")
            Me.columnRES_BASE_BUDGET_WORK = MyBase.Columns("RES_BASE_BUDGET_WORK")
            Me.columnRES_BASE1_BUDGET_WORK = MyBase.Columns("RES_BASE1_BUDGET_WORK")
            Me.columnRES_BASE2_BUDGET_WORK = MyBase.Columns("RES_BASE2_BUDGET_WORK")
            Me.columnRES_BASE3_BUDGET_WORK = MyBase.Columns("RES_BASE3_BUDGET_WORK")
            Me.columnRES_BASE4_BUDGET_WORK = MyBase.Columns("RES_BASE4_BUDGET_WORK")
            Me.columnRES_BASE5_BUDGET_WORK = MyBase.Columns("RES_BASE5_BUDGET_WORK")
            Me.columnRES_BASE6_BUDGET_WORK = MyBase.Columns("RES_BASE6_BUDGET_WORK")
            Me.columnRES_BASE7_BUDGET_WORK = MyBase.Columns("RES_BASE7_BUDGET_WORK")
            Me.columnRES_BASE8_BUDGET_WORK = MyBase.Columns("RES_BASE8_BUDGET_WORK")
            Me.columnRES_BASE9_BUDGET_WORK = MyBase.Columns("RES_BASE9_BUDGET_WORK")
            Me.columnRES_BASE10_BUDGET_WORK = MyBase.Columns("RES_BASE10_BUDGET_WORK")
            Me.columnRES_BASE_BUDGET_COST = MyBase.Columns("RES_BASE_BUDGET_COST")
            Me.columnRES_BASE1_BUDGET_COST = MyBase.Columns("RES_BASE1_BUDGET_COST")
            Me.columnRES_BASE2_BUDGET_COST = MyBase.Columns("RES_BASE2_BUDGET_COST")
            Me.columnRES_BASE3_BUDGET_COST = MyBase.Columns("RES_BASE3_BUDGET_COST")
            Me.columnRES_BASE4_BUDGET_COST = MyBase.Columns("RES_BASE4_BUDGET_COST")
            Me.columnRES_BASE5_BUDGET_COST = MyBase.Columns("RES_BASE5_BUDGET_COST")
            Me.columnRES_BASE6_BUDGET_COST = MyBase.Columns("RES_BASE6_BUDGET_COST")
            Me.columnRES_BASE7_BUDGET_COST = MyBase.Columns("RES_BASE7_BUDGET_COST")
            Me.columnRES_BASE8_BUDGET_COST = MyBase.Columns("RES_BASE8_BUDGET_COST")
            Me.columnRES_BASE9_BUDGET_COST = MyBase.Columns("RES_BASE9_BUDGET_COST")
            Me.columnRES_BASE10_BUDGET_COST = MyBase.Columns("RES_BASE10_BUDGET_COST")
        End Sub
        
    End Class
    
End Class
