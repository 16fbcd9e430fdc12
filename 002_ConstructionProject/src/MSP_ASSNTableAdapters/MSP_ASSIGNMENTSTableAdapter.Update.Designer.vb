Option Strict Off
Option Explicit On

Namespace MSP_ASSNTableAdapters
    
    Partial Public Class MSP_ASSIGNMENTSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_GUID As String,  _
                    ByVal Original_RES_GUID As String,  _
                    ByVal Original_ASSN_GUID As String,  _
                    ByVal Original_ASSN_START_DATE As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_FINISH_DATE As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_WBS As String,  _
                    ByVal Original_ASSN_TASK_NAME As String,  _
                    ByVal Original_ASSN_SUMTASK_NAME As String,  _
                    ByVal Original_ASSN_RES_NAME As String,  _
                    ByVal Original_ASSN_OUTLINE_NUM As String,  _
                    ByVal Original_ASSN_PCT_WORK_COMP As Global.System.Nullable(Of Short),  _
                    ByVal Original_ASSN_ACT_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_ACT_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ASSN_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_TEXT1 As String,  _
                    ByVal Original_ASSN_TEXT2 As String,  _
                    ByVal Original_ASSN_TEXT3 As String,  _
                    ByVal Original_ASSN_TEXT4 As String,  _
                    ByVal Original_ASSN_TEXT5 As String,  _
                    ByVal Original_ASSN_TEXT6 As String,  _
                    ByVal Original_ASSN_TEXT7 As String,  _
                    ByVal Original_ASSN_TEXT8 As String,  _
                    ByVal Original_ASSN_TEXT9 As String,  _
                    ByVal Original_ASSN_TEXT10 As String,  _
                    ByVal Original_ASSN_TEXT11 As String,  _
                    ByVal Original_ASSN_TEXT12 As String,  _
                    ByVal Original_ASSN_TEXT13 As String,  _
                    ByVal Original_ASSN_TEXT14 As String,  _
                    ByVal Original_ASSN_TEXT15 As String,  _
                    ByVal Original_ASSN_TEXT16 As String,  _
                    ByVal Original_ASSN_TEXT17 As String,  _
                    ByVal Original_ASSN_TEXT18 As String,  _
                    ByVal Original_ASSN_TEXT19 As String,  _
                    ByVal Original_ASSN_TEXT20 As String,  _
                    ByVal Original_ASSN_TEXT21 As String,  _
                    ByVal Original_ASSN_TEXT22 As String,  _
                    ByVal Original_ASSN_TEXT23 As String,  _
                    ByVal Original_ASSN_TEXT24 As String,  _
                    ByVal Original_ASSN_TEXT25 As String,  _
                    ByVal Original_ASSN_TEXT26 As String,  _
                    ByVal Original_ASSN_TEXT27 As String,  _
                    ByVal Original_ASSN_TEXT28 As String,  _
                    ByVal Original_ASSN_TEXT29 As String,  _
                    ByVal Original_ASSN_TEXT30 As String,  _
                    ByVal Original_ASSN_BASE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_BASE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_ASSN_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ASSN_NOTES As String,  _
                    ByVal Original_ASSN_UNITS As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_change_flag As Global.System.Nullable(Of Boolean)) As Integer
            If (PROJ_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PROJ_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TASK_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TASK_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (RES_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RES_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TASK_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TASK_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TASK_GUID,String)
            End If
            If (RES_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RES_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(RES_GUID,String)
            End If
            If (ASSN_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ASSN_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ASSN_GUID,String)
            End If
            If (ASSN_START_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ASSN_START_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FINISH_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ASSN_FINISH_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ASSN_WBS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ASSN_WBS,String)
            End If
            If (ASSN_TASK_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ASSN_TASK_NAME,String)
            End If
            If (ASSN_SUMTASK_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ASSN_SUMTASK_NAME,String)
            End If
            If (ASSN_RES_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ASSN_RES_NAME,String)
            End If
            If (ASSN_OUTLINE_NUM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ASSN_OUTLINE_NUM,String)
            End If
            If (ASSN_PCT_WORK_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ASSN_PCT_WORK_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ASSN_ACT_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ASSN_ACT_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ASSN_ACT_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ASSN_ACT_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ASSN_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ASSN_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ASSN_ACT_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ASSN_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ASSN_REM_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ASSN_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ASSN_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ASSN_COST1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ASSN_COST2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ASSN_COST3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ASSN_COST4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ASSN_COST5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ASSN_COST6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ASSN_COST7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ASSN_COST8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ASSN_COST9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ASSN_COST10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ASSN_COST10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ASSN_FLAG1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ASSN_FLAG2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ASSN_FLAG3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ASSN_FLAG4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ASSN_FLAG5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ASSN_FLAG6.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ASSN_FLAG7.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ASSN_FLAG8.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ASSN_FLAG9.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ASSN_FLAG10.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ASSN_FLAG11.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ASSN_FLAG12.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ASSN_FLAG13.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ASSN_FLAG14.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ASSN_FLAG15.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ASSN_FLAG16.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ASSN_FLAG17.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ASSN_FLAG18.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ASSN_FLAG19.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ASSN_FLAG20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ASSN_FLAG20.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ASSN_NUM1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ASSN_NUM2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ASSN_NUM3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ASSN_NUM4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ASSN_NUM5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ASSN_NUM6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ASSN_NUM7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ASSN_NUM8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ASSN_NUM9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ASSN_NUM10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ASSN_NUM11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ASSN_NUM12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ASSN_NUM13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ASSN_NUM14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ASSN_NUM15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ASSN_NUM16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ASSN_NUM17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(ASSN_NUM18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(ASSN_NUM19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NUM20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(ASSN_NUM20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(ASSN_DATE1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ASSN_DATE2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(ASSN_DATE3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(ASSN_DATE4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(ASSN_DATE5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(ASSN_DATE6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(ASSN_DATE7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(ASSN_DATE8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(ASSN_DATE9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (ASSN_DATE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(ASSN_DATE10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ASSN_TEXT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(ASSN_TEXT1,String)
            End If
            If (ASSN_TEXT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(ASSN_TEXT2,String)
            End If
            If (ASSN_TEXT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(ASSN_TEXT3,String)
            End If
            If (ASSN_TEXT4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(ASSN_TEXT4,String)
            End If
            If (ASSN_TEXT5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(ASSN_TEXT5,String)
            End If
            If (ASSN_TEXT6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(ASSN_TEXT6,String)
            End If
            If (ASSN_TEXT7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(ASSN_TEXT7,String)
            End If
            If (ASSN_TEXT8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(ASSN_TEXT8,String)
            End If
            If (ASSN_TEXT9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(ASSN_TEXT9,String)
            End If
            If (ASSN_TEXT10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(ASSN_TEXT10,String)
            End If
            If (ASSN_TEXT11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(ASSN_TEXT11,String)
            End If
            If (ASSN_TEXT12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(ASSN_TEXT12,String)
            End If
            If (ASSN_TEXT13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(ASSN_TEXT13,String)
            End If
            If (ASSN_TEXT14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(ASSN_TEXT14,String)
            End If
            If (ASSN_TEXT15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(ASSN_TEXT15,String)
            End If
            If (ASSN_TEXT16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(ASSN_TEXT16,String)
            End If
            If (ASSN_TEXT17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(ASSN_TEXT17,String)
            End If
            If (ASSN_TEXT18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(ASSN_TEXT18,String)
            End If
            If (ASSN_TEXT19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(ASSN_TEXT19,String)
            End If
            If (ASSN_TEXT20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(ASSN_TEXT20,String)
            End If
            If (ASSN_TEXT21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(ASSN_TEXT21,String)
            End If
            If (ASSN_TEXT22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(ASSN_TEXT22,String)
            End If
            If (ASSN_TEXT23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(ASSN_TEXT23,String)
            End If
            If (ASSN_TEXT24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(ASSN_TEXT24,String)
            End If
            If (ASSN_TEXT25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(ASSN_TEXT25,String)
            End If
            If (ASSN_TEXT26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(ASSN_TEXT26,String)
            End If
            If (ASSN_TEXT27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(ASSN_TEXT27,String)
            End If
            If (ASSN_TEXT28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(ASSN_TEXT28,String)
            End If
            If (ASSN_TEXT29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(ASSN_TEXT29,String)
            End If
            If (ASSN_TEXT30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(ASSN_TEXT30,String)
            End If
            If (ASSN_BASE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(ASSN_BASE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(ASSN_BASE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(ASSN_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE1_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(ASSN_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE2_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(ASSN_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE3_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(ASSN_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE4_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(ASSN_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE5_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(ASSN_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE6_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(ASSN_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE7_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(ASSN_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE8_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(ASSN_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE9_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(ASSN_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE10_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(ASSN_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(ASSN_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE1_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(ASSN_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE2_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(ASSN_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE3_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(ASSN_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE4_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(ASSN_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE5_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(ASSN_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE6_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(ASSN_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE7_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(ASSN_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE8_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(ASSN_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE9_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(ASSN_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (ASSN_BASE10_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(ASSN_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (ASSN_NOTES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(ASSN_NOTES,String)
            End If
            If (ASSN_UNITS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(ASSN_UNITS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (change_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(change_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_PROJ_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_PROJ_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_TASK_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_RES_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TASK_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_TASK_GUID,String)
            End If
            If (Original_RES_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RES_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_RES_GUID,String)
            End If
            If (Original_ASSN_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ASSN_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_ASSN_GUID,String)
            End If
            If (Original_ASSN_START_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_ASSN_START_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FINISH_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_ASSN_FINISH_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_WBS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_ASSN_WBS,String)
            End If
            If (Original_ASSN_TASK_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_ASSN_TASK_NAME,String)
            End If
            If (Original_ASSN_SUMTASK_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_ASSN_SUMTASK_NAME,String)
            End If
            If (Original_ASSN_RES_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_ASSN_RES_NAME,String)
            End If
            If (Original_ASSN_OUTLINE_NUM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_ASSN_OUTLINE_NUM,String)
            End If
            If (Original_ASSN_PCT_WORK_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_ASSN_PCT_WORK_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_ACT_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_ASSN_ACT_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_ACT_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_ASSN_ACT_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_ASSN_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_ACT_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_ASSN_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_REM_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_ASSN_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_ASSN_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_ASSN_COST1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_ASSN_COST2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_ASSN_COST3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_ASSN_COST4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_ASSN_COST5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_ASSN_COST6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_ASSN_COST7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_ASSN_COST8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_ASSN_COST9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_COST10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_ASSN_COST10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_ASSN_FLAG1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_ASSN_FLAG2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_ASSN_FLAG3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_ASSN_FLAG4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_ASSN_FLAG5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_ASSN_FLAG6.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_ASSN_FLAG7.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_ASSN_FLAG8.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_ASSN_FLAG9.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_ASSN_FLAG10.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_ASSN_FLAG11.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_ASSN_FLAG12.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_ASSN_FLAG13.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_ASSN_FLAG14.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_ASSN_FLAG15.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_ASSN_FLAG16.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_ASSN_FLAG17.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_ASSN_FLAG18.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_ASSN_FLAG19.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_FLAG20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_ASSN_FLAG20.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_ASSN_NUM1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_ASSN_NUM2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_ASSN_NUM3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_ASSN_NUM4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_ASSN_NUM5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_ASSN_NUM6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_ASSN_NUM7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_ASSN_NUM8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_ASSN_NUM9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_ASSN_NUM10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_ASSN_NUM11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_ASSN_NUM12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_ASSN_NUM13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_ASSN_NUM14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_ASSN_NUM15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_ASSN_NUM16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_ASSN_NUM17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_ASSN_NUM18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_ASSN_NUM19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NUM20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_ASSN_NUM20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_ASSN_DATE1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_ASSN_DATE2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_ASSN_DATE3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_ASSN_DATE4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_ASSN_DATE5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_ASSN_DATE6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_ASSN_DATE7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_ASSN_DATE8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_ASSN_DATE9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_DATE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_ASSN_DATE10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_TEXT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_ASSN_TEXT1,String)
            End If
            If (Original_ASSN_TEXT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_ASSN_TEXT2,String)
            End If
            If (Original_ASSN_TEXT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_ASSN_TEXT3,String)
            End If
            If (Original_ASSN_TEXT4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_ASSN_TEXT4,String)
            End If
            If (Original_ASSN_TEXT5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_ASSN_TEXT5,String)
            End If
            If (Original_ASSN_TEXT6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Original_ASSN_TEXT6,String)
            End If
            If (Original_ASSN_TEXT7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_ASSN_TEXT7,String)
            End If
            If (Original_ASSN_TEXT8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_ASSN_TEXT8,String)
            End If
            If (Original_ASSN_TEXT9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Original_ASSN_TEXT9,String)
            End If
            If (Original_ASSN_TEXT10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Original_ASSN_TEXT10,String)
            End If
            If (Original_ASSN_TEXT11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(Original_ASSN_TEXT11,String)
            End If
            If (Original_ASSN_TEXT12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(Original_ASSN_TEXT12,String)
            End If
            If (Original_ASSN_TEXT13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(Original_ASSN_TEXT13,String)
            End If
            If (Original_ASSN_TEXT14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(Original_ASSN_TEXT14,String)
            End If
            If (Original_ASSN_TEXT15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(Original_ASSN_TEXT15,String)
            End If
            If (Original_ASSN_TEXT16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Original_ASSN_TEXT16,String)
            End If
            If (Original_ASSN_TEXT17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(Original_ASSN_TEXT17,String)
            End If
            If (Original_ASSN_TEXT18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(Original_ASSN_TEXT18,String)
            End If
            If (Original_ASSN_TEXT19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(Original_ASSN_TEXT19,String)
            End If
            If (Original_ASSN_TEXT20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(Original_ASSN_TEXT20,String)
            End If
            If (Original_ASSN_TEXT21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(Original_ASSN_TEXT21,String)
            End If
            If (Original_ASSN_TEXT22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(Original_ASSN_TEXT22,String)
            End If
            If (Original_ASSN_TEXT23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(Original_ASSN_TEXT23,String)
            End If
            If (Original_ASSN_TEXT24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_ASSN_TEXT24,String)
            End If
            If (Original_ASSN_TEXT25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_ASSN_TEXT25,String)
            End If
            If (Original_ASSN_TEXT26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(Original_ASSN_TEXT26,String)
            End If
            If (Original_ASSN_TEXT27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(Original_ASSN_TEXT27,String)
            End If
            If (Original_ASSN_TEXT28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(Original_ASSN_TEXT28,String)
            End If
            If (Original_ASSN_TEXT29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(351).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(Original_ASSN_TEXT29,String)
            End If
            If (Original_ASSN_TEXT30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(353).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(Original_ASSN_TEXT30,String)
            End If
            If (Original_ASSN_BASE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(Original_ASSN_BASE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(355).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(Original_ASSN_BASE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(357).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(Original_ASSN_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(359).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE1_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(Original_ASSN_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(361).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE2_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(Original_ASSN_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(363).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE3_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(Original_ASSN_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE4_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(Original_ASSN_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE5_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(Original_ASSN_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE6_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(Original_ASSN_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE7_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(Original_ASSN_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE8_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(Original_ASSN_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE9_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(Original_ASSN_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE10_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(Original_ASSN_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(Original_ASSN_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE1_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(Original_ASSN_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE2_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(Original_ASSN_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE3_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(Original_ASSN_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE4_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(Original_ASSN_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE5_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(Original_ASSN_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE6_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(Original_ASSN_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE7_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(Original_ASSN_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE8_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(Original_ASSN_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE9_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(Original_ASSN_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_BASE10_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(Original_ASSN_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = Global.System.DBNull.Value
            End If
            If (Original_ASSN_NOTES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(Original_ASSN_NOTES,String)
            End If
            If (Original_ASSN_UNITS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(Original_ASSN_UNITS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(405).Value = Global.System.DBNull.Value
            End If
            If (Original_change_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(Original_change_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(407).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
