Option Strict Off
Option Explicit On

Namespace MSP_ASSNTableAdapters
    
    Partial Public Class MSP_ASSIGNMENTSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_UID As Global.System.Nullable(Of Integer),  _
                    ByVal RES_UID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_GUID As String,  _
                    ByVal RES_GUID As String,  _
                    ByVal ASSN_GUID As String,  _
                    ByVal ASSN_START_DATE As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_FINISH_DATE As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_WBS As String,  _
                    ByVal ASSN_TASK_NAME As String,  _
                    ByVal ASSN_SUMTASK_NAME As String,  _
                    ByVal ASSN_RES_NAME As String,  _
                    ByVal ASSN_OUTLINE_NUM As String,  _
                    ByVal ASSN_PCT_WORK_COMP As Global.System.Nullable(Of Short),  _
                    ByVal ASSN_ACT_START As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_ACT_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal ASSN_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_TEXT1 As String,  _
                    ByVal ASSN_TEXT2 As String,  _
                    ByVal ASSN_TEXT3 As String,  _
                    ByVal ASSN_TEXT4 As String,  _
                    ByVal ASSN_TEXT5 As String,  _
                    ByVal ASSN_TEXT6 As String,  _
                    ByVal ASSN_TEXT7 As String,  _
                    ByVal ASSN_TEXT8 As String,  _
                    ByVal ASSN_TEXT9 As String,  _
                    ByVal ASSN_TEXT10 As String,  _
                    ByVal ASSN_TEXT11 As String,  _
                    ByVal ASSN_TEXT12 As String,  _
                    ByVal ASSN_TEXT13 As String,  _
                    ByVal ASSN_TEXT14 As String,  _
                    ByVal ASSN_TEXT15 As String,  _
                    ByVal ASSN_TEXT16 As String,  _
                    ByVal ASSN_TEXT17 As String,  _
                    ByVal ASSN_TEXT18 As String,  _
                    ByVal ASSN_TEXT19 As String,  _
                    ByVal ASSN_TEXT20 As String,  _
                    ByVal ASSN_TEXT21 As String,  _
                    ByVal ASSN_TEXT22 As String,  _
                    ByVal ASSN_TEXT23 As String,  _
                    ByVal ASSN_TEXT24 As String,  _
                    ByVal ASSN_TEXT25 As String,  _
                    ByVal ASSN_TEXT26 As String,  _
                    ByVal ASSN_TEXT27 As String,  _
                    ByVal ASSN_TEXT28 As String,  _
                    ByVal ASSN_TEXT29 As String,  _
                    ByVal ASSN_TEXT30 As String,  _
                    ByVal ASSN_BASE_START As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_BASE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal ASSN_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal ASSN_NOTES As String,  _
                    ByVal ASSN_UNITS As Global.System.Nullable(Of Decimal),  _
                    ByVal change_flag As Global.System.Nullable(Of Boolean)) As Integer
            If (PROJ_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PROJ_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TASK_UID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TASK_UID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (RES_UID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RES_UID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TASK_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TASK_GUID")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TASK_GUID,String)
            End If
            If (RES_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RES_GUID")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RES_GUID,String)
            End If
            If (ASSN_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ASSN_GUID")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ASSN_GUID,String)
            End If
            If (ASSN_START_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ASSN_START_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FINISH_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ASSN_FINISH_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ASSN_WBS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ASSN_WBS,String)
            End If
            If (ASSN_TASK_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ASSN_TASK_NAME,String)
            End If
            If (ASSN_SUMTASK_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ASSN_SUMTASK_NAME,String)
            End If
            If (ASSN_RES_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ASSN_RES_NAME,String)
            End If
            If (ASSN_OUTLINE_NUM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ASSN_OUTLINE_NUM,String)
            End If
            If (ASSN_PCT_WORK_COMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ASSN_PCT_WORK_COMP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ASSN_ACT_START.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ASSN_ACT_START.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ASSN_ACT_FINISH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ASSN_ACT_FINISH.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ASSN_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ASSN_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ASSN_ACT_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ASSN_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ASSN_REM_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ASSN_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ASSN_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ASSN_COST1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ASSN_COST2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ASSN_COST3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ASSN_COST4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ASSN_COST5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ASSN_COST6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ASSN_COST7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ASSN_COST8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ASSN_COST9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ASSN_COST10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ASSN_FLAG1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ASSN_FLAG2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ASSN_FLAG3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ASSN_FLAG4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ASSN_FLAG5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ASSN_FLAG6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ASSN_FLAG7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ASSN_FLAG8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ASSN_FLAG9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ASSN_FLAG10.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ASSN_FLAG11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ASSN_FLAG12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ASSN_FLAG13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ASSN_FLAG14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ASSN_FLAG15.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ASSN_FLAG16.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ASSN_FLAG17.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ASSN_FLAG18.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ASSN_FLAG19.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ASSN_FLAG20.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ASSN_NUM1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ASSN_NUM2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ASSN_NUM3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ASSN_NUM4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ASSN_NUM5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ASSN_NUM6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ASSN_NUM7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ASSN_NUM8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ASSN_NUM9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ASSN_NUM10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ASSN_NUM11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ASSN_NUM12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ASSN_NUM13.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ASSN_NUM14.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ASSN_NUM15.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ASSN_NUM16.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ASSN_NUM17.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(ASSN_NUM18.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(ASSN_NUM19.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ASSN_NUM20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ASSN_DATE1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ASSN_DATE2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(ASSN_DATE3.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ASSN_DATE4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ASSN_DATE5.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(ASSN_DATE6.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(ASSN_DATE7.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(ASSN_DATE8.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(ASSN_DATE9.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(ASSN_DATE10.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ASSN_TEXT1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(ASSN_TEXT1,String)
            End If
            If (ASSN_TEXT2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(ASSN_TEXT2,String)
            End If
            If (ASSN_TEXT3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(ASSN_TEXT3,String)
            End If
            If (ASSN_TEXT4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(ASSN_TEXT4,String)
            End If
            If (ASSN_TEXT5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(ASSN_TEXT5,String)
            End If
            If (ASSN_TEXT6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(ASSN_TEXT6,String)
            End If
            If (ASSN_TEXT7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(ASSN_TEXT7,String)
            End If
            If (ASSN_TEXT8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(ASSN_TEXT8,String)
            End If
            If (ASSN_TEXT9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(ASSN_TEXT9,String)
            End If
            If (ASSN_TEXT10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(ASSN_TEXT10,String)
            End If
            If (ASSN_TEXT11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(ASSN_TEXT11,String)
            End If
            If (ASSN_TEXT12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(ASSN_TEXT12,String)
            End If
            If (ASSN_TEXT13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(ASSN_TEXT13,String)
            End If
            If (ASSN_TEXT14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(ASSN_TEXT14,String)
            End If
            If (ASSN_TEXT15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(ASSN_TEXT15,String)
            End If
            If (ASSN_TEXT16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(ASSN_TEXT16,String)
            End If
            If (ASSN_TEXT17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(ASSN_TEXT17,String)
            End If
            If (ASSN_TEXT18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(ASSN_TEXT18,String)
            End If
            If (ASSN_TEXT19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(ASSN_TEXT19,String)
            End If
            If (ASSN_TEXT20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(ASSN_TEXT20,String)
            End If
            If (ASSN_TEXT21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(ASSN_TEXT21,String)
            End If
            If (ASSN_TEXT22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(ASSN_TEXT22,String)
            End If
            If (ASSN_TEXT23 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(ASSN_TEXT23,String)
            End If
            If (ASSN_TEXT24 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(ASSN_TEXT24,String)
            End If
            If (ASSN_TEXT25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(ASSN_TEXT25,String)
            End If
            If (ASSN_TEXT26 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(ASSN_TEXT26,String)
            End If
            If (ASSN_TEXT27 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(ASSN_TEXT27,String)
            End If
            If (ASSN_TEXT28 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(ASSN_TEXT28,String)
            End If
            If (ASSN_TEXT29 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(ASSN_TEXT29,String)
            End If
            If (ASSN_TEXT30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(ASSN_TEXT30,String)
            End If
            If (ASSN_BASE_START.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(ASSN_BASE_START.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE_FINISH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(ASSN_BASE_FINISH.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(ASSN_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE1_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(ASSN_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE2_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(ASSN_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE3_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(ASSN_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE4_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(ASSN_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE5_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(ASSN_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE6_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(ASSN_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE7_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(ASSN_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE8_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(ASSN_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE9_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(ASSN_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE10_WORK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(ASSN_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(ASSN_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE1_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(ASSN_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE2_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(ASSN_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE3_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(ASSN_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE4_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(ASSN_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE5_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(ASSN_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE6_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(ASSN_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE7_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(ASSN_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE8_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(ASSN_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE9_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(ASSN_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE10_COST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(ASSN_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NOTES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(ASSN_NOTES,String)
            End If
            If (ASSN_UNITS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(ASSN_UNITS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (change_flag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(change_flag.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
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
