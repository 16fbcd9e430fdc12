Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_ACT_COSTNull()
            Me(Me.tableTask.TASK_ACT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_ACT_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_ACT_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_ACT_OVT_COSTNull()
            Me(Me.tableTask.TASK_ACT_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_REM_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_REM_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_REM_COSTNull()
            Me(Me.tableTask.TASK_REM_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_REM_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_REM_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_REM_OVT_COSTNull()
            Me(Me.tableTask.TASK_REM_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_PHY_PCT_COMPNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_PHY_PCT_COMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_PHY_PCT_COMPNull()
            Me(Me.tableTask.TASK_PHY_PCT_COMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_EVMETHODNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_EVMETHODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_EVMETHODNull()
            Me(Me.tableTask.TASK_EVMETHODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_OUTLINE_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_OUTLINE_LEVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_OUTLINE_LEVELNull()
            Me(Me.tableTask.TASK_OUTLINE_LEVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_OUTLINE_NUMNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_OUTLINE_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_OUTLINE_NUMNull()
            Me(Me.tableTask.TASK_OUTLINE_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_CAL_UIDNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_CAL_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_CAL_UIDNull()
            Me(Me.tableTask.TASK_CAL_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_START_DATENull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_START_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_START_DATENull()
            Me(Me.tableTask.TASK_START_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_START_VARNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_START_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_START_VARNull()
            Me(Me.tableTask.TASK_START_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_FINISH_DATENull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_FINISH_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_FINISH_DATENull()
            Me(Me.tableTask.TASK_FINISH_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_FINISH_VARNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_FINISH_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_FINISH_VARNull()
            Me(Me.tableTask.TASK_FINISH_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_RESUME_DATENull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_RESUME_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_RESUME_DATENull()
            Me(Me.tableTask.TASK_RESUME_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_STOP_DATENull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_STOP_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_STOP_DATENull()
            Me(Me.tableTask.TASK_STOP_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_PRELEVELED_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_PRELEVELED_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_PRELEVELED_STARTNull()
            Me(Me.tableTask.TASK_PRELEVELED_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_PRELEVELED_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_PRELEVELED_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_PRELEVELED_FINISHNull()
            Me(Me.tableTask.TASK_PRELEVELED_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_EARLY_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_EARLY_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_EARLY_STARTNull()
            Me(Me.tableTask.TASK_EARLY_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_EARLY_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_EARLY_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_EARLY_FINISHNull()
            Me(Me.tableTask.TASK_EARLY_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_LATE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_LATE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_LATE_STARTNull()
            Me(Me.tableTask.TASK_LATE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_LATE_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_LATE_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_LATE_FINISHNull()
            Me(Me.tableTask.TASK_LATE_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB_STARTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TB_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB_STARTNull()
            Me(Me.tableTask.TB_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB_FINISHNull() As Boolean
            Return Me.IsNull(Me.tableTask.TB_FINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB_FINISHNull()
            Me(Me.tableTask.TB_FINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TB_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB_COSTNull()
            Me(Me.tableTask.TB_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTask.TB_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB_WORKNull()
            Me(Me.tableTask.TB_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB_DURNull() As Boolean
            Return Me.IsNull(Me.tableTask.TB_DURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB_DURNull()
            Me(Me.tableTask.TB_DURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB_DUR_FMTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TB_DUR_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB_DUR_FMTNull()
            Me(Me.tableTask.TB_DUR_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_BCWSNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_BCWSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_BCWSNull()
            Me(Me.tableTask.TASK_BCWSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_BCWPNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_BCWPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_BCWPNull()
            Me(Me.tableTask.TASK_BCWPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_ACWPNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_ACWPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_ACWPNull()
            Me(Me.tableTask.TASK_ACWPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_FREE_SLACKNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_FREE_SLACKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_FREE_SLACKNull()
            Me(Me.tableTask.TASK_FREE_SLACKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_TOTAL_SLACKNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_TOTAL_SLACKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_TOTAL_SLACKNull()
            Me(Me.tableTask.TASK_TOTAL_SLACKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_HAS_LINKED_FIELDSNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_HAS_LINKED_FIELDSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_HAS_LINKED_FIELDSNull()
            Me(Me.tableTask.TASK_HAS_LINKED_FIELDSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_WBSNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_WBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_WBSNull()
            Me(Me.tableTask.TASK_WBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddPositionNull() As Boolean
            Return Me.IsNull(Me.tableTask.AddPositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddPositionNull()
            Me(Me.tableTask.AddPositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddAfterTaskUIDNull() As Boolean
            Return Me.IsNull(Me.tableTask.AddAfterTaskUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddAfterTaskUIDNull()
            Me(Me.tableTask.AddAfterTaskUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurationTypeNull() As Boolean
            Return Me.IsNull(Me.tableTask.DurationTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurationTypeNull()
            Me(Me.tableTask.DurationTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWOBJ_DOC_REF_CNTNull() As Boolean
            Return Me.IsNull(Me.tableTask.WOBJ_DOC_REF_CNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWOBJ_DOC_REF_CNTNull()
            Me(Me.tableTask.WOBJ_DOC_REF_CNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWOBJ_ISSUE_REF_CNTNull() As Boolean
            Return Me.IsNull(Me.tableTask.WOBJ_ISSUE_REF_CNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWOBJ_ISSUE_REF_CNTNull()
            Me(Me.tableTask.WOBJ_ISSUE_REF_CNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWOBJ_RISK_REF_CNTNull() As Boolean
            Return Me.IsNull(Me.tableTask.WOBJ_RISK_REF_CNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWOBJ_RISK_REF_CNTNull()
            Me(Me.tableTask.WOBJ_RISK_REF_CNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWOBJ_OTHER_REF_CNTNull() As Boolean
            Return Me.IsNull(Me.tableTask.WOBJ_OTHER_REF_CNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWOBJ_OTHER_REF_CNTNull()
            Me(Me.tableTask.WOBJ_OTHER_REF_CNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableTask.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableTask.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOD_DATENull() As Boolean
            Return Me.IsNull(Me.tableTask.MOD_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOD_DATENull()
            Me(Me.tableTask.MOD_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTask.PROJ_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_NAMENull()
            Me(Me.tableTask.PROJ_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_TYPENull() As Boolean
            Return Me.IsNull(Me.tableTask.PROJ_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_TYPENull()
            Me(Me.tableTask.PROJ_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_DIGITSNull() As Boolean
            Return Me.IsNull(Me.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_DIGITSNull()
            Me(Me.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_POSITIONNull() As Boolean
            Return Me.IsNull(Me.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_POSITIONNull()
            Me(Me.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_OPT_CURRENCY_SYMBOLNull() As Boolean
            Return Me.IsNull(Me.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_OPT_CURRENCY_SYMBOLNull()
            Me(Me.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_EXT_PROJ_UIDNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_EXT_PROJ_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_EXT_PROJ_UIDNull()
            Me(Me.tableTask.TASK_EXT_PROJ_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_BUDGET_COSTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_BUDGET_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_BUDGET_COSTNull()
            Me(Me.tableTask.TASK_BUDGET_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_IS_NULLNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_IS_NULLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_IS_NULLNull()
            Me(Me.tableTask.TASK_IS_NULLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_BUDGET_WORKNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_BUDGET_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_BUDGET_WORKNull()
            Me(Me.tableTask.TASK_BUDGET_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_CONTACTNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_CONTACTNull()
            Me(Me.tableTask.TASK_CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_COST_VARNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_COST_VARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_COST_VARNull()
            Me(Me.tableTask.TASK_COST_VARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_CPINull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_CPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_CPINull()
            Me(Me.tableTask.TASK_CPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_CVNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_CVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_CVNull()
            Me(Me.tableTask.TASK_CVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaskCVPNull() As Boolean
            Return Me.IsNull(Me.tableTask.TaskCVPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaskCVPNull()
            Me(Me.tableTask.TaskCVPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_START_SLACKNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_START_SLACKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_START_SLACKNull()
            Me(Me.tableTask.TASK_START_SLACKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_FINISH_SLACKNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_FINISH_SLACKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_FINISH_SLACKNull()
            Me(Me.tableTask.TASK_FINISH_SLACKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_HYPERLINK_FRIENDLY_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_HYPERLINK_FRIENDLY_NAMENull()
            Me(Me.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_HYPERLINK_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_HYPERLINK_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_HYPERLINK_ADDRESSNull()
            Me(Me.tableTask.TASK_HYPERLINK_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_HYPERLINK_SUB_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_HYPERLINK_SUB_ADDRESSNull()
            Me(Me.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_IS_ROLLED_UPNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_IS_ROLLED_UPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_IS_ROLLED_UPNull()
            Me(Me.tableTask.TASK_IS_ROLLED_UPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_NOTESNull()
            Me(Me.tableTask.TASK_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_SPINull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_SPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_SPINull()
            Me(Me.tableTask.TASK_SPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_SVNull() As Boolean
            Return Me.IsNull(Me.tableTask.TASK_SVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_SVNull()
            Me(Me.tableTask.TASK_SVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaskSVPNull() As Boolean
            Return Me.IsNull(Me.tableTask.TaskSVPColumn)
        End Function
        
    End Class
    
End Class
End Namespace
