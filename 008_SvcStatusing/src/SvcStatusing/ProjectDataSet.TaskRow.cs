namespace SvcStatusing {
    using System;
    
    
    public partial class ProjectDataSet : System.Data.DataSet {
        public partial class TaskRow : System.Data.DataRow {

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_OVERALLOCATED {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_OVERALLOCATEDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_IS_OVERALLOCATED\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_OVERALLOCATEDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_RECURRING {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_RECURRINGColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_IS_RECURRING\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_RECURRINGColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_RECURRING_SUMMARY {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_RECURRING_SUMMARYColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_IS_RECURRING_SUMMARY\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_RECURRING_SUMMARYColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_SUBPROJ {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_SUBPROJColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_IS_SUBPROJ\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_SUBPROJColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_READONLY_SUBPROJ {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_READONLY_SUBPROJColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_IS_READONLY_SUBPROJ\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_READONLY_SUBPROJColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_LOCKDOWN_BY_MANAGER {
                get {
                    return ((bool)(this[this.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn]));
                }
                set {
                    this[this.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_LEVELING_DELAY {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_LEVELING_DELAYColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_LEVELING_DELAY\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_DELAYColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TASK_LEVELING_DELAY_FMT {
                get {
                    try {
                        return ((short)(this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_LEVELING_DELAY_FMT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_LEVELING_CAN_SPLIT {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_LEVELING_CAN_SPLITColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_LEVELING_CAN_SPLIT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_CAN_SPLITColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_LEVELING_ADJUSTS_ASSN {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_LEVELING_ADJUSTS_ASSN\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_DUR_IS_EST {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_DUR_IS_ESTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_DUR_IS_EST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DUR_IS_ESTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_DUR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_DURColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_DUR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DURColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_DUR_FMT {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_DUR_FMTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_DUR_FMT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DUR_FMTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_DUR_VAR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_DUR_VARColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_DUR_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DUR_VARColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_EAC {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_EACColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_EAC\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_EACColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_VAC {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_VACColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_VAC\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_VACColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_ACT_DUR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_ACT_DURColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_ACT_DUR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_DURColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_REM_DUR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_REM_DURColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_REM_DUR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_DURColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TASK_CONSTRAINT_TYPE {
                get {
                    try {
                        return ((short)(this[this.tableTask.TASK_CONSTRAINT_TYPEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_CONSTRAINT_TYPE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CONSTRAINT_TYPEColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_CONSTRAINT_DATE {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableTask.TASK_CONSTRAINT_DATEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_CONSTRAINT_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CONSTRAINT_DATEColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_ACT_START {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableTask.TASK_ACT_STARTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_ACT_START\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_STARTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_ACT_FINISH {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableTask.TASK_ACT_FINISHColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_ACT_FINISH\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_FINISHColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PRIORITY {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_PRIORITYColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_PRIORITY\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PRIORITYColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PCT_COMP {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_PCT_COMPColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_PCT_COMP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PCT_COMPColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PCT_WORK_COMP {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_PCT_WORK_COMPColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_PCT_WORK_COMP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PCT_WORK_COMPColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_TYPEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_TYPE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_TYPEColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TASK_FIXED_COST_ACCRUAL {
                get {
                    try {
                        return ((short)(this[this.tableTask.TASK_FIXED_COST_ACCRUALColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_FIXED_COST_ACCRUAL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FIXED_COST_ACCRUALColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_DEADLINE {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableTask.TASK_DEADLINEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_DEADLINE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DEADLINEColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_WORKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_WORKColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_OVT_WORKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_OVT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OVT_WORKColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REG_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REG_WORKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_REG_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REG_WORKColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_WORKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_ACT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_WORKColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_OVT_WORKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_ACT_OVT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_OVT_WORKColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_WORKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_REM_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_WORKColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_OVT_WORKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_REM_OVT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_OVT_WORKColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_COSTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_OVT_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_OVT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OVT_COSTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_FIXED_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_FIXED_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_FIXED_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FIXED_COSTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_ACT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_COSTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_OVT_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_ACT_OVT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_OVT_COSTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_REM_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_COSTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_OVT_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_REM_OVT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_OVT_COSTColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PHY_PCT_COMP {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_PHY_PCT_COMPColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_PHY_PCT_COMP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PHY_PCT_COMPColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_EVMETHOD {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_EVMETHODColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_EVMETHOD\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_EVMETHODColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_OUTLINE_LEVEL {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_OUTLINE_LEVELColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_OUTLINE_LEVEL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OUTLINE_LEVELColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_OUTLINE_NUM {
                get {
                    try {
                        return ((string)(this[this.tableTask.TASK_OUTLINE_NUMColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_OUTLINE_NUM\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OUTLINE_NUMColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_CAL_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableTask.TASK_CAL_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_CAL_UID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CAL_UIDColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_START_DATE {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableTask.TASK_START_DATEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_START_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_START_DATEColumn] = value;
                }
            }
            
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_START_VAR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_START_VARColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'TASK_START_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_START_VARColumn] = value;
                }
            }
        }
    }
}
