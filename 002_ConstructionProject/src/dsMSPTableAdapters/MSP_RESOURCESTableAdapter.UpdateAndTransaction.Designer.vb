Option Strict Off
Option Explicit On

Namespace dsMSPTableAdapters
    
    Partial Public Class MSP_RESOURCESTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RES_UID As Global.System.Nullable(Of Integer),  _
                    ByVal RES_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RES_NAME As String,  _
                    ByVal RES_RTYPE As Global.System.Nullable(Of Short),  _
                    ByVal change_flag As Global.System.Nullable(Of Boolean),  _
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
                    ByVal RES_BOOKING_TYPE As Global.System.Nullable(Of Byte),  _
                    ByVal RES_CANLEVEL As Boolean,  _
                    ByVal RES_HYPERLINK As String,  _
                    ByVal RES_HYPERLINK_HREF As String,  _
                    ByVal RES_NTACCOUNT As String,  _
                    ByVal RES_IS_GENERIC As Boolean,  _
                    ByVal RES_IS_TEAM As Boolean,  _
                    ByVal RES_BASE_CALENDAR As String,  _
                    ByVal RES_COST_CENTER As String,  _
                    ByVal RES_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE10 As Global.System.Nullable(Of Date),  _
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
                    ByVal RES_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_GUID As String,  _
                    ByVal Original_RES_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_NAME As String,  _
                    ByVal Original_RES_RTYPE As Global.System.Nullable(Of Short),  _
                    ByVal Original_change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_CODE As String,  _
                    ByVal Original_RES_OUTLINECODE1_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE2_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE3_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE4_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE5_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE6_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE7_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE8_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE9_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE10_GUID As String,  _
                    ByVal Original_RES_STANDARD_RATE As Decimal,  _
                    ByVal Original_RES_OVERTIME_RATE As Decimal,  _
                    ByVal Original_RES_COST_PER_USE As Decimal,  _
                    ByVal Original_RES_EMAIL_ADDRESS As String,  _
                    ByVal Original_RES_MATERIAL_LABEL As String,  _
                    ByVal Original_RES_GROUP As String,  _
                    ByVal Original_RES_MAX_UNITS As Decimal,  _
                    ByVal Original_RES_BOOKING_TYPE As Global.System.Nullable(Of Byte),  _
                    ByVal Original_RES_CANLEVEL As Boolean,  _
                    ByVal Original_RES_HYPERLINK As String,  _
                    ByVal Original_RES_HYPERLINK_HREF As String,  _
                    ByVal Original_RES_NTACCOUNT As String,  _
                    ByVal Original_RES_IS_GENERIC As Boolean,  _
                    ByVal Original_RES_IS_TEAM As Boolean,  _
                    ByVal Original_RES_BASE_CALENDAR As String,  _
                    ByVal Original_RES_COST_CENTER As String,  _
                    ByVal Original_RES_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_TEXT1 As String,  _
                    ByVal Original_RES_TEXT2 As String,  _
                    ByVal Original_RES_TEXT3 As String,  _
                    ByVal Original_RES_TEXT4 As String,  _
                    ByVal Original_RES_TEXT5 As String,  _
                    ByVal Original_RES_TEXT6 As String,  _
                    ByVal Original_RES_TEXT7 As String,  _
                    ByVal Original_RES_TEXT8 As String,  _
                    ByVal Original_RES_TEXT9 As String,  _
                    ByVal Original_RES_TEXT10 As String,  _
                    ByVal Original_RES_TEXT11 As String,  _
                    ByVal Original_RES_TEXT12 As String,  _
                    ByVal Original_RES_TEXT13 As String,  _
                    ByVal Original_RES_TEXT14 As String,  _
                    ByVal Original_RES_TEXT15 As String,  _
                    ByVal Original_RES_TEXT16 As String,  _
                    ByVal Original_RES_TEXT17 As String,  _
                    ByVal Original_RES_TEXT18 As String,  _
                    ByVal Original_RES_TEXT19 As String,  _
                    ByVal Original_RES_TEXT20 As String,  _
                    ByVal Original_RES_TEXT21 As String,  _
                    ByVal Original_RES_TEXT22 As String,  _
                    ByVal Original_RES_TEXT23 As String,  _
                    ByVal Original_RES_TEXT24 As String,  _
                    ByVal Original_RES_TEXT25 As String,  _
                    ByVal Original_RES_TEXT26 As String,  _
                    ByVal Original_RES_TEXT27 As String,  _
                    ByVal Original_RES_TEXT28 As String,  _
                    ByVal Original_RES_TEXT29 As String,  _
                    ByVal Original_RES_TEXT30 As String,  _
                    ByVal Original_RES_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(PROJ_ID, RES_UID, Original_RES_GUID, RES_ID, RES_NAME, RES_RTYPE, change_flag, RES_CODE, RES_OUTLINECODE1_GUID, RES_OUTLINECODE2_GUID, RES_OUTLINECODE3_GUID, RES_OUTLINECODE4_GUID, RES_OUTLINECODE5_GUID, RES_OUTLINECODE6_GUID, RES_OUTLINECODE7_GUID, RES_OUTLINECODE8_GUID, RES_OUTLINECODE9_GUID, RES_OUTLINECODE10_GUID, RES_STANDARD_RATE, RES_OVERTIME_RATE, RES_COST_PER_USE, RES_EMAIL_ADDRESS, RES_MATERIAL_LABEL, RES_GROUP, RES_MAX_UNITS, RES_BOOKING_TYPE, RES_CANLEVEL, RES_HYPERLINK, RES_HYPERLINK_HREF, RES_NTACCOUNT, RES_IS_GENERIC, RES_IS_TEAM, RES_BASE_CALENDAR, RES_COST_CENTER, RES_WORK, RES_ACT_WORK, RES_REM_WORK, RES_ACT_COST, RES_ACT_OVERTIME_COST, RES_ACT_OVERTIME_WORK, RES_COST_VARIANCE, RES_WORK_VARIANCE, RES_BUDGET_COST, RES_BUDGET_WORK, RES_BCWP, RES_BCWS, RES_DUR1, RES_DUR2, RES_DUR3, RES_DUR4, RES_DUR5, RES_DUR6, RES_DUR7, RES_DUR8, RES_DUR9, RES_DUR10, RES_COST, RES_COST1, RES_COST2, RES_COST3, RES_COST4, RES_COST5, RES_COST6, RES_COST7, RES_COST8, RES_COST9, RES_COST10, RES_FLAG1, RES_FLAG2, RES_FLAG3, RES_FLAG4, RES_FLAG5, RES_FLAG6, RES_FLAG7, RES_FLAG8, RES_FLAG9, RES_FLAG10, RES_FLAG11, RES_FLAG12, RES_FLAG13, RES_FLAG14, RES_FLAG15, RES_FLAG16, RES_FLAG17, RES_FLAG18, RES_FLAG19, RES_FLAG20, RES_NUM1, RES_NUM2, RES_NUM3, RES_NUM4, RES_NUM5, RES_NUM6, RES_NUM7, RES_NUM8, RES_NUM9, RES_NUM10, RES_NUM11, RES_NUM12, RES_NUM13, RES_NUM14, RES_NUM15, RES_NUM16, RES_NUM17, RES_NUM18, RES_NUM19, RES_NUM20, RES_DATE1, RES_DATE2, RES_DATE3, RES_DATE4, RES_DATE5, RES_DATE6, RES_DATE7, RES_DATE8, RES_DATE9, RES_DATE10, RES_TEXT1, RES_TEXT2, RES_TEXT3, RES_TEXT4, RES_TEXT5, RES_TEXT6, RES_TEXT7, RES_TEXT8, RES_TEXT9, RES_TEXT10, RES_TEXT11, RES_TEXT12, RES_TEXT13, RES_TEXT14, RES_TEXT15, RES_TEXT16, RES_TEXT17, RES_TEXT18, RES_TEXT19, RES_TEXT20, RES_TEXT21, RES_TEXT22, RES_TEXT23, RES_TEXT24, RES_TEXT25, RES_TEXT26, RES_TEXT27, RES_TEXT28, RES_TEXT29, RES_TEXT30, RES_BASE_WORK, RES_BASE1_WORK, RES_BASE2_WORK, RES_BASE3_WORK, RES_BASE4_WORK, RES_BASE5_WORK, RES_BASE6_WORK, RES_BASE7_WORK, RES_BASE8_WORK, RES_BASE9_WORK, RES_BASE10_WORK, RES_BASE_COST, RES_BASE1_COST, RES_BASE2_COST, RES_BASE3_COST, RES_BASE4_COST, RES_BASE5_COST, RES_BASE6_COST, RES_BASE7_COST, RES_BASE8_COST, RES_BASE9_COST, RES_BASE10_COST, RES_BASE_BUDGET_WORK, RES_BASE1_BUDGET_WORK, RES_BASE2_BUDGET_WORK, RES_BASE3_BUDGET_WORK, RES_BASE4_BUDGET_WORK, RES_BASE5_BUDGET_WORK, RES_BASE6_BUDGET_WORK, RES_BASE7_BUDGET_WORK, RES_BASE8_BUDGET_WORK, RES_BASE9_BUDGET_WORK, RES_BASE10_BUDGET_WORK, RES_BASE_BUDGET_COST, RES_BASE1_BUDGET_COST, RES_BASE2_BUDGET_COST, RES_BASE3_BUDGET_COST, RES_BASE4_BUDGET_COST, RES_BASE5_BUDGET_COST, RES_BASE6_BUDGET_COST, RES_BASE7_BUDGET_COST, RES_BASE8_BUDGET_COST, RES_BASE9_BUDGET_COST, RES_BASE10_BUDGET_COST, Original_PROJ_ID, Original_RES_UID, Original_RES_GUID, Original_RES_ID, Original_RES_NAME, Original_RES_RTYPE, Original_change_flag, Original_RES_CODE, Original_RES_OUTLINECODE1_GUID, Original_RES_OUTLINECODE2_GUID, Original_RES_OUTLINECODE3_GUID, Original_RES_OUTLINECODE4_GUID, Original_RES_OUTLINECODE5_GUID, Original_RES_OUTLINECODE6_GUID, Original_RES_OUTLINECODE7_GUID, Original_RES_OUTLINECODE8_GUID, Original_RES_OUTLINECODE9_GUID, Original_RES_OUTLINECODE10_GUID, Original_RES_STANDARD_RATE, Original_RES_OVERTIME_RATE, Original_RES_COST_PER_USE, Original_RES_EMAIL_ADDRESS, Original_RES_MATERIAL_LABEL, Original_RES_GROUP, Original_RES_MAX_UNITS, Original_RES_BOOKING_TYPE, Original_RES_CANLEVEL, Original_RES_HYPERLINK, Original_RES_HYPERLINK_HREF, Original_RES_NTACCOUNT, Original_RES_IS_GENERIC, Original_RES_IS_TEAM, Original_RES_BASE_CALENDAR, Original_RES_COST_CENTER, Original_RES_WORK, Original_RES_ACT_WORK, Original_RES_REM_WORK, Original_RES_ACT_COST, Original_RES_ACT_OVERTIME_COST, Original_RES_ACT_OVERTIME_WORK, Original_RES_COST_VARIANCE, Original_RES_WORK_VARIANCE, Original_RES_BUDGET_COST, Original_RES_BUDGET_WORK, Original_RES_BCWP, Original_RES_BCWS, Original_RES_DUR1, Original_RES_DUR2, Original_RES_DUR3, Original_RES_DUR4, Original_RES_DUR5, Original_RES_DUR6, Original_RES_DUR7, Original_RES_DUR8, Original_RES_DUR9, Original_RES_DUR10, Original_RES_COST, Original_RES_COST1, Original_RES_COST2, Original_RES_COST3, Original_RES_COST4, Original_RES_COST5, Original_RES_COST6, Original_RES_COST7, Original_RES_COST8, Original_RES_COST9, Original_RES_COST10, Original_RES_FLAG1, Original_RES_FLAG2, Original_RES_FLAG3, Original_RES_FLAG4, Original_RES_FLAG5, Original_RES_FLAG6, Original_RES_FLAG7, Original_RES_FLAG8, Original_RES_FLAG9, Original_RES_FLAG10, Original_RES_FLAG11, Original_RES_FLAG12, Original_RES_FLAG13, Original_RES_FLAG14, Original_RES_FLAG15, Original_RES_FLAG16, Original_RES_FLAG17, Original_RES_FLAG18, Original_RES_FLAG19, Original_RES_FLAG20, Original_RES_NUM1, Original_RES_NUM2, Original_RES_NUM3, Original_RES_NUM4, Original_RES_NUM5, Original_RES_NUM6, Original_RES_NUM7, Original_RES_NUM8, Original_RES_NUM9, Original_RES_NUM10, Original_RES_NUM11, Original_RES_NUM12, Original_RES_NUM13, Original_RES_NUM14, Original_RES_NUM15, Original_RES_NUM16, Original_RES_NUM17, Original_RES_NUM18, Original_RES_NUM19, Original_RES_NUM20, Original_RES_DATE1, Original_RES_DATE2, Original_RES_DATE3, Original_RES_DATE4, Original_RES_DATE5, Original_RES_DATE6, Original_RES_DATE7, Original_RES_DATE8, Original_RES_DATE9, Original_RES_DATE10, Original_RES_TEXT1, Original_RES_TEXT2, Original_RES_TEXT3, Original_RES_TEXT4, Original_RES_TEXT5, Original_RES_TEXT6, Original_RES_TEXT7, Original_RES_TEXT8, Original_RES_TEXT9, Original_RES_TEXT10, Original_RES_TEXT11, Original_RES_TEXT12, Original_RES_TEXT13, Original_RES_TEXT14, Original_RES_TEXT15, Original_RES_TEXT16, Original_RES_TEXT17, Original_RES_TEXT18, Original_RES_TEXT19, Original_RES_TEXT20, Original_RES_TEXT21, Original_RES_TEXT22, Original_RES_TEXT23, Original_RES_TEXT24, Original_RES_TEXT25, Original_RES_TEXT26, Original_RES_TEXT27, Original_RES_TEXT28, Original_RES_TEXT29, Original_RES_TEXT30, Original_RES_BASE_WORK, Original_RES_BASE1_WORK, Original_RES_BASE2_WORK, Original_RES_BASE3_WORK, Original_RES_BASE4_WORK, Original_RES_BASE5_WORK, Original_RES_BASE6_WORK, Original_RES_BASE7_WORK, Original_RES_BASE8_WORK, Original_RES_BASE9_WORK, Original_RES_BASE10_WORK, Original_RES_BASE_COST, Original_RES_BASE1_COST, Original_RES_BASE2_COST, Original_RES_BASE3_COST, Original_RES_BASE4_COST, Original_RES_BASE5_COST, Original_RES_BASE6_COST, Original_RES_BASE7_COST, Original_RES_BASE8_COST, Original_RES_BASE9_COST, Original_RES_BASE10_COST, Original_RES_BASE_BUDGET_WORK, Original_RES_BASE1_BUDGET_WORK, Original_RES_BASE2_BUDGET_WORK, Original_RES_BASE3_BUDGET_WORK, Original_RES_BASE4_BUDGET_WORK, Original_RES_BASE5_BUDGET_WORK, Original_RES_BASE6_BUDGET_WORK, Original_RES_BASE7_BUDGET_WORK, Original_RES_BASE8_BUDGET_WORK, Original_RES_BASE9_BUDGET_WORK, Original_RES_BASE10_BUDGET_WORK, Original_RES_BASE_BUDGET_COST, Original_RES_BASE1_BUDGET_COST, Original_RES_BASE2_BUDGET_COST, Original_RES_BASE3_BUDGET_COST, Original_RES_BASE4_BUDGET_COST, Original_RES_BASE5_BUDGET_COST, Original_RES_BASE6_BUDGET_COST, Original_RES_BASE7_BUDGET_COST, Original_RES_BASE8_BUDGET_COST, Original_RES_BASE9_BUDGET_COST, Original_RES_BASE10_BUDGET_COST)
        End Function
        
        Public Property SelectCommandTimeout() As Integer
            Get
                Return Me.CommandCollection(0).CommandTimeout
            End Get
            Set
                Me.CommandCollection(0).CommandTimeout = value
            End Set
        End Property
        
        Public Property UpdateCommandTimeout() As Integer
            Get
                Return Me.Adapter.UpdateCommand.CommandTimeout
            End Get
            Set
                Me.Adapter.UpdateCommand.CommandTimeout = value
            End Set
        End Property
        
        Public Sub SetTransaction(ByVal _transaction As Global.System.Data.SqlClient.SqlTransaction)
            Me.Adapter.UpdateCommand.Connection = _transaction.Connection
            Me.Adapter.InsertCommand.Connection = _transaction.Connection
            Me.Adapter.UpdateCommand.Transaction = _transaction
            Me.Adapter.InsertCommand.Transaction = _transaction
        End Sub
    End Class
    
End Namespace
