Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class DALREBEXLoc_messages

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ConstructionProject.DALREBEXLoc_messages", GetType(DALREBEXLoc_messages).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property ActsClick_Cost() As String
            Get
                Return ResourceManager.GetString("ActsClick_Cost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsClick_FV() As String
            Get
                Return ResourceManager.GetString("ActsClick_FV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsIN_frm() As String
            Get
                Return ResourceManager.GetString("ActsIN_frm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsIN_frm_SubContr() As String
            Get
                Return ResourceManager.GetString("ActsIN_frm_SubContr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsINClick_Summ() As String
            Get
                Return ResourceManager.GetString("ActsINClick_Summ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsMngr_CellValid_ex() As String
            Get
                Return ResourceManager.GetString("ActsMngr_CellValid_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsMngr_CellValid_IN() As String
            Get
                Return ResourceManager.GetString("ActsMngr_CellValid_IN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsMngr_CellValid_OUT() As String
            Get
                Return ResourceManager.GetString("ActsMngr_CellValid_OUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsMngr_CellValid_sep() As String
            Get
                Return ResourceManager.GetString("ActsMngr_CellValid_sep", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsMngr_save_ex() As String
            Get
                Return ResourceManager.GetString("ActsMngr_save_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsMngr_save_ex_title() As String
            Get
                Return ResourceManager.GetString("ActsMngr_save_ex_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsMngr_UserDelete() As String
            Get
                Return ResourceManager.GetString("ActsMngr_UserDelete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsOUT_frm() As String
            Get
                Return ResourceManager.GetString("ActsOUT_frm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActsOUTClick_Summ() As String
            Get
                Return ResourceManager.GetString("ActsOUTClick_Summ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AfterEdit_DurationForSumTasks() As String
            Get
                Return ResourceManager.GetString("AfterEdit_DurationForSumTasks", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AfterEdit_ex() As String
            Get
                Return ResourceManager.GetString("AfterEdit_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AfterEdit_Finish() As String
            Get
                Return ResourceManager.GetString("AfterEdit_Finish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AfterEdit_Start() As String
            Get
                Return ResourceManager.GetString("AfterEdit_Start", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AfterEditSum_Start() As String
            Get
                Return ResourceManager.GetString("AfterEditSum_Start", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AfterEditSum_Subcon() As String
            Get
                Return ResourceManager.GetString("AfterEditSum_Subcon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CostOverFlow_msg() As String
            Get
                Return ResourceManager.GetString("CostOverFlow_msg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CostOverFlowRes_msg() As String
            Get
                Return ResourceManager.GetString("CostOverFlowRes_msg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPFormIsNotValid() As String
            Get
                Return ResourceManager.GetString("CPFormIsNotValid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreatLocRes_char() As String
            Get
                Return ResourceManager.GetString("CreatLocRes_char", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreatLocRes_ex() As String
            Get
                Return ResourceManager.GetString("CreatLocRes_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreatLocRes_ML() As String
            Get
                Return ResourceManager.GetString("CreatLocRes_ML", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreatLocRes_ML_title() As String
            Get
                Return ResourceManager.GetString("CreatLocRes_ML_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreatLocRes_name() As String
            Get
                Return ResourceManager.GetString("CreatLocRes_name", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreatLocRes_name_eqv() As String
            Get
                Return ResourceManager.GetString("CreatLocRes_name_eqv", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreatLocRes_name_title() As String
            Get
                Return ResourceManager.GetString("CreatLocRes_name_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FSW_Ex_FailedDemo() As String
            Get
                Return ResourceManager.GetString("FSW_Ex_FailedDemo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FSW_Ex_FailedNewPj() As String
            Get
                Return ResourceManager.GetString("FSW_Ex_FailedNewPj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FValueScale_ex() As String
            Get
                Return ResourceManager.GetString("FValueScale_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FValueScale_text1() As String
            Get
                Return ResourceManager.GetString("FValueScale_text1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FValueScale_text2() As String
            Get
                Return ResourceManager.GetString("FValueScale_text2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FValueScale_text3() As String
            Get
                Return ResourceManager.GetString("FValueScale_text3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FValueScale_undo() As String
            Get
                Return ResourceManager.GetString("FValueScale_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FVcouldNotBeZero() As String
            Get
                Return ResourceManager.GetString("FVcouldNotBeZero", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResMT() As String
            Get
                Return ResourceManager.GetString("GetResMT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResMT_ex() As String
            Get
                Return ResourceManager.GetString("GetResMT_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResMT_title() As String
            Get
                Return ResourceManager.GetString("GetResMT_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResSC() As String
            Get
                Return ResourceManager.GetString("GetResSC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResSC_Client() As String
            Get
                Return ResourceManager.GetString("GetResSC_Client", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResSC_ex() As String
            Get
                Return ResourceManager.GetString("GetResSC_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResSC_Role() As String
            Get
                Return ResourceManager.GetString("GetResSC_Role", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GetResSC_title() As String
            Get
                Return ResourceManager.GetString("GetResSC_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_BefResCh_msg1() As String
            Get
                Return ResourceManager.GetString("Handle_BefResCh_msg1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_BefResCh_msg2() As String
            Get
                Return ResourceManager.GetString("Handle_BefResCh_msg2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PjOpened_CurrencyCh() As String
            Get
                Return ResourceManager.GetString("Handle_PjOpened_CurrencyCh", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefAssgCh_msg1() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefAssgCh_msg1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefAssgCh_msg2() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefAssgCh_msg2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefAssgCh_msg3() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefAssgCh_msg3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefAssgChEnt_msg1() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefAssgChEnt_msg1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefAssgChEnt_msg2() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefAssgChEnt_msg2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefAssgChEnt_msg3() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefAssgChEnt_msg3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefResDel() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefResDel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefResDel_title() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefResDel_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefSave() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefSave", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefSave_title() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefSave_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefTaskCh_msg1() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefTaskCh_msg1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefTaskCh_msg2() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefTaskCh_msg2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefTaskCh_msg3() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefTaskCh_msg3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefTaskCh_notNew() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefTaskCh_notNew", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefTaskChsumm_msg1() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefTaskChsumm_msg1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjBefTaskChsumm_msg2() As String
            Get
                Return ResourceManager.GetString("Handle_PrjBefTaskChsumm_msg2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjCalc_msg1() As String
            Get
                Return ResourceManager.GetString("Handle_PrjCalc_msg1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjCalc_msg2() As String
            Get
                Return ResourceManager.GetString("Handle_PrjCalc_msg2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Handle_PrjOpened() As String
            Get
                Return ResourceManager.GetString("Handle_PrjOpened", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_ActedTask() As String
            Get
                Return ResourceManager.GetString("Main_ActedTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_ActedTask_title() As String
            Get
                Return ResourceManager.GetString("Main_ActedTask_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_ComplexTask() As String
            Get
                Return ResourceManager.GetString("Main_ComplexTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_ComplexTask_ex() As String
            Get
                Return ResourceManager.GetString("Main_ComplexTask_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_ComplexTask_title() As String
            Get
                Return ResourceManager.GetString("Main_ComplexTask_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_currency() As String
            Get
                Return ResourceManager.GetString("Main_currency", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_FactCalc() As String
            Get
                Return ResourceManager.GetString("Main_FactCalc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_FactCalc_ex() As String
            Get
                Return ResourceManager.GetString("Main_FactCalc_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_FactCalc_manual() As String
            Get
                Return ResourceManager.GetString("Main_FactCalc_manual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_SetResCost_ex() As String
            Get
                Return ResourceManager.GetString("Main_SetResCost_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_SetWorkUnits_label() As String
            Get
                Return ResourceManager.GetString("Main_SetWorkUnits_label", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_SetWorkUnits_text() As String
            Get
                Return ResourceManager.GetString("Main_SetWorkUnits_text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainFactCalc_BSsave_CriticalError() As String
            Get
                Return ResourceManager.GetString("MainFactCalc_BSsave_CriticalError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainFactCalc_BSsave_CriticalError_title() As String
            Get
                Return ResourceManager.GetString("MainFactCalc_BSsave_CriticalError_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_clr() As String
            Get
                Return ResourceManager.GetString("MainProgress_clr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_prep() As String
            Get
                Return ResourceManager.GetString("MainProgress_prep", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_pror() As String
            Get
                Return ResourceManager.GetString("MainProgress_pror", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_res() As String
            Get
                Return ResourceManager.GetString("MainProgress_res", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_srv() As String
            Get
                Return ResourceManager.GetString("MainProgress_srv", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_subprj() As String
            Get
                Return ResourceManager.GetString("MainProgress_subprj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_sumtask() As String
            Get
                Return ResourceManager.GetString("MainProgress_sumtask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MainProgress_task() As String
            Get
                Return ResourceManager.GetString("MainProgress_task", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NewPayTask() As String
            Get
                Return ResourceManager.GetString("NewPayTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NewTask() As String
            Get
                Return ResourceManager.GetString("NewTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoSet_TaskDate() As String
            Get
                Return ResourceManager.GetString("NoSet_TaskDate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotChange() As String
            Get
                Return ResourceManager.GetString("NotChange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat() As String
            Get
                Return ResourceManager.GetString("NotFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Consumption() As String
            Get
                Return ResourceManager.GetString("NotFormat_Consumption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Cost() As String
            Get
                Return ResourceManager.GetString("NotFormat_Cost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Cost_Acts() As String
            Get
                Return ResourceManager.GetString("NotFormat_Cost_Acts", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_CostOUT() As String
            Get
                Return ResourceManager.GetString("NotFormat_CostOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_CostRateTableIN() As String
            Get
                Return ResourceManager.GetString("NotFormat_CostRateTableIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_CostRateTableOUT() As String
            Get
                Return ResourceManager.GetString("NotFormat_CostRateTableOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Date_Acts() As String
            Get
                Return ResourceManager.GetString("NotFormat_Date_Acts", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Dur() As String
            Get
                Return ResourceManager.GetString("NotFormat_Dur", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_FV() As String
            Get
                Return ResourceManager.GetString("NotFormat_FV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_FV_Acts() As String
            Get
                Return ResourceManager.GetString("NotFormat_FV_Acts", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_ItemCost() As String
            Get
                Return ResourceManager.GetString("NotFormat_ItemCost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Paid() As String
            Get
                Return ResourceManager.GetString("NotFormat_Paid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Performance() As String
            Get
                Return ResourceManager.GetString("NotFormat_Performance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_Prorated() As String
            Get
                Return ResourceManager.GetString("NotFormat_Prorated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_VA() As String
            Get
                Return ResourceManager.GetString("NotFormat_VA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotFormat_VAabs() As String
            Get
                Return ResourceManager.GetString("NotFormat_VAabs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAY_GOPSpreadMode_Error() As String
            Get
                Return ResourceManager.GetString("PAY_GOPSpreadMode_Error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAY_GOPSpreadMode_NoTasks() As String
            Get
                Return ResourceManager.GetString("PAY_GOPSpreadMode_NoTasks", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAY_GOPSpreadMode_SelDay() As String
            Get
                Return ResourceManager.GetString("PAY_GOPSpreadMode_SelDay", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAY_grid_FailedToLoad() As String
            Get
                Return ResourceManager.GetString("PAY_grid_FailedToLoad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYAfterEdit_if() As String
            Get
                Return ResourceManager.GetString("PAYAfterEdit_if", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYButton2() As String
            Get
                Return ResourceManager.GetString("PAYButton2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYButton2_IB() As String
            Get
                Return ResourceManager.GetString("PAYButton2_IB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYButton2_IBTitle() As String
            Get
                Return ResourceManager.GetString("PAYButton2_IBTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYChangLag() As String
            Get
                Return ResourceManager.GetString("PAYChangLag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYChangPaid_Compl() As String
            Get
                Return ResourceManager.GetString("PAYChangPaid_Compl", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYChangPaid_INOUT() As String
            Get
                Return ResourceManager.GetString("PAYChangPaid_INOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYCorrectionEx() As String
            Get
                Return ResourceManager.GetString("PAYCorrectionEx", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYDropDown() As String
            Get
                Return ResourceManager.GetString("PAYDropDown", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYImpossible_title() As String
            Get
                Return ResourceManager.GetString("PAYImpossible_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYValPars_ifSubCon() As String
            Get
                Return ResourceManager.GetString("PAYValPars_ifSubCon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYValPars_ifSubConTitle() As String
            Get
                Return ResourceManager.GetString("PAYValPars_ifSubConTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYValPars_NotSubCon() As String
            Get
                Return ResourceManager.GetString("PAYValPars_NotSubCon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjServer_LT_access() As String
            Get
                Return ResourceManager.GetString("PjServer_LT_access", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjServer_LT_ex() As String
            Get
                Return ResourceManager.GetString("PjServer_LT_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjServer_LT_localValues() As String
            Get
                Return ResourceManager.GetString("PjServer_LT_localValues", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjServer_LT_wait() As String
            Get
                Return ResourceManager.GetString("PjServer_LT_wait", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PjServer_LT_wait_task() As String
            Get
                Return ResourceManager.GetString("PjServer_LT_wait_task", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DALREBEX_C_conversionNotPossible() As String
            Get
                Return ResourceManager.GetString("DALREBEX_C_conversionNotPossible", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCChngRes_ex() As String
            Get
                Return ResourceManager.GetString("PROCChngRes_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCChngRes_undo() As String
            Get
                Return ResourceManager.GetString("PROCChngRes_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCChngSupplier_ex() As String
            Get
                Return ResourceManager.GetString("PROCChngSupplier_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCChngSupplier_undo() As String
            Get
                Return ResourceManager.GetString("PROCChngSupplier_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcClick_Summ() As String
            Get
                Return ResourceManager.GetString("ProcClick_Summ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCFVChanged() As String
            Get
                Return ResourceManager.GetString("PROCFVChanged", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCFVChanged_ex() As String
            Get
                Return ResourceManager.GetString("PROCFVChanged_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCFVChanged_title() As String
            Get
                Return ResourceManager.GetString("PROCFVChanged_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_but4click_1() As String
            Get
                Return ResourceManager.GetString("ProcManager_but4click_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_but4click_2() As String
            Get
                Return ResourceManager.GetString("ProcManager_but4click_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_but4click_3() As String
            Get
                Return ResourceManager.GetString("ProcManager_but4click_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_but4click_3_title() As String
            Get
                Return ResourceManager.GetString("ProcManager_but4click_3_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_but4click_ex() As String
            Get
                Return ResourceManager.GetString("ProcManager_but4click_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_CellClick_ex() As String
            Get
                Return ResourceManager.GetString("ProcManager_CellClick_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_DelRow() As String
            Get
                Return ResourceManager.GetString("ProcManager_DelRow", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_DGridRefr_ex() As String
            Get
                Return ResourceManager.GetString("ProcManager_DGridRefr_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_DGridRefr_REF() As String
            Get
                Return ResourceManager.GetString("ProcManager_DGridRefr_REF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_ProjRefr_ex() As String
            Get
                Return ResourceManager.GetString("ProcManager_ProjRefr_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcManager_TaskListLoad() As String
            Get
                Return ResourceManager.GetString("ProcManager_TaskListLoad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcTaskFV() As String
            Get
                Return ResourceManager.GetString("ProcTaskFV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcTaskID() As String
            Get
                Return ResourceManager.GetString("ProcTaskID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProjectAddCON_functions() As String
            Get
                Return ResourceManager.GetString("ProjectAddCON_functions", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProratedActualsCalcError() As String
            Get
                Return ResourceManager.GetString("ProratedActualsCalcError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_ChooseRBS() As String
            Get
                Return ResourceManager.GetString("PS_ChooseRBS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_EnterContractName() As String
            Get
                Return ResourceManager.GetString("PS_EnterContractName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_FailedToCreateScon() As String
            Get
                Return ResourceManager.GetString("PS_FailedToCreateScon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_MT_created() As String
            Get
                Return ResourceManager.GetString("PS_MT_created", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_MTSuccessfullyCreated() As String
            Get
                Return ResourceManager.GetString("PS_MTSuccessfullyCreated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_RBS() As String
            Get
                Return ResourceManager.GetString("PS_RBS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_SconSuccessfullyCreated() As String
            Get
                Return ResourceManager.GetString("PS_SconSuccessfullyCreated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_Setting() As String
            Get
                Return ResourceManager.GetString("PS_Setting", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_Settings_NotEnoughPermissions() As String
            Get
                Return ResourceManager.GetString("PS_Settings_NotEnoughPermissions", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_Settings_noUser() As String
            Get
                Return ResourceManager.GetString("PS_Settings_noUser", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_SubCon_created() As String
            Get
                Return ResourceManager.GetString("PS_SubCon_created", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PS_SubcontractorExists() As String
            Get
                Return ResourceManager.GetString("PS_SubcontractorExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResProcTooManyRes() As String
            Get
                Return ResourceManager.GetString("ResProcTooManyRes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResProcTooManyRes_title() As String
            Get
                Return ResourceManager.GetString("ResProcTooManyRes_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RowRefresh2_cons() As String
            Get
                Return ResourceManager.GetString("RowRefresh2_cons", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RowRefresh2_perf() As String
            Get
                Return ResourceManager.GetString("RowRefresh2_perf", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SetMainTask() As String
            Get
                Return ResourceManager.GetString("SetMainTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SetMainTask_noth() As String
            Get
                Return ResourceManager.GetString("SetMainTask_noth", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SetMainTask_text() As String
            Get
                Return ResourceManager.GetString("SetMainTask_text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SetML() As String
            Get
                Return ResourceManager.GetString("SetML", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SetML_ex() As String
            Get
                Return ResourceManager.GetString("SetML_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SetWorkUnits() As String
            Get
                Return ResourceManager.GetString("SetWorkUnits", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SGridRefreshEx() As String
            Get
                Return ResourceManager.GetString("SGridRefreshEx", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_ActLoadedSuccessfully() As String
            Get
                Return ResourceManager.GetString("SMETA_ActLoadedSuccessfully", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_ActualsUpload() As String
            Get
                Return ResourceManager.GetString("SMETA_ActualsUpload", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_ActualsUploadedSuccessfully() As String
            Get
                Return ResourceManager.GetString("SMETA_ActualsUploadedSuccessfully", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_ActUploadFolderIsNotSelected() As String
            Get
                Return ResourceManager.GetString("SMETA_ActUploadFolderIsNotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_FailedReadXMLds() As String
            Get
                Return ResourceManager.GetString("SMETA_FailedReadXMLds", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_FIleIsNotAct() As String
            Get
                Return ResourceManager.GetString("SMETA_FIleIsNotAct", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_LaterActExists() As String
            Get
                Return ResourceManager.GetString("SMETA_LaterActExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_NoActRelatedSmetaFound() As String
            Get
                Return ResourceManager.GetString("SMETA_NoActRelatedSmetaFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_noSmetaFoundInProject() As String
            Get
                Return ResourceManager.GetString("SMETA_noSmetaFoundInProject", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_RollUp_FailedCreateSMR() As String
            Get
                Return ResourceManager.GetString("SMETA_RollUp_FailedCreateSMR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_RollUp_SumTaskDelete() As String
            Get
                Return ResourceManager.GetString("SMETA_RollUp_SumTaskDelete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_RollUp_TaskDelete() As String
            Get
                Return ResourceManager.GetString("SMETA_RollUp_TaskDelete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_RollUp_TaskDeleteHeader() As String
            Get
                Return ResourceManager.GetString("SMETA_RollUp_TaskDeleteHeader", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_SaveProjectPromt() As String
            Get
                Return ResourceManager.GetString("SMETA_SaveProjectPromt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMETA_SelectActualsUploadFolder() As String
            Get
                Return ResourceManager.GetString("SMETA_SelectActualsUploadFolder", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AfterEdit_CostIN() As String
            Get
                Return ResourceManager.GetString("SMR_AfterEdit_CostIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AfterEdit_PerfMat() As String
            Get
                Return ResourceManager.GetString("SMR_AfterEdit_PerfMat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AfterEdit_PerfWork() As String
            Get
                Return ResourceManager.GetString("SMR_AfterEdit_PerfWork", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AfterEdit_ResChng_title() As String
            Get
                Return ResourceManager.GetString("SMR_AfterEdit_ResChng_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AfterEdit_Unit() As String
            Get
                Return ResourceManager.GetString("SMR_AfterEdit_Unit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgDur() As String
            Get
                Return ResourceManager.GetString("SMR_AssgDur", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgDur_ex() As String
            Get
                Return ResourceManager.GetString("SMR_AssgDur_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgFV_msg1() As String
            Get
                Return ResourceManager.GetString("SMR_AssgFV_msg1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgFV_msg1_title() As String
            Get
                Return ResourceManager.GetString("SMR_AssgFV_msg1_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgFV_msg2() As String
            Get
                Return ResourceManager.GetString("SMR_AssgFV_msg2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgFV_msg3() As String
            Get
                Return ResourceManager.GetString("SMR_AssgFV_msg3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgFV_msg5() As String
            Get
                Return ResourceManager.GetString("SMR_AssgFV_msg5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_AssgSubcontr() As String
            Get
                Return ResourceManager.GetString("SMR_AssgSubcontr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_BeforeEdit_ex() As String
            Get
                Return ResourceManager.GetString("SMR_BeforeEdit_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ChngMeasure_ex() As String
            Get
                Return ResourceManager.GetString("SMR_ChngMeasure_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ChngMeasure_undo() As String
            Get
                Return ResourceManager.GetString("SMR_ChngMeasure_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ChngSuppl_ex() As String
            Get
                Return ResourceManager.GetString("SMR_ChngSuppl_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ChngSuppl_undo() As String
            Get
                Return ResourceManager.GetString("SMR_ChngSuppl_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_Cost_positive() As String
            Get
                Return ResourceManager.GetString("SMR_Cost_positive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_CostOUT() As String
            Get
                Return ResourceManager.GetString("SMR_CostOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_CostOUT_ex() As String
            Get
                Return ResourceManager.GetString("SMR_CostOUT_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_CostOUTCalc_ex() As String
            Get
                Return ResourceManager.GetString("SMR_CostOUTCalc_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_DataError() As String
            Get
                Return ResourceManager.GetString("SMR_DataError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_DataError_title() As String
            Get
                Return ResourceManager.GetString("SMR_DataError_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_DelRes() As String
            Get
                Return ResourceManager.GetString("SMR_DelRes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_DelRes_ex() As String
            Get
                Return ResourceManager.GetString("SMR_DelRes_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_DurChange() As String
            Get
                Return ResourceManager.GetString("SMR_DurChange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_EqualVA_ex() As String
            Get
                Return ResourceManager.GetString("SMR_EqualVA_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_EqualVA_label1() As String
            Get
                Return ResourceManager.GetString("SMR_EqualVA_label1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_EqualVA_label2() As String
            Get
                Return ResourceManager.GetString("SMR_EqualVA_label2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_EqualVA_undo() As String
            Get
                Return ResourceManager.GetString("SMR_EqualVA_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FormResList() As String
            Get
                Return ResourceManager.GetString("SMR_FormResList", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FormResList_ex() As String
            Get
                Return ResourceManager.GetString("SMR_FormResList_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FormResList_title() As String
            Get
                Return ResourceManager.GetString("SMR_FormResList_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueChange() As String
            Get
                Return ResourceManager.GetString("SMR_FValueChange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueChange_ex() As String
            Get
                Return ResourceManager.GetString("SMR_FValueChange_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueNestChng_ex() As String
            Get
                Return ResourceManager.GetString("SMR_FValueNestChng_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueNestChng_Mat() As String
            Get
                Return ResourceManager.GetString("SMR_FValueNestChng_Mat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueNestChng_Mat_ex() As String
            Get
                Return ResourceManager.GetString("SMR_FValueNestChng_Mat_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueNestChng_title() As String
            Get
                Return ResourceManager.GetString("SMR_FValueNestChng_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueNestChng_Work() As String
            Get
                Return ResourceManager.GetString("SMR_FValueNestChng_Work", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_FValueNestChng_Work_ex() As String
            Get
                Return ResourceManager.GetString("SMR_FValueNestChng_Work_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_grid_DelResWhileNormUsed() As String
            Get
                Return ResourceManager.GetString("SMR_grid_DelResWhileNormUsed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_grid_DelResWhileNormUsed_Ttitle() As String
            Get
                Return ResourceManager.GetString("SMR_grid_DelResWhileNormUsed_Ttitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_Grid_ResChngProhibited() As String
            Get
                Return ResourceManager.GetString("SMR_Grid_ResChngProhibited", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_Grid_ResChngProhibitedTitle() As String
            Get
                Return ResourceManager.GetString("SMR_Grid_ResChngProhibitedTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCost_positive() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCost_positive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostdetailed_ex() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostdetailed_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostdetailed_ex_title() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostdetailed_ex_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostIN() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostIN_ch1() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostIN_ch1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostIN_ch2() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostIN_ch2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostIN_ex() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostIN_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostINdetailed() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostINdetailed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostINdetailed_title() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostINdetailed_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostINRes_ex() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostINRes_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostOUT() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostOUT_ch1() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostOUT_ch1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostOUT_ch2() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostOUT_ch2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostOUT_ex() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostOUT_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostOUTdetailed() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostOUTdetailed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostOUTdetailed_title() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostOUTdetailed_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ItemCostOUTRes_ex() As String
            Get
                Return ResourceManager.GetString("SMR_ItemCostOUTRes_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_PerfChange() As String
            Get
                Return ResourceManager.GetString("SMR_PerfChange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ResProcure() As String
            Get
                Return ResourceManager.GetString("SMR_ResProcure", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ResProcure_title() As String
            Get
                Return ResourceManager.GetString("SMR_ResProcure_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_SetCmplxTask_undo() As String
            Get
                Return ResourceManager.GetString("SMR_SetCmplxTask_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_SetProcClick_ex() As String
            Get
                Return ResourceManager.GetString("SMR_SetProcClick_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_SetProcClick_frm() As String
            Get
                Return ResourceManager.GetString("SMR_SetProcClick_frm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_SetProcClick_ref() As String
            Get
                Return ResourceManager.GetString("SMR_SetProcClick_ref", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_SetProcClick_undo() As String
            Get
                Return ResourceManager.GetString("SMR_SetProcClick_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_SetSubcont_ex() As String
            Get
                Return ResourceManager.GetString("SMR_SetSubcont_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_SetSubcont_undo() As String
            Get
                Return ResourceManager.GetString("SMR_SetSubcont_undo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_Shown() As String
            Get
                Return ResourceManager.GetString("SMR_Shown", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_Shown_title() As String
            Get
                Return ResourceManager.GetString("SMR_Shown_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_ShowReport() As String
            Get
                Return ResourceManager.GetString("SMR_ShowReport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_VA_1() As String
            Get
                Return ResourceManager.GetString("SMR_VA_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_VA_100() As String
            Get
                Return ResourceManager.GetString("SMR_VA_100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_VA_2() As String
            Get
                Return ResourceManager.GetString("SMR_VA_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_VA_3() As String
            Get
                Return ResourceManager.GetString("SMR_VA_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMR_VA_ex() As String
            Get
                Return ResourceManager.GetString("SMR_VA_ex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_ConvertPj() As String
            Get
                Return ResourceManager.GetString("ThisAddin_ConvertPj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_ConvertPj_View() As String
            Get
                Return ResourceManager.GetString("ThisAddin_ConvertPj_View", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_Help() As String
            Get
                Return ResourceManager.GetString("ThisAddin_Help", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_Help_title() As String
            Get
                Return ResourceManager.GetString("ThisAddin_Help_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_PlatTask() As String
            Get
                Return ResourceManager.GetString("ThisAddin_PlatTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_ProcTask() As String
            Get
                Return ResourceManager.GetString("ThisAddin_ProcTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_PSSet_frm() As String
            Get
                Return ResourceManager.GetString("ThisAddin_PSSet_frm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ThisAddin_SMRTask() As String
            Get
                Return ResourceManager.GetString("ThisAddin_SMRTask", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TskListLoadEx() As String
            Get
                Return ResourceManager.GetString("TskListLoadEx", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TskListloadProcEx() As String
            Get
                Return ResourceManager.GetString("TskListloadProcEx", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserDelete_title() As String
            Get
                Return ResourceManager.GetString("UserDelete_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WrongML() As String
            Get
                Return ResourceManager.GetString("WrongML", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property wsUL_FreeRequest_Thanks() As String
            Get
                Return ResourceManager.GetString("wsUL_FreeRequest_Thanks", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
