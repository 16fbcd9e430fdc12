Option Strict Off
Option Explicit On

Namespace MSP_ASSNTableAdapters
    
    Partial Public Class MSP_ASSIGNMENTSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds an SqlTransaction at class level. Inside SetTransaction, the parameter declared
        ''' with the same name hides this field. Every plain use of _transaction in that method's
        ''' body therefore reads the parameter and leaves this field as it was. Code in that method
        ''' that means the field has to write Me._transaction, and renaming either one changes which
        ''' value such a plain reference picks up.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' DataObjectMethodAttribute with Update and True marks this as the default update method
        ''' that design-time data binding picks for this adapter. Removing it or adding another
        ''' default changes which overload data-bound controls call. DebuggerNonUserCode makes the
        ''' debugger step over this body when only user code is being debugged.
        ''' </summary>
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
            ' This overload has no parameter for a new ASSN_GUID, so Original_ASSN_GUID is passed
            ' in the sixth slot of both the new-value half and the original-value half. The row's
            ' GUID is therefore always written back unchanged, and the update cannot move an
            ' assignment to a different GUID. By count, this method takes 136 new values and 137
            ' originals, and the forwarded call passes 137 of each, 274 arguments in all. The call
            ' is purely positional. Many neighbouring parameters share a type, such as the runs of
            ' Nullable(Of Decimal) for COST, NUM and BASE_WORK, so swapping two of them still
            ' compiles and silently writes a value into the wrong column. With Option Strict Off,
            ' even a type mismatch may be converted implicitly instead of rejected, so any change
            ' to either parameter list has to be mirrored here argument by argument.
            Return Me.Update(PROJ_ID, TASK_UID, RES_UID, TASK_GUID, RES_GUID, Original_ASSN_GUID, ASSN_START_DATE, ASSN_FINISH_DATE, ASSN_WBS, ASSN_TASK_NAME, ASSN_SUMTASK_NAME, ASSN_RES_NAME, ASSN_OUTLINE_NUM, ASSN_PCT_WORK_COMP, ASSN_ACT_START, ASSN_ACT_FINISH, ASSN_WORK, ASSN_ACT_WORK, ASSN_REM_WORK, ASSN_COST, ASSN_COST1, ASSN_COST2, ASSN_COST3, ASSN_COST4, ASSN_COST5, ASSN_COST6, ASSN_COST7, ASSN_COST8, ASSN_COST9, ASSN_COST10, ASSN_FLAG1, ASSN_FLAG2, ASSN_FLAG3, ASSN_FLAG4, ASSN_FLAG5, ASSN_FLAG6, ASSN_FLAG7, ASSN_FLAG8, ASSN_FLAG9, ASSN_FLAG10, ASSN_FLAG11, ASSN_FLAG12, ASSN_FLAG13, ASSN_FLAG14, ASSN_FLAG15, ASSN_FLAG16, ASSN_FLAG17, ASSN_FLAG18, ASSN_FLAG19, ASSN_FLAG20, ASSN_NUM1, ASSN_NUM2, ASSN_NUM3, ASSN_NUM4, ASSN_NUM5, ASSN_NUM6, ASSN_NUM7, ASSN_NUM8, ASSN_NUM9, ASSN_NUM10, ASSN_NUM11, ASSN_NUM12, ASSN_NUM13, ASSN_NUM14, ASSN_NUM15, ASSN_NUM16, ASSN_NUM17, ASSN_NUM18, ASSN_NUM19, ASSN_NUM20, ASSN_DATE1, ASSN_DATE2, ASSN_DATE3, ASSN_DATE4, ASSN_DATE5, ASSN_DATE6, ASSN_DATE7, ASSN_DATE8, ASSN_DATE9, ASSN_DATE10, ASSN_TEXT1, ASSN_TEXT2, ASSN_TEXT3, ASSN_TEXT4, ASSN_TEXT5, ASSN_TEXT6, ASSN_TEXT7, ASSN_TEXT8, ASSN_TEXT9, ASSN_TEXT10, ASSN_TEXT11, ASSN_TEXT12, ASSN_TEXT13, ASSN_TEXT14, ASSN_TEXT15, ASSN_TEXT16, ASSN_TEXT17, ASSN_TEXT18, ASSN_TEXT19, ASSN_TEXT20, ASSN_TEXT21, ASSN_TEXT22, ASSN_TEXT23, ASSN_TEXT24, ASSN_TEXT25, ASSN_TEXT26, ASSN_TEXT27, ASSN_TEXT28, ASSN_TEXT29, ASSN_TEXT30, ASSN_BASE_START, ASSN_BASE_FINISH, ASSN_BASE_WORK, ASSN_BASE1_WORK, ASSN_BASE2_WORK, ASSN_BASE3_WORK, ASSN_BASE4_WORK, ASSN_BASE5_WORK, ASSN_BASE6_WORK, ASSN_BASE7_WORK, ASSN_BASE8_WORK, ASSN_BASE9_WORK, ASSN_BASE10_WORK, ASSN_BASE_COST, ASSN_BASE1_COST, ASSN_BASE2_COST, ASSN_BASE3_COST, ASSN_BASE4_COST, ASSN_BASE5_COST, ASSN_BASE6_COST, ASSN_BASE7_COST, ASSN_BASE8_COST, ASSN_BASE9_COST, ASSN_BASE10_COST, ASSN_NOTES, ASSN_UNITS, change_flag, Original_PROJ_ID, Original_TASK_UID, Original_RES_UID, Original_TASK_GUID, Original_RES_GUID, Original_ASSN_GUID, Original_ASSN_START_DATE, Original_ASSN_FINISH_DATE, Original_ASSN_WBS, Original_ASSN_TASK_NAME, Original_ASSN_SUMTASK_NAME, Original_ASSN_RES_NAME, Original_ASSN_OUTLINE_NUM, Original_ASSN_PCT_WORK_COMP, Original_ASSN_ACT_START, Original_ASSN_ACT_FINISH, Original_ASSN_WORK, Original_ASSN_ACT_WORK, Original_ASSN_REM_WORK, Original_ASSN_COST, Original_ASSN_COST1, Original_ASSN_COST2, Original_ASSN_COST3, Original_ASSN_COST4, Original_ASSN_COST5, Original_ASSN_COST6, Original_ASSN_COST7, Original_ASSN_COST8, Original_ASSN_COST9, Original_ASSN_COST10, Original_ASSN_FLAG1, Original_ASSN_FLAG2, Original_ASSN_FLAG3, Original_ASSN_FLAG4, Original_ASSN_FLAG5, Original_ASSN_FLAG6, Original_ASSN_FLAG7, Original_ASSN_FLAG8, Original_ASSN_FLAG9, Original_ASSN_FLAG10, Original_ASSN_FLAG11, Original_ASSN_FLAG12, Original_ASSN_FLAG13, Original_ASSN_FLAG14, Original_ASSN_FLAG15, Original_ASSN_FLAG16, Original_ASSN_FLAG17, Original_ASSN_FLAG18, Original_ASSN_FLAG19, Original_ASSN_FLAG20, Original_ASSN_NUM1, Original_ASSN_NUM2, Original_ASSN_NUM3, Original_ASSN_NUM4, Original_ASSN_NUM5, Original_ASSN_NUM6, Original_ASSN_NUM7, Original_ASSN_NUM8, Original_ASSN_NUM9, Original_ASSN_NUM10, Original_ASSN_NUM11, Original_ASSN_NUM12, Original_ASSN_NUM13, Original_ASSN_NUM14, Original_ASSN_NUM15, Original_ASSN_NUM16, Original_ASSN_NUM17, Original_ASSN_NUM18, Original_ASSN_NUM19, Original_ASSN_NUM20, Original_ASSN_DATE1, Original_ASSN_DATE2, Original_ASSN_DATE3, Original_ASSN_DATE4, Original_ASSN_DATE5, Original_ASSN_DATE6, Original_ASSN_DATE7, Original_ASSN_DATE8, Original_ASSN_DATE9, Original_ASSN_DATE10, Original_ASSN_TEXT1, Original_ASSN_TEXT2, Original_ASSN_TEXT3, Original_ASSN_TEXT4, Original_ASSN_TEXT5, Original_ASSN_TEXT6, Original_ASSN_TEXT7, Original_ASSN_TEXT8, Original_ASSN_TEXT9, Original_ASSN_TEXT10, Original_ASSN_TEXT11, Original_ASSN_TEXT12, Original_ASSN_TEXT13, Original_ASSN_TEXT14, Original_ASSN_TEXT15, Original_ASSN_TEXT16, Original_ASSN_TEXT17, Original_ASSN_TEXT18, Original_ASSN_TEXT19, Original_ASSN_TEXT20, Original_ASSN_TEXT21, Original_ASSN_TEXT22, Original_ASSN_TEXT23, Original_ASSN_TEXT24, Original_ASSN_TEXT25, Original_ASSN_TEXT26, Original_ASSN_TEXT27, Original_ASSN_TEXT28, Original_ASSN_TEXT29, Original_ASSN_TEXT30, Original_ASSN_BASE_START, Original_ASSN_BASE_FINISH, Original_ASSN_BASE_WORK, Original_ASSN_BASE1_WORK, Original_ASSN_BASE2_WORK, Original_ASSN_BASE3_WORK, Original_ASSN_BASE4_WORK, Original_ASSN_BASE5_WORK, Original_ASSN_BASE6_WORK, Original_ASSN_BASE7_WORK, Original_ASSN_BASE8_WORK, Original_ASSN_BASE9_WORK, Original_ASSN_BASE10_WORK, Original_ASSN_BASE_COST, Original_ASSN_BASE1_COST, Original_ASSN_BASE2_COST, Original_ASSN_BASE3_COST, Original_ASSN_BASE4_COST, Original_ASSN_BASE5_COST, Original_ASSN_BASE6_COST, Original_ASSN_BASE7_COST, Original_ASSN_BASE8_COST, Original_ASSN_BASE9_COST, Original_ASSN_BASE10_COST, Original_ASSN_NOTES, Original_ASSN_UNITS, Original_change_flag)
        End Function
        
        ''' <summary>
        ''' Seconds the select commands may run before they are aborted. The value lives on those
        ''' command objects, so it stays in effect for every later fill or read through this adapter
        ''' until set again.
        ''' </summary>
        Public Property SelectCommandTimeout() As Integer
            Get
                ' Reads straight from the command, so the result reflects any value set elsewhere
                ' on the same command, not only values set through this property.
                Return Me.CommandCollection(0).CommandTimeout
            End Get
            Set
                ' SqlCommand treats 0 as no time limit and throws ArgumentException for a negative
                ' value, so both rules pass through to callers of this setter.
                For Each cmd As Global.System.Data.SqlClient.SqlCommand In Me.CommandCollection
                    ' The same value goes to each command in the collection, so right after a set
                    ' the getter's read of the first command returns it. For example, setting 90
                    ' gives each select command 90 seconds, and the getter then reports 90.
                    ' Because the value is identical for every command, a negative one is rejected
                    ' at the first command in the loop, so no command is left changed. If one
                    ' command's CommandTimeout is later changed directly, the commands no longer
                    ' agree, and the getter reports only the first command's value.
                    cmd.CommandTimeout = value
                Next
            End Set
        End Property
        
        ''' <summary>
        ''' Seconds the update command may run before it is aborted. Only the update command is
        ''' affected; the insert and delete commands keep their own timeouts.
        ''' </summary>
        Public Property UpdateCommandTimeout() As Integer
            Get
                ' Reads the live value from the update command, so it matches whatever was last
                ' assigned to that command by any path.
                Return Me.Adapter.UpdateCommand.CommandTimeout
            End Get
            Set
                ' SqlCommand treats 0 as no time limit and throws ArgumentException for a negative
                ' value. A long concurrency-checked update over many columns may need more than
                ' the command's default.
                Me.Adapter.UpdateCommand.CommandTimeout = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enlists the update and insert commands in a caller's transaction so they commit or roll
        ''' back together with other work on it. The caller keeps ownership: it opens the
        ''' connection, and it commits or rolls back and disposes the transaction. Passing Nothing
        ''' fails with NullReferenceException on the first line, before any command is changed. The
        ''' select and delete commands are not touched and keep whatever connection and transaction
        ''' they already had.
        ''' </summary>
        Public Sub SetTransaction( _
                    ByVal _transaction As Global.System.Data.SqlClient.SqlTransaction)
            ' The command must run on the transaction's own connection. SqlCommand throws
            ' InvalidOperationException at execution if its Transaction belongs to a different
            ' connection than its Connection.
            Me.Adapter.UpdateCommand.Connection = _transaction.Connection
            ' Insert is enlisted alongside update so that rows added and rows changed in one save
            ' land in the same transaction.
            Me.Adapter.InsertCommand.Connection = _transaction.Connection
            ' The connection is assigned before the transaction so both properties end up pointing
            ' at the same connection. Setting only the transaction would leave the command on its
            ' old connection and fail when it executes.
            Me.Adapter.UpdateCommand.Transaction = _transaction
            ' After this call the insert command stays bound to this transaction and its
            ' connection. Once the transaction is committed or rolled back, SetTransaction must be
            ' called again with a live transaction, or the commands reset, before the next insert
            ' or update.
            Me.Adapter.InsertCommand.Transaction = _transaction
        End Sub
    End Class
    
End Namespace
