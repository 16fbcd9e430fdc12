Namespace MSP_TASKSTableAdapters
    Partial Public Class MSP_TASKSTableAdapter
        Inherits Global.System.ComponentModel.Component

#Region "Insert Command Methods"
        '''<summary>
        '''Insert a row into the MSP_TASKS table using the InsertCommand
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal PROJ_ID As Global.System.Nullable(Of Integer), ByVal TASK_UID As Global.System.Nullable(Of Integer), ByVal TASK_ID As Global.System.Nullable(Of Integer), ByVal TASK_PARENT_UID As Global.System.Nullable(Of Integer), ByVal TASK_GUID As String, ByVal TASK_PARENT_GUID As String, _
                ByVal TASK_START_DATE As Global.System.Nullable(Of Date), ByVal TASK_FINISH_DATE As Global.System.Nullable(Of Date), ByVal TASK_WBS As String, ByVal TASK_NAME As String, ByVal TASK_RES_NAME As String, ByVal TASK_OUTLINE_LEVEL As Global.System.Nullable(Of Short), _
                ByVal TASK_OUTLINE_NUM As String, ByVal TASK_PCT_COMP As Global.System.Nullable(Of Short), ByVal TASK_PCT_WORK_COMP As Global.System.Nullable(Of Short), ByVal TASK_PHY_PCT_COMP As Global.System.Nullable(Of Short), ByVal TASK_ACT_START As Global.System.Nullable(Of Date), ByVal TASK_ACT_FINISH As Global.System.Nullable(Of Date), ByVal TASK_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_ACT_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_REM_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_ACT_DUR As Global.System.Nullable(Of Integer), _
                ByVal TASK_REM_DUR As Global.System.Nullable(Of Integer), _
                ByVal TASK_FIXED_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_DUR As Global.System.Nullable(Of Integer), ByVal TASK_DUR1 As Global.System.Nullable(Of Integer), ByVal TASK_DUR2 As Global.System.Nullable(Of Integer), ByVal TASK_DUR3 As Global.System.Nullable(Of Integer), ByVal TASK_DUR4 As Global.System.Nullable(Of Integer), ByVal TASK_DUR5 As Global.System.Nullable(Of Integer), ByVal TASK_DUR6 As Global.System.Nullable(Of Integer), ByVal TASK_DUR7 As Global.System.Nullable(Of Integer), ByVal TASK_DUR8 As Global.System.Nullable(Of Integer), _
                ByVal TASK_DUR9 As Global.System.Nullable(Of Integer), _
                ByVal TASK_DUR10 As Global.System.Nullable(Of Integer), _
                ByVal TASK_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_COST1 As Global.System.Nullable(Of Decimal), ByVal TASK_COST2 As Global.System.Nullable(Of Decimal), ByVal TASK_COST3 As Global.System.Nullable(Of Decimal), ByVal TASK_COST4 As Global.System.Nullable(Of Decimal), ByVal TASK_COST5 As Global.System.Nullable(Of Decimal), ByVal TASK_COST6 As Global.System.Nullable(Of Decimal), ByVal TASK_COST7 As Global.System.Nullable(Of Decimal), ByVal TASK_COST8 As Global.System.Nullable(Of Decimal), ByVal TASK_COST9 As Global.System.Nullable(Of Decimal), _
                ByVal TASK_COST10 As Global.System.Nullable(Of Decimal), _
                ByVal TASK_FLAG1 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG2 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG3 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG4 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG5 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG6 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG7 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG8 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG9 As Global.System.Nullable(Of Boolean), _
                ByVal TASK_FLAG10 As Global.System.Nullable(Of Boolean), _
                ByVal TASK_FLAG11 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG12 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG13 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG14 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG15 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG16 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG17 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG18 As Global.System.Nullable(Of Boolean), ByVal TASK_FLAG19 As Global.System.Nullable(Of Boolean), _
                ByVal TASK_FLAG20 As Global.System.Nullable(Of Boolean), _
                ByVal TASK_NUM1 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM2 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM3 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM4 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM5 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM6 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM7 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM8 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM9 As Global.System.Nullable(Of Decimal), _
                ByVal TASK_NUM10 As Global.System.Nullable(Of Decimal), _
                ByVal TASK_NUM11 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM12 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM13 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM14 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM15 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM16 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM17 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM18 As Global.System.Nullable(Of Decimal), ByVal TASK_NUM19 As Global.System.Nullable(Of Decimal), _
                ByVal TASK_NUM20 As Global.System.Nullable(Of Decimal), _
                ByVal TASK_DATE1 As Global.System.Nullable(Of Date), ByVal TASK_DATE2 As Global.System.Nullable(Of Date), ByVal TASK_DATE3 As Global.System.Nullable(Of Date), ByVal TASK_DATE4 As Global.System.Nullable(Of Date), ByVal TASK_DATE5 As Global.System.Nullable(Of Date), ByVal TASK_DATE6 As Global.System.Nullable(Of Date), ByVal TASK_DATE7 As Global.System.Nullable(Of Date), ByVal TASK_DATE8 As Global.System.Nullable(Of Date), ByVal TASK_DATE9 As Global.System.Nullable(Of Date), _
                ByVal TASK_DATE10 As Global.System.Nullable(Of Date), _
                ByVal TASK_TEXT1 As String, ByVal TASK_TEXT2 As String, ByVal TASK_TEXT3 As String, ByVal TASK_TEXT4 As String, ByVal TASK_TEXT5 As String, ByVal TASK_TEXT6 As String, ByVal TASK_TEXT7 As String, ByVal TASK_TEXT8 As String, ByVal TASK_TEXT9 As String, ByVal TASK_TEXT10 As String, ByVal TASK_TEXT11 As String, ByVal TASK_TEXT12 As String, ByVal TASK_TEXT13 As String, ByVal TASK_TEXT14 As String, ByVal TASK_TEXT15 As String, _
                ByVal TASK_TEXT16 As String, ByVal TASK_TEXT17 As String, ByVal TASK_TEXT18 As String, ByVal TASK_TEXT19 As String, ByVal TASK_TEXT20 As String, ByVal TASK_TEXT21 As String, ByVal TASK_TEXT22 As String, ByVal TASK_TEXT23 As String, ByVal TASK_TEXT24 As String, ByVal TASK_TEXT25 As String, ByVal TASK_TEXT26 As String, ByVal TASK_TEXT27 As String, ByVal TASK_TEXT28 As String, ByVal TASK_TEXT29 As String, ByVal TASK_TEXT30 As String, ByVal TASK_BASE_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE1_DUR As Global.System.Nullable(Of Integer), _
                ByVal TASK_BASE2_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE3_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE4_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE5_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE6_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE7_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE8_DUR As Global.System.Nullable(Of Integer), ByVal TASK_BASE9_DUR As Global.System.Nullable(Of Integer), _
                ByVal TASK_BASE10_DUR As Global.System.Nullable(Of Integer), _
                ByVal TASK_BASE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE1_START As Global.System.Nullable(Of Date), ByVal TASK_BASE2_START As Global.System.Nullable(Of Date), ByVal TASK_BASE3_START As Global.System.Nullable(Of Date), ByVal TASK_BASE4_START As Global.System.Nullable(Of Date), ByVal TASK_BASE5_START As Global.System.Nullable(Of Date), ByVal TASK_BASE6_START As Global.System.Nullable(Of Date), ByVal TASK_BASE7_START As Global.System.Nullable(Of Date), ByVal TASK_BASE8_START As Global.System.Nullable(Of Date), ByVal TASK_BASE9_START As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE10_START As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE1_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE2_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE3_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE4_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE5_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE6_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE7_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE8_FINISH As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE9_FINISH As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE10_FINISH As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE1_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE2_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE3_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE4_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE5_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE6_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE7_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE8_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE9_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE10_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE1_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE2_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE3_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE4_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE5_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE6_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE7_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE8_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE9_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE10_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal), ByVal TASK_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE_FIXED_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE1_FIXED_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE2_FIXED_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE3_FIXED_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE4_FIXED_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE5_FIXED_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE6_FIXED_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE7_FIXED_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BASE8_FIXED_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE9_FIXED_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE10_FIXED_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_BASE_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), _
                ByVal TASK_BASE1_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE2_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE3_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE4_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE5_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE6_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE7_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE8_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), _
                ByVal TASK_BASE9_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), ByVal TASK_BASE10_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short), _
                ByVal TASK_BASE_DELIVERABLE_START As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE1_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE2_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE3_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE4_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE5_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE6_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE7_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_BASE8_DELIVERABLE_START As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE9_DELIVERABLE_START As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE10_DELIVERABLE_START As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE1_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE2_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE3_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE4_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE5_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE6_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE7_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BASE8_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE9_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), _
                ByVal TASK_BASE10_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), _
                ByVal TASK_OUTLINECODE1_GUID As String, ByVal TASK_OUTLINECODE2_GUID As String, ByVal TASK_OUTLINECODE3_GUID As String, ByVal TASK_OUTLINECODE4_GUID As String, ByVal TASK_OUTLINECODE5_GUID As String, ByVal TASK_OUTLINECODE6_GUID As String, ByVal TASK_OUTLINECODE7_GUID As String, ByVal TASK_OUTLINECODE8_GUID As String, ByVal TASK_OUTLINECODE9_GUID As String, _
                ByVal TASK_OUTLINECODE10_GUID As String, _
                ByVal TASK_DEADLINE As Global.System.Nullable(Of Date), ByVal TASK_NOTES As String, ByVal TASK_IS_MILESTONE As Global.System.Nullable(Of Boolean), ByVal TASK_IS_SUMMARY As Global.System.Nullable(Of Boolean), ByVal TASK_IS_SUBPROJ As Global.System.Nullable(Of Boolean), ByVal change_flag As Global.System.Nullable(Of Boolean), _
                ByVal TASK_IS_OVERALLOCATED As Global.System.Nullable(Of Boolean), ByVal TASK_IS_CRITICAL As Global.System.Nullable(Of Boolean), ByVal TASK_IGNORES_RES_CALENDAR As Boolean, ByVal TASK_IS_EFFORT_DRIVEN As Boolean, ByVal TASK_IS_EXTERNAL As Boolean, ByVal TASK_IS_MANUALLY_SCHEDULED As Boolean, ByVal TASK_IS_ACTIVE As Boolean, ByVal TASK_IS_MARKED As Boolean, ByVal TASK_OVERTIME_COST As Global.System.Nullable(Of Decimal), ByVal TASK_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal), _
                ByVal TASK_OVERTIME_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_INDEX As Global.System.Nullable(Of Integer), ByVal TASK_DUR_VARIANCE As Global.System.Nullable(Of Decimal), ByVal TASK_START_VARIANCE As Global.System.Nullable(Of Decimal), ByVal TASK_FINISH_VARIANCE As Global.System.Nullable(Of Decimal), ByVal TASK_COST_VARIANCE As Global.System.Nullable(Of Decimal), ByVal TASK_WORK_VARIANCE As Global.System.Nullable(Of Decimal), ByVal TASK_DELIVERABLE_START As Global.System.Nullable(Of Date), ByVal TASK_DELIVERABLE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_BUDGET_COST As Global.System.Nullable(Of Decimal), ByVal TASK_BUDGET_WORK As Global.System.Nullable(Of Decimal), _
                ByVal TASK_PRIORITY As Global.System.Nullable(Of Short), ByVal TASK_ACWP As Global.System.Nullable(Of Decimal), ByVal TASK_BCWP As Global.System.Nullable(Of Decimal), ByVal TASK_BCWS As Global.System.Nullable(Of Decimal), ByVal TASK_SPI As Global.System.Nullable(Of Decimal), ByVal TASK_TCPI As Global.System.Nullable(Of Decimal), ByVal TASK_VAC As Global.System.Nullable(Of Decimal), ByVal TASK_EAC As Global.System.Nullable(Of Decimal), ByVal TASK_CV As Global.System.Nullable(Of Decimal), ByVal TASK_CPI As Global.System.Nullable(Of Decimal), _
                ByVal TASK_SV As Global.System.Nullable(Of Decimal), _
                ByVal TASK_EARLY_START As Global.System.Nullable(Of Date), ByVal TASK_EARLY_FINISH As Global.System.Nullable(Of Date), ByVal TASK_LATE_START As Global.System.Nullable(Of Date), ByVal TASK_LATE_FINISH As Global.System.Nullable(Of Date), ByVal TASK_LEVELING_DELAY As Global.System.Nullable(Of Decimal), ByVal TASK_HYPERLINK As String, ByVal TASK_HYPERLINK_ADDRESS As String, ByVal TASK_HYPERLINK_SUBADDRESS As String, ByVal TASK_TOTAL_SLACK As Global.System.Nullable(Of Decimal), ByVal TASK_FREE_SLACK As Global.System.Nullable(Of Decimal)) As Integer
            ' Each argument is copied into InsertCommand.Parameters by position, and then the
            ' command runs once. Each index written here must match the position of the matching
            ' parameter in InsertCommand. Adding, removing or reordering a column there shifts
            ' every later index, and values of compatible types would then land in the wrong
            ' columns without any error. A Nullable argument with no value, or a string that is
            ' Nothing, is sent as DBNull.Value, which ADO.NET reads as a database NULL. An empty
            ' string is not changed and reaches the database as an empty string. No range or
            ' consistency checks happen here; percentages, dates, money values and identifiers are
            ' passed as given. All values go into the single InsertCommand held by Adapter, so two
            ' overlapping calls on the same adapter instance would overwrite each other's
            ' parameter values before either runs.
            If (PROJ_ID.HasValue = True) Then
                ' Each .Value read is guarded by HasValue because reading .Value from an empty
                ' Nullable throws InvalidOperationException. The CType leaves the type unchanged.
                ' PROJ_ID and the three ids that follow may all be missing and are then stored as
                ' NULL, so this method does not require a project id.
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PROJ_ID.Value, Integer)
            Else
                ' When PROJ_ID is empty, index 0 receives the DBNull.Value singleton, not Nothing,
                ' because ADO.NET reads DBNull.Value as a database NULL and does not read a Value
                ' of Nothing the same way. InsertCommand is reused from call to call. Without this
                ' branch, index 0 would keep whatever an earlier call on the same adapter stored
                ' there, and the new row could take on another task's project id. The same
                ' reasoning holds for every Else branch below.
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TASK_UID.HasValue = True) Then
                ' TASK_UID goes to index 1. A value of 0 has HasValue True, so it is written as
                ' the number 0 and not as NULL. Only an empty Nullable becomes NULL, so a caller
                ' that uses 0 to mean "no id" gets a stored 0. No uniqueness test is made here.
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TASK_UID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (TASK_ID.HasValue = True) Then
                ' TASK_ID at index 2 is filled only from its own argument. For example, TASK_UID 7
                ' and TASK_ID 3 are stored as 7 and 3. The method neither copies one id into the
                ' other nor compares them.
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TASK_ID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TASK_PARENT_UID.HasValue = True) Then
                ' TASK_PARENT_UID at index 3 is not compared with TASK_UID at index 1. If both are
                ' 12, the task is written as its own parent. A parent id that matches no row is
                ' also written, because the method looks nothing up before the insert.
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TASK_PARENT_UID.Value, Integer)
            Else
                ' This is the last assignment before the TASK_GUID check. A call that then throws
                ' ArgumentNullException has rewritten only indexes 0 to 3 on the shared command.
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' TASK_GUID is the only argument that rejects Nothing. Every other missing string is
            ' stored as a database NULL. The check runs after parameters 0 to 3 are assigned, and
            ' those values stay on InsertCommand when the exception is thrown, but nothing is
            ' executed. An empty string is not Nothing, so it passes this check and is sent as an
            ' empty string.
            If (TASK_GUID Is Nothing) Then
                ' The exception carries "TASK_GUID" as its parameter name, so a caller that
                ' catches ArgumentNullException can read ParamName to find the cause. The throw
                ' comes before the connection state is read, so no connection is opened or closed
                ' on this path. Indexes 4 to 305 still hold whatever an earlier call wrote, but
                ' nothing runs with them.
                Throw New Global.System.ArgumentNullException("TASK_GUID")
            Else
                ' The guid is treated as plain text at index 4. It is never parsed as a Guid, so
                ' letter case, braces and spacing are kept exactly as passed, and a string that is
                ' not a guid at all is accepted.
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TASK_GUID, String)
            End If
            ' A missing TASK_PARENT_GUID is stored as NULL, while a missing TASK_GUID throws.
            ' These two guid arguments follow different rules.
            If (TASK_PARENT_GUID Is Nothing) Then
                ' Index 5 gets NULL here. TASK_PARENT_GUID and TASK_PARENT_UID at index 3 are
                ' handled separately, so a call can fill one and leave the other empty, and the
                ' stored row keeps that mix.
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                ' TASK_PARENT_GUID is written as text and is not compared with TASK_GUID at index
                ' 4. A task whose parent guid equals its own guid is stored without complaint.
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TASK_PARENT_GUID, String)
            End If
            ' TASK_START_DATE is passed with its time part and no time-zone or kind conversion. It
            ' is not compared with TASK_FINISH_DATE at index 7.
            If (TASK_START_DATE.HasValue = True) Then
                ' The default Date value, Date.MinValue, has HasValue True when wrapped in a
                ' Nullable, so it is written as a real date and not as NULL. Only an empty
                ' Nullable gives NULL at index 6. A caller that wants a blank start must pass
                ' Nothing, not a default Date.
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TASK_START_DATE.Value, Date)
            Else
                ' An empty start becomes NULL, while the finish at index 7 is still written from
                ' its own argument. A row can therefore hold a finish with no start.
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TASK_FINISH_DATE.HasValue = True) Then
                ' TASK_FINISH_DATE goes to index 7. A finish that is earlier than the start at
                ' index 6 is written as passed, because the two are never compared.
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TASK_FINISH_DATE.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' TASK_WBS, TASK_NAME and TASK_RES_NAME, at indexes 8 to 10, are optional. Nothing
            ' becomes NULL, and an empty string stays empty.
            If (TASK_WBS Is Nothing) Then
                ' A missing WBS code becomes NULL at index 8. The text is not parsed or split, so
                ' its separators and depth are never compared with TASK_OUTLINE_LEVEL at index 11
                ' or with TASK_OUTLINE_NUM at index 12.
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TASK_WBS, String)
            End If
            If (TASK_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                ' TASK_NAME is written to index 9 without trimming. A name made only of spaces is
                ' stored as those spaces, not as NULL or as an empty string.
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(TASK_NAME, String)
            End If
            If (TASK_RES_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                ' TASK_RES_NAME is written whole to index 10. It is not split, looked up or
                ' compared with any other argument before the insert.
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TASK_RES_NAME, String)
            End If
            ' TASK_OUTLINE_LEVEL is Short at index 11. It is not checked against TASK_OUTLINE_NUM
            ' at index 12, so the two can disagree in storage.
            If (TASK_OUTLINE_LEVEL.HasValue = True) Then
                ' Because TASK_OUTLINE_LEVEL is Short, this line never sees a value outside -32768
                ' to 32767. A caller holding a larger Integer must narrow it before calling, and
                ' an overflow would surface at that conversion, not here. Zero and negative levels
                ' have HasValue True and are written as given.
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TASK_OUTLINE_LEVEL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TASK_OUTLINE_NUM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TASK_OUTLINE_NUM, String)
            End If
            ' The three percentages at indexes 13 to 15 are Short and are not range-checked, so a
            ' value such as 150 or -5 reaches the database as given.
            If (TASK_PCT_COMP.HasValue = True) Then
                ' A percentage of 0 has HasValue True and is written as 0, while Nothing writes
                ' NULL. The stored row keeps these two cases apart at index 13.
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TASK_PCT_COMP.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TASK_PCT_WORK_COMP.HasValue = True) Then
                ' TASK_PCT_WORK_COMP at index 14 is not derived from TASK_WORK at index 18 and
                ' TASK_ACT_WORK at index 19. With work 40 and actual work 10 the ratio would be
                ' 25, yet any value the caller passes, such as 60, is what gets stored.
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TASK_PCT_WORK_COMP.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TASK_PHY_PCT_COMP.HasValue = True) Then
                ' TASK_PHY_PCT_COMP at index 15 is taken on its own. A call may fill it while
                ' leaving the two percentages before it empty, and those stay NULL.
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TASK_PHY_PCT_COMP.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            ' The actual start and finish at indexes 16 and 17 are independent of the planned
            ' dates at indexes 6 and 7. Either one may be missing without affecting the other.
            If (TASK_ACT_START.HasValue = True) Then
                ' An actual start is accepted even when TASK_PCT_COMP at index 13 is 0 or empty.
                ' The two are never compared.
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TASK_ACT_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_FINISH.HasValue = True) Then
                ' Index 17 is filled on its own HasValue test, so an actual finish can be written
                ' while index 16, the actual start, is NULL in the same row.
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TASK_ACT_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            ' Work at indexes 18 to 20 is Decimal. The method does not require remaining work to
            ' equal total work minus actual work; for example, 40, 10 and 25 would all be stored
            ' as passed.
            If (TASK_WORK.HasValue = True) Then
                ' Work is passed as Decimal, so a fractional value such as 7.5 keeps its digits at
                ' this point. Any rounding would depend on the precision and scale set on the
                ' parameter, and this method sets neither.
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(TASK_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_WORK.HasValue = True) Then
                ' An actual work of 0 is written as 0. A negative value is also accepted, since
                ' Decimal allows negatives and no sign check is made.
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(TASK_ACT_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TASK_REM_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TASK_REM_WORK.Value, Decimal)
            Else
                ' An empty TASK_REM_WORK becomes NULL even when TASK_WORK and TASK_ACT_WORK are
                ' both given. It is never filled in by subtraction.
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' The actual and remaining durations at indexes 21 and 22 are Integer, so fractional
            ' durations cannot be passed through this signature.
            If (TASK_ACT_DUR.HasValue = True) Then
                ' The actual and remaining durations are separate arguments and are never added.
                ' Actual 3 and remaining 5 are stored as 3 and 5. No total of 8 is written
                ' anywhere here, and TASK_DUR at index 24 receives only its own argument.
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TASK_ACT_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (TASK_REM_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(TASK_REM_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            ' TASK_FIXED_COST at index 23 is stored as given and is not added into TASK_COST at
            ' index 35.
            If (TASK_FIXED_COST.HasValue = True) Then
                ' A zero fixed cost is stored as 0, not as NULL. The value goes only to index 23.
                ' The cost slots at 35 to 45 and the baseline fixed costs at 203 to 213 are each
                ' filled from their own arguments.
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(TASK_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            ' TASK_DUR is at index 24, and TASK_DURn follows at index 24 + n, so TASK_DUR10 is at
            ' 34. All eleven are Integer, so only whole duration values can be passed.
            If (TASK_DUR.HasValue = True) Then
                ' TASK_DUR begins the run of eleven Integer duration slots. A missing TASK_DURn is
                ' never filled from TASK_DUR. Each empty one becomes NULL on its own, even when
                ' TASK_DUR has a value.
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(TASK_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(TASK_DUR1.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(TASK_DUR2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR3.HasValue = True) Then
                ' TASK_DUR3 lands at 24 + 3 = 27, as the rule gives. If the command gained a new
                ' parameter between TASK_DUR2 and TASK_DUR3, TASK_DUR3 would move to 28 and every
                ' later index would shift by one.
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TASK_DUR3.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TASK_DUR4.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(TASK_DUR5.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR6.HasValue = True) Then
                ' TASK_DUR6 is at 24 + 6 = 30. A negative duration such as -2 is an ordinary
                ' Integer and is written unchanged, as is Integer.MaxValue.
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(TASK_DUR6.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(TASK_DUR7.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TASK_DUR8.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(TASK_DUR9.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(TASK_DUR10.Value, Integer)
            Else
                ' Index 34 is the last duration slot, and TASK_COST starts at 35. The duration run
                ' and the cost run are adjacent with no gap, so the cost formula depends on
                ' exactly eleven duration slots coming before it.
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' TASK_COST is at index 35, and TASK_COSTn follows at index 35 + n, so TASK_COST10 is
            ' at 45. Each one is written independently, and none is totalled from the others.
            If (TASK_COST.HasValue = True) Then
                ' A Decimal keeps its scale, so 12.50 and 12.5 reach the parameter as the caller
                ' wrote them. No currency rounding happens in this method.
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TASK_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(TASK_COST1.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(TASK_COST2.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST3.HasValue = True) Then
                ' TASK_COST3 is at 35 + 3 = 38. If only TASK_COST3 is given, index 38 holds the
                ' value and indexes 36, 37 and 39 to 45 become NULL, because each slot is decided
                ' by its own argument.
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(TASK_COST3.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(TASK_COST4.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(TASK_COST5.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(TASK_COST6.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST7.HasValue = True) Then
                ' TASK_COST7 is at 35 + 7 = 42. Negative and zero costs are written as given,
                ' since neither a sign check nor a zero test is made.
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(TASK_COST7.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(TASK_COST8.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(TASK_COST9.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(TASK_COST10.Value, Decimal)
            Else
                ' Index 45 closes the cost run, and the flags start at 46. That is why the flag
                ' rule uses 45 + n.
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            ' TASK_FLAGn sits at index 45 + n, so TASK_FLAG1 is at 46 and TASK_FLAG20 is at 65.
            ' These flags are Nullable. A missing flag is stored as NULL, not False, which differs
            ' from the six plain Boolean values at indexes 265 to 270.
            If (TASK_FLAG1.HasValue = True) Then
                ' TASK_FLAG1 is at 45 + 1 = 46. A flag passed as False is written as False, unlike
                ' Nothing, which writes NULL. The stored value at this index can therefore be
                ' True, False or NULL.
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(TASK_FLAG1.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(TASK_FLAG2.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(TASK_FLAG3.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(TASK_FLAG4.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(TASK_FLAG5.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(TASK_FLAG6.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(TASK_FLAG7.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TASK_FLAG8.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TASK_FLAG9.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(TASK_FLAG10.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG11.HasValue = True) Then
                ' The flags form one unbroken run. TASK_FLAG11 is at 45 + 11 = 56, directly after
                ' TASK_FLAG10 at 55, even though the argument list wraps onto a new line between
                ' them.
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(TASK_FLAG11.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG12.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(TASK_FLAG12.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG13.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(TASK_FLAG13.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG14.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(TASK_FLAG14.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG15.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(TASK_FLAG15.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG16.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(TASK_FLAG16.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG17.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(TASK_FLAG17.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG18.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(TASK_FLAG18.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG19.HasValue = True) Then
                ' TASK_FLAG19 is at 45 + 19 = 64, and TASK_FLAG20 closes the run at 65. The flags
                ' are not read together, so any mix of True, False and empty is written as passed.
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(TASK_FLAG19.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG20.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(TASK_FLAG20.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            ' TASK_NUMn sits at index 65 + n, so TASK_NUM20 is at 85. The values are Decimal and
            ' pass through unchanged, with no rounding here.
            If (TASK_NUM1.HasValue = True) Then
                ' TASK_NUM1 is at 65 + 1 = 66, directly after TASK_FLAG20. A numeric value of 0
                ' has HasValue True and is stored as 0, not NULL.
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(TASK_NUM1.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(TASK_NUM2.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(TASK_NUM3.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(TASK_NUM4.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(TASK_NUM5.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(TASK_NUM6.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(TASK_NUM7.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(TASK_NUM8.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(TASK_NUM9.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(TASK_NUM10.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM11.HasValue = True) Then
                ' TASK_NUM11 is at 65 + 11 = 76. A negative or very large Decimal is passed
                ' unchanged. Whether it fits depends on the parameter definition, which this
                ' method does not set.
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(TASK_NUM11.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM12.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(TASK_NUM12.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM13.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(TASK_NUM13.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM14.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(TASK_NUM14.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM15.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(TASK_NUM15.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM16.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(TASK_NUM16.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM17.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(TASK_NUM17.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM18.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(TASK_NUM18.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM19.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(TASK_NUM19.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM20.HasValue = True) Then
                ' TASK_NUM20 at 85 is the last numeric slot. The date run begins at 86, which is
                ' where the date rule 85 + n comes from.
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(TASK_NUM20.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            ' TASK_DATEn sits at index 85 + n, so TASK_DATE10 is at 95. Each Date is passed with
            ' its time part, and no time-zone or kind conversion happens.
            If (TASK_DATE1.HasValue = True) Then
                ' TASK_DATE1 is at 85 + 1 = 86. Only an empty Nullable gives NULL. A default Date
                ' value is written as a real date.
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(TASK_DATE1.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(TASK_DATE2.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(TASK_DATE3.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(TASK_DATE4.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(TASK_DATE5.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE6.HasValue = True) Then
                ' TASK_DATE6 is at 85 + 6 = 91. Each numbered date is independent, so the order of
                ' their values is never checked.
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(TASK_DATE6.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(TASK_DATE7.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(TASK_DATE8.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(TASK_DATE9.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(TASK_DATE10.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            ' TASK_TEXTn sits at index 95 + n, so TASK_TEXT30 is at 125. Nothing becomes NULL,
            ' while an empty string is stored as an empty string, so the two cannot be treated as
            ' the same on read. Length is not checked here.
            If (TASK_TEXT1 Is Nothing) Then
                ' An empty TASK_TEXT1 becomes NULL at 96. Each text slot is decided on its own, so
                ' a row can hold text in TASK_TEXT5 while TASK_TEXT1 to TASK_TEXT4 are NULL.
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(TASK_TEXT1, String)
            End If
            If (TASK_TEXT2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(TASK_TEXT2, String)
            End If
            If (TASK_TEXT3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(TASK_TEXT3, String)
            End If
            If (TASK_TEXT4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(TASK_TEXT4, String)
            End If
            If (TASK_TEXT5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(TASK_TEXT5, String)
            End If
            If (TASK_TEXT6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(TASK_TEXT6, String)
            End If
            If (TASK_TEXT7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(TASK_TEXT7, String)
            End If
            If (TASK_TEXT8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(TASK_TEXT8, String)
            End If
            If (TASK_TEXT9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                ' TASK_TEXT9 is at 95 + 9 = 104. The string is passed without trimming or changing
                ' case.
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(TASK_TEXT9, String)
            End If
            If (TASK_TEXT10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(TASK_TEXT10, String)
            End If
            If (TASK_TEXT11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(TASK_TEXT11, String)
            End If
            If (TASK_TEXT12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(TASK_TEXT12, String)
            End If
            If (TASK_TEXT13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(TASK_TEXT13, String)
            End If
            If (TASK_TEXT14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(TASK_TEXT14, String)
            End If
            If (TASK_TEXT15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                ' TASK_TEXT15 is at 95 + 15 = 110. The text run continues unbroken through the
                ' wrap in the argument list, so TASK_TEXT16 follows at 111.
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(TASK_TEXT15, String)
            End If
            If (TASK_TEXT16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(TASK_TEXT16, String)
            End If
            If (TASK_TEXT17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(TASK_TEXT17, String)
            End If
            If (TASK_TEXT18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(TASK_TEXT18, String)
            End If
            If (TASK_TEXT19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(TASK_TEXT19, String)
            End If
            If (TASK_TEXT20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(TASK_TEXT20, String)
            End If
            If (TASK_TEXT21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(TASK_TEXT21, String)
            End If
            If (TASK_TEXT22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(TASK_TEXT22, String)
            End If
            If (TASK_TEXT23 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(TASK_TEXT23, String)
            End If
            If (TASK_TEXT24 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(TASK_TEXT24, String)
            End If
            If (TASK_TEXT25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(TASK_TEXT25, String)
            End If
            If (TASK_TEXT26 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(TASK_TEXT26, String)
            End If
            If (TASK_TEXT27 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(TASK_TEXT27, String)
            End If
            If (TASK_TEXT28 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(TASK_TEXT28, String)
            End If
            If (TASK_TEXT29 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(TASK_TEXT29, String)
            End If
            If (TASK_TEXT30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                ' TASK_TEXT30 at 125 is the last text slot, and the baseline block starts at 126.
                ' That is the base value in the baseline formula.
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(TASK_TEXT30, String)
            End If
            ' The baseline values form eleven families of eleven slots each: the unnumbered
            ' baseline, then baselines 1 to 10. The index is 126 + 11 × family + n, where the
            ' unnumbered baseline has n = 0. The families, numbered 0 to 10, are DUR, START,
            ' FINISH, WORK, COST, BUDGET_COST, BUDGET_WORK, FIXED_COST, FIXED_COST_ACCRUAL,
            ' DELIVERABLE_START and DELIVERABLE_FINISH. For example, TASK_BASE3_COST is family 4,
            ' so its index is 126 + 44 + 3 = 173. The durations here are Integer, like TASK_DUR.
            If (TASK_BASE_DUR.HasValue = True) Then
                ' The unnumbered baseline is n = 0 in the formula, so TASK_BASE_DUR takes 126 + 0
                ' + 0 = 126 and comes before baseline 1, not after baseline 10.
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(TASK_BASE_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(TASK_BASE1_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(TASK_BASE2_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(TASK_BASE3_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(TASK_BASE4_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_DUR.HasValue = True) Then
                ' TASK_BASE5_DUR is family 0, n = 5, so its index is 126 + 0 + 5 = 131. A zero
                ' duration has HasValue True and is written as 0.
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(TASK_BASE5_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(TASK_BASE6_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(TASK_BASE7_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(TASK_BASE8_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(TASK_BASE9_DUR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_DUR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(TASK_BASE10_DUR.Value, Integer)
            Else
                ' Index 136 ends family 0. The next index, 137, is 126 + 11 × 1 and begins the
                ' baseline start dates.
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            ' Baseline starts are family 1, at indexes 137 to 147. TASK_BASE10_START is 137 + 10 =
            ' 147. A start is not compared with the finish of the same baseline.
            If (TASK_BASE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(TASK_BASE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_START.HasValue = True) Then
                ' TASK_BASE1_START is family 1, n = 1, so its index is 126 + 11 + 1 = 138. A
                ' baseline start is not compared with TASK_START_DATE at index 6.
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(TASK_BASE1_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(TASK_BASE2_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(TASK_BASE3_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(TASK_BASE4_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(TASK_BASE5_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_START.HasValue = True) Then
                ' TASK_BASE6_START is at 126 + 11 + 6 = 143. Each numbered baseline is written on
                ' its own, so baseline 6 can have a start while baselines 1 to 5 have none.
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(TASK_BASE6_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(TASK_BASE7_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(TASK_BASE8_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(TASK_BASE9_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(TASK_BASE10_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            ' Baseline finishes are family 2, at indexes 148 to 158. TASK_BASE9_FINISH is 148 + 9
            ' = 157. No check here requires a finish to be on or after the matching start.
            If (TASK_BASE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(TASK_BASE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_FINISH.HasValue = True) Then
                ' TASK_BASE1_FINISH is family 2, so its index is 126 + 22 + 1 = 149. This is
                ' eleven places after TASK_BASE1_START at 138, the same step that separates any
                ' two adjacent families.
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(TASK_BASE1_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(TASK_BASE2_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(TASK_BASE3_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(TASK_BASE4_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(TASK_BASE5_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_FINISH.HasValue = True) Then
                ' TASK_BASE6_FINISH is at 126 + 22 + 6 = 154. Its matching start,
                ' TASK_BASE6_START, is at 143, eleven places earlier.
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(TASK_BASE6_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(TASK_BASE7_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(156).Value = CType(TASK_BASE8_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(TASK_BASE9_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(TASK_BASE10_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            ' Baseline work is family 3, at indexes 159 to 169, and is Decimal like TASK_WORK at
            ' index 18.
            If (TASK_BASE_WORK.HasValue = True) Then
                ' TASK_BASE_WORK starts family 3 at 126 + 33 + 0 = 159. Zero work is written as 0,
                ' not as NULL.
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(TASK_BASE_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(160).Value = CType(TASK_BASE1_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(TASK_BASE2_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(TASK_BASE3_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(TASK_BASE4_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(TASK_BASE5_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_WORK.HasValue = True) Then
                ' TASK_BASE6_WORK is at 126 + 33 + 6 = 165. Baseline work is not compared with
                ' TASK_WORK at index 18 or with TASK_BASE_BUDGET_WORK.
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(TASK_BASE6_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(166).Value = CType(TASK_BASE7_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(TASK_BASE8_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(TASK_BASE9_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(TASK_BASE10_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            ' Baseline cost is family 4, at indexes 170 to 180. It is written independently of the
            ' baseline budget and fixed-cost families that follow, and nothing adds them together
            ' here.
            If (TASK_BASE_COST.HasValue = True) Then
                ' TASK_BASE_COST starts family 4 at 126 + 44 + 0 = 170. The value keeps its
                ' Decimal scale and is not rounded here.
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(TASK_BASE_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(TASK_BASE1_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(TASK_BASE2_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(173).Value = CType(TASK_BASE3_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(TASK_BASE4_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(TASK_BASE5_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(TASK_BASE6_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(TASK_BASE7_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_COST.HasValue = True) Then
                ' TASK_BASE8_COST is at 126 + 44 + 8 = 178. A negative baseline cost is written as
                ' given.
                Me.Adapter.InsertCommand.Parameters(178).Value = CType(TASK_BASE8_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(TASK_BASE9_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(TASK_BASE10_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            ' Baseline budget cost is family 5, at indexes 181 to 191. TASK_BASE10_BUDGET_COST is
            ' 181 + 10 = 191.
            If (TASK_BASE_BUDGET_COST.HasValue = True) Then
                ' TASK_BASE_BUDGET_COST starts family 5 at 126 + 55 + 0 = 181. It is never
                ' compared with TASK_BUDGET_COST at index 283.
                Me.Adapter.InsertCommand.Parameters(181).Value = CType(TASK_BASE_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(182).Value = CType(TASK_BASE1_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(TASK_BASE2_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(184).Value = CType(TASK_BASE3_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(185).Value = CType(TASK_BASE4_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(186).Value = CType(TASK_BASE5_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_BUDGET_COST.HasValue = True) Then
                ' TASK_BASE6_BUDGET_COST is at 126 + 55 + 6 = 187. Each budget slot is
                ' independent, so an empty one becomes NULL even when its neighbours hold values.
                Me.Adapter.InsertCommand.Parameters(187).Value = CType(TASK_BASE6_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(188).Value = CType(TASK_BASE7_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(189).Value = CType(TASK_BASE8_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(190).Value = CType(TASK_BASE9_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_BUDGET_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(191).Value = CType(TASK_BASE10_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            ' Baseline budget work is family 6, at indexes 192 to 202, and is Decimal.
            If (TASK_BASE_BUDGET_WORK.HasValue = True) Then
                ' TASK_BASE_BUDGET_WORK starts family 6 at 126 + 66 + 0 = 192. It is never
                ' compared with TASK_BUDGET_WORK at index 284.
                Me.Adapter.InsertCommand.Parameters(192).Value = CType(TASK_BASE_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(193).Value = CType(TASK_BASE1_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(194).Value = CType(TASK_BASE2_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(195).Value = CType(TASK_BASE3_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(196).Value = CType(TASK_BASE4_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(197).Value = CType(TASK_BASE5_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_BUDGET_WORK.HasValue = True) Then
                ' TASK_BASE6_BUDGET_WORK is at 126 + 66 + 6 = 198. Fractional Decimal values pass
                ' through with their digits intact.
                Me.Adapter.InsertCommand.Parameters(198).Value = CType(TASK_BASE6_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(199).Value = CType(TASK_BASE7_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(200).Value = CType(TASK_BASE8_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(201).Value = CType(TASK_BASE9_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(202).Value = CType(TASK_BASE10_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            ' Baseline fixed cost is family 7, at indexes 203 to 213.
            If (TASK_BASE_FIXED_COST.HasValue = True) Then
                ' TASK_BASE_FIXED_COST starts family 7 at 126 + 77 + 0 = 203. It is never copied
                ' from TASK_FIXED_COST at index 23.
                Me.Adapter.InsertCommand.Parameters(203).Value = CType(TASK_BASE_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(204).Value = CType(TASK_BASE1_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(205).Value = CType(TASK_BASE2_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(206).Value = CType(TASK_BASE3_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(207).Value = CType(TASK_BASE4_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(208).Value = CType(TASK_BASE5_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(209).Value = CType(TASK_BASE6_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(210).Value = CType(TASK_BASE7_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_FIXED_COST.HasValue = True) Then
                ' TASK_BASE8_FIXED_COST is at 126 + 77 + 8 = 211. A zero value is written as 0,
                ' and only Nothing writes NULL.
                Me.Adapter.InsertCommand.Parameters(211).Value = CType(TASK_BASE8_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(212).Value = CType(TASK_BASE9_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_FIXED_COST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(213).Value = CType(TASK_BASE10_FIXED_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            ' The accrual values are family 8, at indexes 214 to 224. They are Short and are
            ' passed as given, with no check that a value is one the database accepts.
            If (TASK_BASE_FIXED_COST_ACCRUAL.HasValue = True) Then
                ' TASK_BASE_FIXED_COST_ACCRUAL starts family 8 at 126 + 88 + 0 = 214. Being Short,
                ' it cannot hold values outside -32768 to 32767, so a caller must narrow any
                ' larger number before the call.
                Me.Adapter.InsertCommand.Parameters(214).Value = CType(TASK_BASE_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(215).Value = CType(TASK_BASE1_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(216).Value = CType(TASK_BASE2_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(217).Value = CType(TASK_BASE3_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(218).Value = CType(TASK_BASE4_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(219).Value = CType(TASK_BASE5_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(220).Value = CType(TASK_BASE6_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(221).Value = CType(TASK_BASE7_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_FIXED_COST_ACCRUAL.HasValue = True) Then
                ' TASK_BASE8_FIXED_COST_ACCRUAL is at 126 + 88 + 8 = 222. Each accrual value is
                ' written on its own, with no link to the matching fixed cost eleven places
                ' earlier at 211.
                Me.Adapter.InsertCommand.Parameters(222).Value = CType(TASK_BASE8_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(223).Value = CType(TASK_BASE9_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_FIXED_COST_ACCRUAL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(224).Value = CType(TASK_BASE10_FIXED_COST_ACCRUAL.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            ' Baseline deliverable starts are family 9, at indexes 225 to 235. They are separate
            ' from the current deliverable dates at indexes 281 and 282.
            If (TASK_BASE_DELIVERABLE_START.HasValue = True) Then
                ' TASK_BASE_DELIVERABLE_START starts family 9 at 126 + 99 + 0 = 225. A default
                ' Date value is written as a date, not as NULL.
                Me.Adapter.InsertCommand.Parameters(225).Value = CType(TASK_BASE_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(226).Value = CType(TASK_BASE1_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(227).Value = CType(TASK_BASE2_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(228).Value = CType(TASK_BASE3_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(229).Value = CType(TASK_BASE4_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(230).Value = CType(TASK_BASE5_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_DELIVERABLE_START.HasValue = True) Then
                ' TASK_BASE6_DELIVERABLE_START is at 126 + 99 + 6 = 231. It is not compared with
                ' TASK_BASE6_START at 143.
                Me.Adapter.InsertCommand.Parameters(231).Value = CType(TASK_BASE6_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(232).Value = CType(TASK_BASE7_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(233).Value = CType(TASK_BASE8_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(234).Value = CType(TASK_BASE9_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_DELIVERABLE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(235).Value = CType(TASK_BASE10_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            ' Baseline deliverable finishes are family 10, at indexes 236 to 246. Index 246, for
            ' TASK_BASE10_DELIVERABLE_FINISH, closes the baseline block, and the outline code
            ' guids start at 247.
            If (TASK_BASE_DELIVERABLE_FINISH.HasValue = True) Then
                ' TASK_BASE_DELIVERABLE_FINISH starts the last family, 10, at 126 + 110 + 0 = 236.
                Me.Adapter.InsertCommand.Parameters(236).Value = CType(TASK_BASE_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(237).Value = CType(TASK_BASE1_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(238).Value = CType(TASK_BASE2_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(239).Value = CType(TASK_BASE3_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(240).Value = CType(TASK_BASE4_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_DELIVERABLE_FINISH.HasValue = True) Then
                ' TASK_BASE5_DELIVERABLE_FINISH is at 126 + 110 + 5 = 241. Its start,
                ' TASK_BASE5_DELIVERABLE_START, is at 230, and the two are never compared.
                Me.Adapter.InsertCommand.Parameters(241).Value = CType(TASK_BASE5_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(242).Value = CType(TASK_BASE6_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(243).Value = CType(TASK_BASE7_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(244).Value = CType(TASK_BASE8_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(245).Value = CType(TASK_BASE9_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(246).Value = CType(TASK_BASE10_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            ' TASK_OUTLINECODEn_GUID sits at index 246 + n, so TASK_OUTLINECODE10_GUID is at 256.
            ' Unlike TASK_GUID, these may be Nothing and are then stored as NULL. The text is not
            ' checked for any format, so any string, including an empty one, is written as it
            ' stands.
            If (TASK_OUTLINECODE1_GUID Is Nothing) Then
                ' TASK_OUTLINECODE1_GUID is at 246 + 1 = 247, directly after the last baseline
                ' slot. A Nothing value here gives NULL and does not throw.
                Me.Adapter.InsertCommand.Parameters(247).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(247).Value = CType(TASK_OUTLINECODE1_GUID, String)
            End If
            If (TASK_OUTLINECODE2_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(248).Value = CType(TASK_OUTLINECODE2_GUID, String)
            End If
            If (TASK_OUTLINECODE3_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(249).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(249).Value = CType(TASK_OUTLINECODE3_GUID, String)
            End If
            If (TASK_OUTLINECODE4_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(250).Value = CType(TASK_OUTLINECODE4_GUID, String)
            End If
            If (TASK_OUTLINECODE5_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(251).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(251).Value = CType(TASK_OUTLINECODE5_GUID, String)
            End If
            If (TASK_OUTLINECODE6_GUID Is Nothing) Then
                ' TASK_OUTLINECODE6_GUID is at 246 + 6 = 252. Each outline code slot is
                ' independent, so gaps between filled slots are stored as NULL.
                Me.Adapter.InsertCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(252).Value = CType(TASK_OUTLINECODE6_GUID, String)
            End If
            If (TASK_OUTLINECODE7_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(253).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(253).Value = CType(TASK_OUTLINECODE7_GUID, String)
            End If
            If (TASK_OUTLINECODE8_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(254).Value = CType(TASK_OUTLINECODE8_GUID, String)
            End If
            If (TASK_OUTLINECODE9_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(255).Value = CType(TASK_OUTLINECODE9_GUID, String)
            End If
            If (TASK_OUTLINECODE10_GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                ' TASK_OUTLINECODE10_GUID at 256 is the last slot that follows a numbered rule.
                ' Every index after it is fixed one by one.
                Me.Adapter.InsertCommand.Parameters(256).Value = CType(TASK_OUTLINECODE10_GUID, String)
            End If
            ' From TASK_DEADLINE at index 257 onward the fields follow no numbered pattern. Each
            ' index has to be kept in step with the insert command one by one.
            If (TASK_DEADLINE.HasValue = True) Then
                ' The deadline at 257 is not compared with TASK_FINISH_DATE at index 7 or with
                ' TASK_LATE_FINISH at 299. A deadline before the finish is written as passed.
                Me.Adapter.InsertCommand.Parameters(257).Value = CType(TASK_DEADLINE.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            ' TASK_NOTES is written in full with no length check, and an empty string is stored as
            ' empty, not NULL.
            If (TASK_NOTES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                ' Notes are written whole at 258. Line breaks and other characters inside the
                ' string pass through unchanged.
                Me.Adapter.InsertCommand.Parameters(258).Value = CType(TASK_NOTES, String)
            End If
            ' Milestone, summary and subproject, at indexes 259 to 261, are Nullable. A missing
            ' value is stored as NULL, unlike the six plain Boolean values that start at index
            ' 265.
            If (TASK_IS_MILESTONE.HasValue = True) Then
                ' TASK_IS_MILESTONE at 259 is not checked against any duration. A milestone flag
                ' of True with TASK_DUR 10 is stored as passed.
                Me.Adapter.InsertCommand.Parameters(259).Value = CType(TASK_IS_MILESTONE.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (TASK_IS_SUMMARY.HasValue = True) Then
                ' TASK_IS_SUMMARY at 260 is not compared with TASK_PARENT_UID or
                ' TASK_OUTLINE_LEVEL, so a task marked as a summary need not have any child in the
                ' rows written by this method.
                Me.Adapter.InsertCommand.Parameters(260).Value = CType(TASK_IS_SUMMARY.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (TASK_IS_SUBPROJ.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(261).Value = CType(TASK_IS_SUBPROJ.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            ' change_flag sits at index 262, between the other Nullable flags. Its position
            ' follows the command, not the naming, so moving it would shift nothing else only if
            ' the command changed in the same way.
            If (change_flag.HasValue = True) Then
                ' An empty change_flag gives NULL at 262, not False, so NULL and False stay
                ' distinct for this column just as they do for the numbered flags.
                Me.Adapter.InsertCommand.Parameters(262).Value = CType(change_flag.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            ' Overallocated and critical, at indexes 263 and 264, are written as given. Nothing
            ' here compares them with the slack values at indexes 304 and 305.
            If (TASK_IS_OVERALLOCATED.HasValue = True) Then
                ' TASK_IS_OVERALLOCATED at 263 is written as given. Nothing here looks at resource
                ' data to test it.
                Me.Adapter.InsertCommand.Parameters(263).Value = CType(TASK_IS_OVERALLOCATED.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (TASK_IS_CRITICAL.HasValue = True) Then
                ' TASK_IS_CRITICAL at 264 is stored as passed. True, False and empty each give a
                ' different stored value.
                Me.Adapter.InsertCommand.Parameters(264).Value = CType(TASK_IS_CRITICAL.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            ' The six values at indexes 265 to 270 are plain Boolean, not Nullable, so they have
            ' no DBNull branch. These columns always receive True or False. A caller with no value
            ' must pick one, and False, the Boolean default, is what gets stored rather than an
            ' empty value. Turning any of these into a Nullable argument would need the same
            ' HasValue branch that the other flags use.
            Me.Adapter.InsertCommand.Parameters(265).Value = CType(TASK_IGNORES_RES_CALENDAR, Boolean)
            ' TASK_IS_EFFORT_DRIVEN at 266 is a plain Boolean argument, so a caller holding a
            ' Nullable(Of Boolean) has to settle what an empty value means before the call.
            Me.Adapter.InsertCommand.Parameters(266).Value = CType(TASK_IS_EFFORT_DRIVEN, Boolean)
            ' TASK_IS_EXTERNAL at 267 has no empty state. A caller that passes nothing meaningful
            ' still stores True or False.
            Me.Adapter.InsertCommand.Parameters(267).Value = CType(TASK_IS_EXTERNAL, Boolean)
            ' TASK_IS_MANUALLY_SCHEDULED at 268 is written on every call. Because there is no
            ' branch, it always overwrites the value an earlier call left at this index.
            Me.Adapter.InsertCommand.Parameters(268).Value = CType(TASK_IS_MANUALLY_SCHEDULED, Boolean)
            ' TASK_IS_ACTIVE at 269 is a plain Boolean, so an inactive task must be passed as
            ' False explicitly. It cannot be left unset.
            Me.Adapter.InsertCommand.Parameters(269).Value = CType(TASK_IS_ACTIVE, Boolean)
            ' TASK_IS_MARKED at 270 closes the plain Boolean run, and the Nullable Decimal values
            ' resume at 271.
            Me.Adapter.InsertCommand.Parameters(270).Value = CType(TASK_IS_MARKED, Boolean)
            ' The overtime cost and work values at indexes 271 to 274 are Decimal. Actual values
            ' are not compared with planned ones, so an actual that exceeds its planned value is
            ' stored as passed.
            If (TASK_OVERTIME_COST.HasValue = True) Then
                ' TASK_OVERTIME_COST at 271 is filled from its own argument. It is not added to
                ' TASK_COST at index 35.
                Me.Adapter.InsertCommand.Parameters(271).Value = CType(TASK_OVERTIME_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(271).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_OVERTIME_COST.HasValue = True) Then
                ' TASK_ACT_OVERTIME_COST at 272 may be present while the planned overtime cost at
                ' 271 is NULL. Each is decided by its own HasValue test.
                Me.Adapter.InsertCommand.Parameters(272).Value = CType(TASK_ACT_OVERTIME_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (TASK_OVERTIME_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(273).Value = CType(TASK_OVERTIME_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(273).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_OVERTIME_WORK.HasValue = True) Then
                ' TASK_ACT_OVERTIME_WORK at 274 is the last overtime value. A zero is written as
                ' 0, not as NULL.
                Me.Adapter.InsertCommand.Parameters(274).Value = CType(TASK_ACT_OVERTIME_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            ' TASK_INDEX is Integer at index 275, and its uniqueness is not checked here.
            If (TASK_INDEX.HasValue = True) Then
                ' TASK_INDEX at 275 is an Integer, and 0 or a negative number is written as given.
                ' Gaps or repeats across rows are not detected here.
                Me.Adapter.InsertCommand.Parameters(275).Value = CType(TASK_INDEX.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(275).Value = Global.System.DBNull.Value
            End If
            ' The five variances at indexes 276 to 280 are Decimal, including the start and finish
            ' variances, so they take a number and not a Date. They are not computed from the
            ' baseline and current values passed in the same call.
            If (TASK_DUR_VARIANCE.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(276).Value = CType(TASK_DUR_VARIANCE.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (TASK_START_VARIANCE.HasValue = True) Then
                ' TASK_START_VARIANCE at 277 is never computed from TASK_START_DATE and
                ' TASK_BASE_START. Any Decimal, including a negative one, is stored as passed.
                Me.Adapter.InsertCommand.Parameters(277).Value = CType(TASK_START_VARIANCE.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(277).Value = Global.System.DBNull.Value
            End If
            If (TASK_FINISH_VARIANCE.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(278).Value = CType(TASK_FINISH_VARIANCE.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST_VARIANCE.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(279).Value = CType(TASK_COST_VARIANCE.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(279).Value = Global.System.DBNull.Value
            End If
            If (TASK_WORK_VARIANCE.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(280).Value = CType(TASK_WORK_VARIANCE.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            ' The current deliverable start and finish, at indexes 281 and 282, are separate from
            ' the baseline deliverable dates at indexes 225 to 246.
            If (TASK_DELIVERABLE_START.HasValue = True) Then
                ' TASK_DELIVERABLE_START at 281 follows the same rule as the other dates. Only an
                ' empty Nullable gives NULL.
                Me.Adapter.InsertCommand.Parameters(281).Value = CType(TASK_DELIVERABLE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (TASK_DELIVERABLE_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(282).Value = CType(TASK_DELIVERABLE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            ' The budget cost and work at indexes 283 and 284 are the current values. The baseline
            ' budget families sit at indexes 181 to 202.
            If (TASK_BUDGET_COST.HasValue = True) Then
                ' TASK_BUDGET_COST at 283 is written independently of TASK_COST at 35, and a
                ' budget below the cost is stored as passed.
                Me.Adapter.InsertCommand.Parameters(283).Value = CType(TASK_BUDGET_COST.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(283).Value = Global.System.DBNull.Value
            End If
            If (TASK_BUDGET_WORK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(284).Value = CType(TASK_BUDGET_WORK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            ' TASK_PRIORITY is Short at index 285, and no range check is made before it is
            ' written.
            If (TASK_PRIORITY.HasValue = True) Then
                ' TASK_PRIORITY at 285 is Short, so values beyond -32768 to 32767 cannot be passed
                ' at all. Within that range, any number is written.
                Me.Adapter.InsertCommand.Parameters(285).Value = CType(TASK_PRIORITY.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(285).Value = Global.System.DBNull.Value
            End If
            ' The earned-value figures at indexes 286 to 295 are Decimal and are stored exactly as
            ' passed. Nothing here derives one from another. For example, if BCWP is 120 and ACWP
            ' is 100, the CV written is still whatever the caller passed, not 20. Because no
            ' division takes place here, a zero BCWS or ACWP cannot cause an error in this method.
            ' A caller that changes one of these inputs must also pass matching dependent values.
            If (TASK_ACWP.HasValue = True) Then
                ' TASK_ACWP at 286 begins the run of ten Decimal values that ends with TASK_SV at
                ' 295. Each is tested and written separately, so any of them can be NULL while the
                ' others hold values.
                Me.Adapter.InsertCommand.Parameters(286).Value = CType(TASK_ACWP.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (TASK_BCWP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(287).Value = CType(TASK_BCWP.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (TASK_BCWS.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(288).Value = CType(TASK_BCWS.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (TASK_SPI.HasValue = True) Then
                ' TASK_SPI at 289 is a Decimal, so fractional values keep their digits here. Zero
                ' and negative values are written as given.
                Me.Adapter.InsertCommand.Parameters(289).Value = CType(TASK_SPI.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (TASK_TCPI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(290).Value = CType(TASK_TCPI.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (TASK_VAC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(291).Value = CType(TASK_VAC.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(291).Value = Global.System.DBNull.Value
            End If
            ' TASK_EAC at 292 is stored as passed, independent of TASK_COST and TASK_BASE_COST. No
            ' derived value replaces a missing one, which becomes NULL.
            If (TASK_EAC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(292).Value = CType(TASK_EAC.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (TASK_CV.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(293).Value = CType(TASK_CV.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(293).Value = Global.System.DBNull.Value
            End If
            If (TASK_CPI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(294).Value = CType(TASK_CPI.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (TASK_SV.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(295).Value = CType(TASK_SV.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(295).Value = Global.System.DBNull.Value
            End If
            ' The early and late dates at indexes 296 to 299 are passed unchanged. No ordering
            ' between start and finish, or between early and late, is enforced here.
            If (TASK_EARLY_START.HasValue = True) Then
                ' TASK_EARLY_START at 296 is not compared with TASK_START_DATE at index 6. Both
                ' are written from their own arguments.
                Me.Adapter.InsertCommand.Parameters(296).Value = CType(TASK_EARLY_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (TASK_EARLY_FINISH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(297).Value = CType(TASK_EARLY_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(297).Value = Global.System.DBNull.Value
            End If
            If (TASK_LATE_START.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(298).Value = CType(TASK_LATE_START.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (TASK_LATE_FINISH.HasValue = True) Then
                ' TASK_LATE_FINISH at 299 is the last date in the command. It is not checked
                ' against TASK_DEADLINE at 257.
                Me.Adapter.InsertCommand.Parameters(299).Value = CType(TASK_LATE_FINISH.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(299).Value = Global.System.DBNull.Value
            End If
            ' TASK_LEVELING_DELAY is Decimal at index 300, and a negative value is passed as
            ' given.
            If (TASK_LEVELING_DELAY.HasValue = True) Then
                ' A zero leveling delay is written as 0, while Nothing writes NULL, so the two
                ' cases stay distinct at index 300.
                Me.Adapter.InsertCommand.Parameters(300).Value = CType(TASK_LEVELING_DELAY.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            ' The three hyperlink strings at indexes 301 to 303 are stored without any format
            ' check. Each one that is Nothing becomes NULL independently of the others.
            If (TASK_HYPERLINK Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(301).Value = Global.System.DBNull.Value
            Else
                ' TASK_HYPERLINK at 301 is written as text. Its content is not opened, resolved or
                ' parsed.
                Me.Adapter.InsertCommand.Parameters(301).Value = CType(TASK_HYPERLINK, String)
            End If
            If (TASK_HYPERLINK_ADDRESS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(302).Value = Global.System.DBNull.Value
            Else
                ' TASK_HYPERLINK_ADDRESS at 302 can be filled while TASK_HYPERLINK at 301 is NULL.
                ' Each string is tested for Nothing on its own.
                Me.Adapter.InsertCommand.Parameters(302).Value = CType(TASK_HYPERLINK_ADDRESS, String)
            End If
            If (TASK_HYPERLINK_SUBADDRESS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(303).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(303).Value = CType(TASK_HYPERLINK_SUBADDRESS, String)
            End If
            ' The two slack values are Decimal and are stored as given. Index 305 is the last one
            ' used, so the insert command needs at least 306 parameters, indexes 0 to 305. If the
            ' collection is shorter, the first missing index throws while values are still being
            ' assigned, before the connection is touched.
            If (TASK_TOTAL_SLACK.HasValue = True) Then
                ' TASK_TOTAL_SLACK at 304 may be negative or zero. Both are written as given, and
                ' only Nothing gives NULL.
                Me.Adapter.InsertCommand.Parameters(304).Value = CType(TASK_TOTAL_SLACK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            ' TASK_FREE_SLACK is not compared with TASK_TOTAL_SLACK here. Any pair of values,
            ' including one missing and one present, is written as passed.
            If (TASK_FREE_SLACK.HasValue = True) Then
                ' This is the final parameter assignment. After it, every index from 0 to 305
                ' holds a value from this call, so no value left by an earlier call can reach the
                ' insert.
                Me.Adapter.InsertCommand.Parameters(305).Value = CType(TASK_FREE_SLACK.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(305).Value = Global.System.DBNull.Value
            End If
            ' The state is read before anything opens the connection because the Finally block
            ' relies on it to decide whether this call owns the connection. If the caller opened
            ' the connection first, for example to run several inserts inside one transaction, the
            ' state is Open here and the connection stays open afterwards. If this line ran after
            ' the Open call, it would always record Open, and this method would never close a
            ' connection it had opened itself.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the test masks out the Open bit instead
            ' of comparing for equality. A connection that reports Open together with another bit
            ' still counts as open and is not opened again. Calling Open on a connection that is
            ' already open raises InvalidOperationException.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' If Open throws, the exception leaves the method before the Try block. No Close
                ' is attempted and nothing reaches the database. Every parameter value above has
                ' already been written to the command by then and stays there.
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            ' The Try block starts only after the connection is confirmed open. The Finally block
            ' therefore never runs for a failed Open, and it sees the state that was captured
            ' before Open.
            Try
                ' The command runs once per call, and its row count is returned unchanged. A
                ' statement that fails raises an exception from this call instead of returning a
                ' value, and the Finally block still runs before that exception reaches the
                ' caller.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                ' The count is stored in a local before Return, and the Finally block runs after
                ' that value is fixed, so closing the connection cannot change what the caller
                ' receives. For example, with a Closed connection on entry: open, run, store the
                ' count, close in Finally, then return the stored count.
                Return returnValue
            Finally
                ' The connection is closed only if it was exactly Closed on entry. Any other
                ' starting state, including a connection the caller opened, is left as found. The
                ' Finally block runs after a normal return and also when ExecuteNonQuery throws,
                ' so a failed insert does not leave open a connection that this method opened.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Close runs inside Finally, so if Close itself throws, that exception
                    ' replaces any exception from ExecuteNonQuery, and the caller sees the Close
                    ' failure. This test compares the captured state for equality with Closed,
                    ' while the earlier test only masked the Open bit. An entry state that lacks
                    ' the Open bit but is not exactly Closed leads to Open above and no Close
                    ' here.
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function
#End Region

    End Class

End Namespace
