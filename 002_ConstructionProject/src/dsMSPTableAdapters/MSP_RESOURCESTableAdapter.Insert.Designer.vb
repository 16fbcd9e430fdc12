Option Strict Off
Option Explicit On

Namespace dsMSPTableAdapters
    
    Partial Public Class MSP_RESOURCESTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PROJ_ID As Global.System.Nullable(Of Integer), ByVal RES_UID As Global.System.Nullable(Of Integer), ByVal RES_GUID As String, ByVal RES_ID As Global.System.Nullable(Of Integer), ByVal RES_NAME As String, ByVal RES_RTYPE As Global.System.Nullable(Of Short), ByVal change_flag As Global.System.Nullable(Of Boolean), ByVal RES_CODE As String, ByVal RES_OUTLINECODE1_GUID As String, ByVal RES_OUTLINECODE2_GUID As String, ByVal RES_OUTLINECODE3_GUID As String, ByVal RES_OUTLINECODE4_GUID As String, ByVal RES_OUTLINECODE5_GUID As String, ByVal RES_OUTLINECODE6_GUID As String, ByVal RES_OUTLINECODE7_GUID As String, ByVal RES_OUTLINECODE8_GUID As String, ByVal RES_OUTLINECODE9_GUID As String, ByVal RES_OUTLINECODE10_GUID As String, ByVal RES_STANDARD_RATE As Decimal, ByVal RES_OVERTIME_RATE As Decimal, ByVal RES_COST_PER_USE As Decimal, ByVal RES_EMAIL_ADDRESS As String, ByVal RES_MATERIAL_LABEL As String, ByVal RES_GROUP As String, ByVal RES_MAX_UNITS As Decimal, ByVal RES_BOOKING_TYPE As Global.System.Nullable(Of Byte), ByVal RES_CANLEVEL As Boolean, ByVal RES_HYPERLINK As String, ByVal RES_HYPERLINK_HREF As String, ByVal RES_NTACCOUNT As String, ByVal RES_IS_GENERIC As Boolean, ByVal RES_IS_TEAM As Boolean, ByVal RES_BASE_CALENDAR As String, ByVal RES_COST_CENTER As String, ByVal RES_WORK As Global.System.Nullable(Of Decimal), ByVal RES_ACT_WORK As Global.System.Nullable(Of Decimal), ByVal RES_REM_WORK As Global.System.Nullable(Of Decimal), ByVal RES_ACT_COST As Global.System.Nullable(Of Decimal), ByVal RES_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal), ByVal RES_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal), ByVal RES_COST_VARIANCE As Global.System.Nullable(Of Decimal), ByVal RES_WORK_VARIANCE As Global.System.Nullable(Of Decimal), ByVal RES_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BCWP As Global.System.Nullable(Of Decimal), ByVal RES_BCWS As Global.System.Nullable(Of Decimal), ByVal RES_DUR1 As Global.System.Nullable(Of Integer), ByVal RES_DUR2 As Global.System.Nullable(Of Integer), ByVal RES_DUR3 As Global.System.Nullable(Of Integer), ByVal RES_DUR4 As Global.System.Nullable(Of Integer), ByVal RES_DUR5 As Global.System.Nullable(Of Integer), ByVal RES_DUR6 As Global.System.Nullable(Of Integer), ByVal RES_DUR7 As Global.System.Nullable(Of Integer), ByVal RES_DUR8 As Global.System.Nullable(Of Integer), ByVal RES_DUR9 As Global.System.Nullable(Of Integer), ByVal RES_DUR10 As Global.System.Nullable(Of Integer), ByVal RES_COST As Global.System.Nullable(Of Decimal), ByVal RES_COST1 As Global.System.Nullable(Of Decimal), ByVal RES_COST2 As Global.System.Nullable(Of Decimal), ByVal RES_COST3 As Global.System.Nullable(Of Decimal), ByVal RES_COST4 As Global.System.Nullable(Of Decimal), ByVal RES_COST5 As Global.System.Nullable(Of Decimal), ByVal RES_COST6 As Global.System.Nullable(Of Decimal), ByVal RES_COST7 As Global.System.Nullable(Of Decimal), ByVal RES_COST8 As Global.System.Nullable(Of Decimal), ByVal RES_COST9 As Global.System.Nullable(Of Decimal), ByVal RES_COST10 As Global.System.Nullable(Of Decimal), ByVal RES_FLAG1 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG2 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG3 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG4 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG5 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG6 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG7 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG8 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG9 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG10 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG11 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG12 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG13 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG14 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG15 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG16 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG17 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG18 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG19 As Global.System.Nullable(Of Boolean), ByVal RES_FLAG20 As Global.System.Nullable(Of Boolean), ByVal RES_NUM1 As Global.System.Nullable(Of Decimal), ByVal RES_NUM2 As Global.System.Nullable(Of Decimal), ByVal RES_NUM3 As Global.System.Nullable(Of Decimal), ByVal RES_NUM4 As Global.System.Nullable(Of Decimal), ByVal RES_NUM5 As Global.System.Nullable(Of Decimal), ByVal RES_NUM6 As Global.System.Nullable(Of Decimal), ByVal RES_NUM7 As Global.System.Nullable(Of Decimal), ByVal RES_NUM8 As Global.System.Nullable(Of Decimal), ByVal RES_NUM9 As Global.System.Nullable(Of Decimal), ByVal RES_NUM10 As Global.System.Nullable(Of Decimal), ByVal RES_NUM11 As Global.System.Nullable(Of Decimal), ByVal RES_NUM12 As Global.System.Nullable(Of Decimal), ByVal RES_NUM13 As Global.System.Nullable(Of Decimal), ByVal RES_NUM14 As Global.System.Nullable(Of Decimal), ByVal RES_NUM15 As Global.System.Nullable(Of Decimal), ByVal RES_NUM16 As Global.System.Nullable(Of Decimal), ByVal RES_NUM17 As Global.System.Nullable(Of Decimal), ByVal RES_NUM18 As Global.System.Nullable(Of Decimal), ByVal RES_NUM19 As Global.System.Nullable(Of Decimal), ByVal RES_NUM20 As Global.System.Nullable(Of Decimal), ByVal RES_DATE1 As Global.System.Nullable(Of Date), ByVal RES_DATE2 As Global.System.Nullable(Of Date), ByVal RES_DATE3 As Global.System.Nullable(Of Date), ByVal RES_DATE4 As Global.System.Nullable(Of Date), ByVal RES_DATE5 As Global.System.Nullable(Of Date), ByVal RES_DATE6 As Global.System.Nullable(Of Date), ByVal RES_DATE7 As Global.System.Nullable(Of Date), ByVal RES_DATE8 As Global.System.Nullable(Of Date), ByVal RES_DATE9 As Global.System.Nullable(Of Date), ByVal RES_DATE10 As Global.System.Nullable(Of Date), ByVal RES_TEXT1 As String, ByVal RES_TEXT2 As String, ByVal RES_TEXT3 As String, ByVal RES_TEXT4 As String, ByVal RES_TEXT5 As String, ByVal RES_TEXT6 As String, ByVal RES_TEXT7 As String, ByVal RES_TEXT8 As String, ByVal RES_TEXT9 As String, ByVal RES_TEXT10 As String, ByVal RES_TEXT11 As String, ByVal RES_TEXT12 As String, ByVal RES_TEXT13 As String, ByVal RES_TEXT14 As String, ByVal RES_TEXT15 As String, ByVal RES_TEXT16 As String, ByVal RES_TEXT17 As String, ByVal RES_TEXT18 As String, ByVal RES_TEXT19 As String, ByVal RES_TEXT20 As String, ByVal RES_TEXT21 As String, ByVal RES_TEXT22 As String, ByVal RES_TEXT23 As String, ByVal RES_TEXT24 As String, ByVal RES_TEXT25 As String, ByVal RES_TEXT26 As String, ByVal RES_TEXT27 As String, ByVal RES_TEXT28 As String, ByVal RES_TEXT29 As String, ByVal RES_TEXT30 As String, ByVal RES_BASE_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE1_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE2_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE3_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE4_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE5_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE6_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE7_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE8_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE9_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE10_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE1_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE2_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE3_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE4_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE5_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE6_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE7_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE8_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE9_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE10_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal RES_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal RES_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal)) As Integer
            If (PROJ_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PROJ_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (RES_UID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(RES_UID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (RES_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RES_GUID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RES_GUID,String)
            End If
            If (RES_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RES_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RES_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RES_NAME,String)
            End If
            If (RES_RTYPE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RES_RTYPE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (change_flag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(change_flag.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (RES_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(RES_CODE,String)
            End If
            If (RES_OUTLINECODE1_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(RES_OUTLINECODE1_GUID,String)
            End If
            If (RES_OUTLINECODE2_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RES_OUTLINECODE2_GUID,String)
            End If
            If (RES_OUTLINECODE3_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RES_OUTLINECODE3_GUID,String)
            End If
            If (RES_OUTLINECODE4_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RES_OUTLINECODE4_GUID,String)
            End If
            If (RES_OUTLINECODE5_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RES_OUTLINECODE5_GUID,String)
            End If
            If (RES_OUTLINECODE6_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(RES_OUTLINECODE6_GUID,String)
            End If
            If (RES_OUTLINECODE7_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(RES_OUTLINECODE7_GUID,String)
            End If
            If (RES_OUTLINECODE8_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(RES_OUTLINECODE8_GUID,String)
            End If
            If (RES_OUTLINECODE9_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(RES_OUTLINECODE9_GUID,String)
            End If
            If (RES_OUTLINECODE10_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RES_OUTLINECODE10_GUID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(RES_STANDARD_RATE,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(RES_OVERTIME_RATE,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(RES_COST_PER_USE,Decimal)
            If (RES_EMAIL_ADDRESS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(RES_EMAIL_ADDRESS,String)
            End If
            If (RES_MATERIAL_LABEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(RES_MATERIAL_LABEL,String)
            End If
            If (RES_GROUP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(RES_GROUP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(RES_MAX_UNITS,Decimal)
            If (RES_BOOKING_TYPE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(RES_BOOKING_TYPE.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(RES_CANLEVEL,Boolean)
            If (RES_HYPERLINK Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(RES_HYPERLINK,String)
            End If
            If (RES_HYPERLINK_HREF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(RES_HYPERLINK_HREF,String)
            End If
            If (RES_NTACCOUNT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(RES_NTACCOUNT,String)
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(RES_IS_GENERIC,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(RES_IS_TEAM,Boolean)
            If (RES_BASE_CALENDAR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RES_BASE_CALENDAR,String)
            End If
            If (RES_COST_CENTER Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RES_COST_CENTER,String)
            End If
            If (RES_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(RES_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(RES_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (RES_REM_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(RES_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(RES_ACT_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_OVERTIME_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(RES_ACT_OVERTIME_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_OVERTIME_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(RES_ACT_OVERTIME_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (RES_COST_VARIANCE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(RES_COST_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (RES_WORK_VARIANCE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(RES_WORK_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (RES_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(RES_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (RES_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(RES_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (RES_BCWP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(RES_BCWP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (RES_BCWS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(RES_BCWS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(RES_DUR1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(RES_DUR2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(RES_DUR3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(RES_DUR4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(RES_DUR5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(RES_DUR6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(RES_DUR7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(RES_DUR8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(RES_DUR9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(RES_DUR10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (RES_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(RES_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (RES_COST1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(RES_COST1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (RES_COST2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(RES_COST2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (RES_COST3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(RES_COST3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (RES_COST4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(RES_COST4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (RES_COST5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(RES_COST5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (RES_COST6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(RES_COST6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (RES_COST7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(RES_COST7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (RES_COST8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(RES_COST8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (RES_COST9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(RES_COST9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (RES_COST10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(RES_COST10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(RES_FLAG1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(RES_FLAG2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(RES_FLAG3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(RES_FLAG4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(RES_FLAG5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(RES_FLAG6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(RES_FLAG7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(RES_FLAG8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(RES_FLAG9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(RES_FLAG10.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(RES_FLAG11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(RES_FLAG12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(RES_FLAG13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(RES_FLAG14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(RES_FLAG15.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(RES_FLAG16.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(RES_FLAG17.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(RES_FLAG18.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(RES_FLAG19.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(RES_FLAG20.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(RES_NUM1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(RES_NUM2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(RES_NUM3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(RES_NUM4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(RES_NUM5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(RES_NUM6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(RES_NUM7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(RES_NUM8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(RES_NUM9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(RES_NUM10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(RES_NUM11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(RES_NUM12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(RES_NUM13.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(RES_NUM14.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(RES_NUM15.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(RES_NUM16.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(RES_NUM17.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(RES_NUM18.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(RES_NUM19.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(RES_NUM20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(RES_DATE1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(RES_DATE2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(RES_DATE3.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(RES_DATE4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(RES_DATE5.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(RES_DATE6.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(RES_DATE7.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(RES_DATE8.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(RES_DATE9.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(RES_DATE10.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (RES_TEXT1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(RES_TEXT1,String)
            End If
            If (RES_TEXT2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(RES_TEXT2,String)
            End If
            If (RES_TEXT3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(RES_TEXT3,String)
            End If
            If (RES_TEXT4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(RES_TEXT4,String)
            End If
            If (RES_TEXT5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(RES_TEXT5,String)
            End If
            If (RES_TEXT6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(RES_TEXT6,String)
            End If
            If (RES_TEXT7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(RES_TEXT7,String)
            End If
            If (RES_TEXT8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(RES_TEXT8,String)
            End If
            If (RES_TEXT9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(RES_TEXT9,String)
            End If
            If (RES_TEXT10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(RES_TEXT10,String)
            End If
            If (RES_TEXT11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(RES_TEXT11,String)
            End If
            If (RES_TEXT12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(RES_TEXT12,String)
            End If
            If (RES_TEXT13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(RES_TEXT13,String)
            End If
            If (RES_TEXT14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(RES_TEXT14,String)
            End If
            If (RES_TEXT15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(RES_TEXT15,String)
            End If
            If (RES_TEXT16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(RES_TEXT16,String)
            End If
            If (RES_TEXT17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(RES_TEXT17,String)
            End If
            If (RES_TEXT18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(RES_TEXT18,String)
            End If
            If (RES_TEXT19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(RES_TEXT19,String)
            End If
            If (RES_TEXT20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(RES_TEXT20,String)
            End If
            If (RES_TEXT21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(RES_TEXT21,String)
            End If
            If (RES_TEXT22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(RES_TEXT22,String)
            End If
            If (RES_TEXT23 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(RES_TEXT23,String)
            End If
            If (RES_TEXT24 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(RES_TEXT24,String)
            End If
            If (RES_TEXT25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(RES_TEXT25,String)
            End If
            If (RES_TEXT26 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(RES_TEXT26,String)
            End If
            If (RES_TEXT27 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(RES_TEXT27,String)
            End If
            If (RES_TEXT28 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(RES_TEXT28,String)
            End If
            If (RES_TEXT29 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(RES_TEXT29,String)
            End If
            If (RES_TEXT30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(RES_TEXT30,String)
            End If
            If (RES_BASE_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(RES_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(RES_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(RES_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(RES_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(RES_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(RES_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(RES_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(RES_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(RES_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(156).Value = CType(RES_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(RES_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(RES_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(RES_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(160).Value = CType(RES_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(RES_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(RES_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(RES_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(RES_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(RES_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(166).Value = CType(RES_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(RES_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(RES_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(RES_BASE_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(RES_BASE1_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(RES_BASE2_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(RES_BASE3_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(173).Value = CType(RES_BASE4_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(RES_BASE5_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(RES_BASE6_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(RES_BASE7_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(RES_BASE8_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(178).Value = CType(RES_BASE9_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(RES_BASE10_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(RES_BASE_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(181).Value = CType(RES_BASE1_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(182).Value = CType(RES_BASE2_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(RES_BASE3_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(184).Value = CType(RES_BASE4_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(185).Value = CType(RES_BASE5_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(186).Value = CType(RES_BASE6_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(187).Value = CType(RES_BASE7_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(188).Value = CType(RES_BASE8_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(189).Value = CType(RES_BASE9_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_BUDGET_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(190).Value = CType(RES_BASE10_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
