Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class DALREBEXLoc_strings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ConstructionProject.DALREBEXLoc_strings", GetType(DALREBEXLoc_strings).Assembly)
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
        
        Friend Shared ReadOnly Property ActFV() As String
            Get
                Return ResourceManager.GetString("ActFV", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_AddSubContRes() As String
            Get
                Return ResourceManager.GetString("cm_AddSubContRes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_PAY_Subcontr() As String
            Get
                Return ResourceManager.GetString("cm_PAY_Subcontr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_PAY_TaskName() As String
            Get
                Return ResourceManager.GetString("cm_PAY_TaskName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_PROC_ChooseRes() As String
            Get
                Return ResourceManager.GetString("cm_PROC_ChooseRes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_PROC_Subcontr() As String
            Get
                Return ResourceManager.GetString("cm_PROC_Subcontr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_PROC_ttItem1() As String
            Get
                Return ResourceManager.GetString("cm_PROC_ttItem1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_PROC_ttResToProc() As String
            Get
                Return ResourceManager.GetString("cm_PROC_ttResToProc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_PROC_ttSubcotr() As String
            Get
                Return ResourceManager.GetString("cm_PROC_ttSubcotr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SelResCentre() As String
            Get
                Return ResourceManager.GetString("cm_SelResCentre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_EntRes_1() As String
            Get
                Return ResourceManager.GetString("cm_SMR_EntRes_1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_EntRes_2() As String
            Get
                Return ResourceManager.GetString("cm_SMR_EntRes_2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_EntRes_cr() As String
            Get
                Return ResourceManager.GetString("cm_SMR_EntRes_cr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_ex() As String
            Get
                Return ResourceManager.GetString("cm_SMR_ex", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_FromResList() As String
            Get
                Return ResourceManager.GetString("cm_SMR_FromResList", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_Main() As String
            Get
                Return ResourceManager.GetString("cm_SMR_Main", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_Main_summ() As String
            Get
                Return ResourceManager.GetString("cm_SMR_Main_summ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_Meashure() As String
            Get
                Return ResourceManager.GetString("cm_SMR_Meashure", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_Subcontr_ch() As String
            Get
                Return ResourceManager.GetString("cm_SMR_Subcontr_ch", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_Subcontr_cr() As String
            Get
                Return ResourceManager.GetString("cm_SMR_Subcontr_cr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_Subcontr_ttChngSuppl() As String
            Get
                Return ResourceManager.GetString("cm_SMR_Subcontr_ttChngSuppl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_ttEntRes_cr() As String
            Get
                Return ResourceManager.GetString("cm_SMR_ttEntRes_cr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_ttMain() As String
            Get
                Return ResourceManager.GetString("cm_SMR_ttMain", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_ttSubcontr_cr() As String
            Get
                Return ResourceManager.GetString("cm_SMR_ttSubcontr_cr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_SMR_ttTaskName() As String
            Get
                Return ResourceManager.GetString("cm_SMR_ttTaskName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cm_ttEntChngSupplier() As String
            Get
                Return ResourceManager.GetString("cm_ttEntChngSupplier", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consumption() As String
            Get
                Return ResourceManager.GetString("Consumption", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Contractor() As String
            Get
                Return ResourceManager.GetString("Contractor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Contractor_sh() As String
            Get
                Return ResourceManager.GetString("Contractor_sh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CostIN() As String
            Get
                Return ResourceManager.GetString("CostIN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CostOUT() As String
            Get
                Return ResourceManager.GetString("CostOUT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Day_sh() As String
            Get
                Return ResourceManager.GetString("Day_sh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Description() As String
            Get
                Return ResourceManager.GetString("Description", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Err() As String
            Get
                Return ResourceManager.GetString("Err", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Finish() As String
            Get
                Return ResourceManager.GetString("Finish", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FSW_NewPj_Content() As String
            Get
                Return ResourceManager.GetString("FSW_NewPj_Content", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FSW_NewPj_DemoPjContent() As String
            Get
                Return ResourceManager.GetString("FSW_NewPj_DemoPjContent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FSW_NewPj_DemoPjHeader() As String
            Get
                Return ResourceManager.GetString("FSW_NewPj_DemoPjHeader", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FSW_NewPj_Header() As String
            Get
                Return ResourceManager.GetString("FSW_NewPj_Header", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FSW_Tittle() As String
            Get
                Return ResourceManager.GetString("FSW_Tittle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FV() As String
            Get
                Return ResourceManager.GetString("FV", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ItemCostIN() As String
            Get
                Return ResourceManager.GetString("ItemCostIN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ItemCostOUT() As String
            Get
                Return ResourceManager.GetString("ItemCostOUT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lag() As String
            Get
                Return ResourceManager.GetString("Lag", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML() As String
            Get
                Return ResourceManager.GetString("ML", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_days() As String
            Get
                Return ResourceManager.GetString("ML_days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_euro() As String
            Get
                Return ResourceManager.GetString("ML_euro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_hours() As String
            Get
                Return ResourceManager.GetString("ML_hours", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_items() As String
            Get
                Return ResourceManager.GetString("ML_items", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_kg() As String
            Get
                Return ResourceManager.GetString("ML_kg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_ld() As String
            Get
                Return ResourceManager.GetString("ML_ld", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_lh() As String
            Get
                Return ResourceManager.GetString("ML_lh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_m() As String
            Get
                Return ResourceManager.GetString("ML_m", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_m2() As String
            Get
                Return ResourceManager.GetString("ML_m2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_m3() As String
            Get
                Return ResourceManager.GetString("ML_m3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_md() As String
            Get
                Return ResourceManager.GetString("ML_md", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_mh() As String
            Get
                Return ResourceManager.GetString("ML_mh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_point() As String
            Get
                Return ResourceManager.GetString("ML_point", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_tonn() As String
            Get
                Return ResourceManager.GetString("ML_tonn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ML_usd() As String
            Get
                Return ResourceManager.GetString("ML_usd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NestedTask() As String
            Get
                Return ResourceManager.GetString("NestedTask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewPayTask() As String
            Get
                Return ResourceManager.GetString("NewPayTask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewProcTask() As String
            Get
                Return ResourceManager.GetString("NewProcTask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewSMRTask() As String
            Get
                Return ResourceManager.GetString("NewSMRTask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewSumSMRTask() As String
            Get
                Return ResourceManager.GetString("NewSumSMRTask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoReportFound() As String
            Get
                Return ResourceManager.GetString("NoReportFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotAssigned() As String
            Get
                Return ResourceManager.GetString("NotAssigned", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_AdvPay() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_AdvPay", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_Amount() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_Amount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_Date() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_Date", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_DoesntChangdToolTip() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_DoesntChangdToolTip", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_DoesntChange() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_DoesntChange", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_FromTo() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_FromTo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_PayTaskName() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_PayTaskName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_PercComplete() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_PercComplete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_Nested_PostPay() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_Nested_PostPay", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_ContractNumber() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_ContractNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Descr() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Descr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Header() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Header", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_HeaderToolTtip() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_HeaderToolTtip", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Monthly() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Monthly", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_No() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_No", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_PayForPeriod() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_PayForPeriod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Period_Current() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Period_Current", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Period_Future() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Period_Future", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Period_Last() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Period_Last", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Quaterly() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Quaterly", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PAY_GOP_SpreadMode_Weekly() As String
            Get
                Return ResourceManager.GetString("PAY_GOP_SpreadMode_Weekly", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Paym_RefrPlat() As String
            Get
                Return ResourceManager.GetString("Paym_RefrPlat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Paym_SetRowPlat() As String
            Get
                Return ResourceManager.GetString("Paym_SetRowPlat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Payment() As String
            Get
                Return ResourceManager.GetString("Payment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Performance() As String
            Get
                Return ResourceManager.GetString("Performance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_OC_10_ContractIN() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_OC_10_ContractIN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_OC_7_AltWBS() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_OC_7_AltWBS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_OC_8_SubContractor() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_OC_8_SubContractor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_OC_9_ContractOUT() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_OC_9_ContractOUT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_ShowProgress_BSclearing() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_ShowProgress_BSclearing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_ShowProgress_BSsaving() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_ShowProgress_BSsaving", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_ShowProgress_PreProcessing() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_ShowProgress_PreProcessing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_ShowProgress_ResProc() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_ShowProgress_ResProc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_ShowProgress_Start() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_ShowProgress_Start", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_ShowProgress_TaskProc() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_ShowProgress_TaskProc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DALREBEX_Main_ShowProgress_Totalization() As String
            Get
                Return ResourceManager.GetString("DALREBEX_Main_ShowProgress_Totalization", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PredPayment() As String
            Get
                Return ResourceManager.GetString("PredPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Procurement() As String
            Get
                Return ResourceManager.GetString("Procurement", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Productivity() As String
            Get
                Return ResourceManager.GetString("Productivity", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prorated() As String
            Get
                Return ResourceManager.GetString("Prorated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PS_Conractor() As String
            Get
                Return ResourceManager.GetString("PS_Conractor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PS_MTresource() As String
            Get
                Return ResourceManager.GetString("PS_MTresource", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PS_RBS_NoValue() As String
            Get
                Return ResourceManager.GetString("PS_RBS_NoValue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PS_RBS_NoValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("PS_RBS_NoValue_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PS_Role() As String
            Get
                Return ResourceManager.GetString("PS_Role", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ResIsProcured() As String
            Get
                Return ResourceManager.GetString("ResIsProcured", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ResMatLb_frm1() As String
            Get
                Return ResourceManager.GetString("ResMatLb_frm1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Resource_sh() As String
            Get
                Return ResourceManager.GetString("Resource_sh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Resources() As String
            Get
                Return ResourceManager.GetString("Resources", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SMR() As String
            Get
                Return ResourceManager.GetString("SMR", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SMRGreed_AssignMany() As String
            Get
                Return ResourceManager.GetString("SMRGreed_AssignMany", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SMRGreed_AssignMany_tt() As String
            Get
                Return ResourceManager.GetString("SMRGreed_AssignMany_tt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SMRGreed_NewML() As String
            Get
                Return ResourceManager.GetString("SMRGreed_NewML", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Start() As String
            Get
                Return ResourceManager.GetString("Start", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property t_SMR_Consumption_Nested() As String
            Get
                Return ResourceManager.GetString("t_SMR_Consumption_Nested", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property t_SMR_CostRateTableIN() As String
            Get
                Return ResourceManager.GetString("t_SMR_CostRateTableIN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property t_SMR_CostRateTableOUT() As String
            Get
                Return ResourceManager.GetString("t_SMR_CostRateTableOUT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property t_SMR_Prorated() As String
            Get
                Return ResourceManager.GetString("t_SMR_Prorated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property t_SMR_TaskPerformance_Nested() As String
            Get
                Return ResourceManager.GetString("t_SMR_TaskPerformance_Nested", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property t_SMR_Units_Nested() As String
            Get
                Return ResourceManager.GetString("t_SMR_Units_Nested", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TaskLinkPlat_idNotFound() As String
            Get
                Return ResourceManager.GetString("TaskLinkPlat_idNotFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TaskLinkPlat_idNotSumm() As String
            Get
                Return ResourceManager.GetString("TaskLinkPlat_idNotSumm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TaskLinkPlat_selNotSumm() As String
            Get
                Return ResourceManager.GetString("TaskLinkPlat_selNotSumm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost10() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost2() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost3() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost4() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost5() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost7() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost8() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Cost9() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Cost9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag14() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag15() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag16() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag17() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag17_Res() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag17_Res", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag18() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag18", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag19() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag19", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Flag20() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Flag20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number10() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number11() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number14() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number15() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number16() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number17() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number20() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number8() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Number9() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Number9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Text22() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Text22", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Text23() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Text23", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Text24() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Text24", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Text25() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Text25", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Text28() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Text28", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Text29() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Text29", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_CF_Text30() As String
            Get
                Return ResourceManager.GetString("tmpl_CF_Text30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_RealProjectTemplate() As String
            Get
                Return ResourceManager.GetString("tmpl_RealProjectTemplate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_AllTasks() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_AllTasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_CON_PRC_PAY_tasks() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_CON_PRC_PAY_tasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_CON_PRC_tasks() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_CON_PRC_tasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_CON_tasks() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_CON_tasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_EntryRes() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_EntryRes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_EntryTask() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_EntryTask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_PAY_tasks() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_PAY_tasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_PRC_tasks() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_PRC_tasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_ResUsage() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_ResUsage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_TBF_TaskUsage() As String
            Get
                Return ResourceManager.GetString("tmpl_TBF_TaskUsage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_VIEW_MainGantt() As String
            Get
                Return ResourceManager.GetString("tmpl_VIEW_MainGantt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_VIEW_ResSheet() As String
            Get
                Return ResourceManager.GetString("tmpl_VIEW_ResSheet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_VIEW_ResTasks() As String
            Get
                Return ResourceManager.GetString("tmpl_VIEW_ResTasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tmpl_VIEW_TaskRes() As String
            Get
                Return ResourceManager.GetString("tmpl_VIEW_TaskRes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property undo_SmetaAddedTasks() As String
            Get
                Return ResourceManager.GetString("undo_SmetaAddedTasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property undo_SMRrefr() As String
            Get
                Return ResourceManager.GetString("undo_SMRrefr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Unit_sh() As String
            Get
                Return ResourceManager.GetString("Unit_sh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VAspread() As String
            Get
                Return ResourceManager.GetString("VAspread", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VAvalue_sh() As String
            Get
                Return ResourceManager.GetString("VAvalue_sh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WorkUnitsDays() As String
            Get
                Return ResourceManager.GetString("WorkUnitsDays", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WorkUnitsHours() As String
            Get
                Return ResourceManager.GetString("WorkUnitsHours", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
