namespace SvcStatusing {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.ComponentModel.ToolboxItem(true)]
    [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [System.Xml.Serialization.XmlRootAttribute("StatusingDataSet")]
    [System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class StatusingDataSet : System.Data.DataSet {
        /// <remarks/>
        [System.Serializable()]
        [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class TasksDataTable : System.Data.DataTable, System.Collections.IEnumerable {

            /// <remarks/>
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event TasksRowChangeEventHandler TasksRowDeleting {
                add {
                    this.tasksRowDeleting = ((TasksRowChangeEventHandler)(System.Delegate.Combine(this.tasksRowDeleting, value)));
                }
                remove {
                    this.tasksRowDeleting = ((TasksRowChangeEventHandler)(System.Delegate.Remove(this.tasksRowDeleting, value)));
                }
            }
            
            /// <remarks/>
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event TasksRowChangeEventHandler TasksRowDeleted {
                add {
                    this.tasksRowDeleted = ((TasksRowChangeEventHandler)(System.Delegate.Combine(this.tasksRowDeleted, value)));
                }
                remove {
                    this.tasksRowDeleted = ((TasksRowChangeEventHandler)(System.Delegate.Remove(this.tasksRowDeleted, value)));
                }
            }

            /// <remarks/>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddTasksRow(TasksRow row) {
                this.Rows.Add(row);
            }
            
            /// <remarks/>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TasksRow AddTasksRow(System.Guid TASK_CAL_UID, decimal TASK_WORK, decimal TASK_REG_WORK, decimal TASK_OVT_WORK, decimal TASK_REM_WORK, decimal TASK_REM_OVT_WORK, decimal TASK_ACT_WORK, decimal TASK_ACT_OVT_WORK, System.DateTime TASK_SCHED_START, System.DateTime TASK_SCHED_FINISH, System.DateTime TASK_STOP_DATE, System.DateTime TASK_RESUME_DATE, System.DateTime TASK_ACT_START, System.DateTime TASK_ACT_FINISH, System.DateTime TASK_CONSTRAINT_DATE, System.DateTime TASK_DEADLINE, int TASK_SCHED_DUR, int TASK_ACT_DUR, int TASK_REM_DUR, int TASK_LEVELING_DELAY, decimal TASK_COST, decimal TASK_OVT_COST, decimal TASK_REM_COST, decimal TASK_REM_OVT_COST, decimal TASK_ACT_COST, decimal TASK_ACT_OVT_COST, decimal TASK_BUDGET_WORK, decimal TASK_BUDGET_COST, short TASK_CONSTRAINT_TYPE, string TASK_NAME, decimal TASK_OPTINDX, bool TASK_IS_SUMMARY, short TASK_TYPE, bool TASK_IS_SUBPROJ, bool TASK_IS_MILESTONE, short TASK_SCHED_DUR_FMT, System.Guid TASK_PARENT_UID, short TASK_PCT_COMP, short TASK_PCT_WORK_COMP, short TASK_PHY_PCT_COMP, bool TASK_IS_ROLLUP_ASSN, bool TASK_COST_IS_VALID, decimal TASK_FIXED_COST, short TASK_FIXED_COST_ACCRUAL, byte[] TASK_RTF_NOTES, System.Guid TASK_PUBLISHED_UID, bool TASK_IS_MARKED, short TASK_OUTLINE_LEVEL, string TASK_OUTLINE_NUM, int TASK_ID, int TASK_WINPROJ_UNIQUE_ID, string TASK_WBS, int WOBJ_ISSUE_REF_CNT, int WOBJ_DOC_REF_CNT, int WOBJ_RISK_REF_CNT, int WOBJ_OTHER_REF_CNT, bool TASK_IGNORES_RES_CAL, int TASK_PRIORITY, bool TASK_IS_ROLLED_UP, bool TASK_IS_EFFORT_DRIVEN, bool TASK_IS_EXTERNAL, bool TASK_LEVELING_ADJUSTS_ASSN, bool TASK_IS_ACTIVE, bool TASK_IS_MANUAL, System.DateTime TASK_START_DATE, System.DateTime TASK_FINISH_DATE, int TASK_DUR, short TASK_DUR_FMT, string TASK_START_TXT, string TASK_FINISH_TXT, string TASK_DUR_TXT, string TASK_HIERARCHY, System.Guid TASK_UID, System.Guid PROJ_UID, decimal TB_BASE_COST, decimal TB_BASE_BUDGET_WORK, decimal TB_BASE_BUDGET_COST, int TB_BASE_DUR, System.DateTime TB_BASE_FINISH, System.DateTime TB_BASE_START, System.DateTime TB_BASE_COMMITMENT_FINISH, System.DateTime TB_BASE_COMMITMENT_START, decimal TB_BASE_WORK, System.Guid WSS_LISTITEM_UID) {
                TasksRow rowTasksRow = ((TasksRow)(this.NewRow()));
                object[] columnValuesArray = new object[] {
                        TASK_CAL_UID,
                        TASK_WORK,
                        TASK_REG_WORK,
                        TASK_OVT_WORK,
                        TASK_REM_WORK,
                        TASK_REM_OVT_WORK,
                        TASK_ACT_WORK,
                        TASK_ACT_OVT_WORK,
                        TASK_SCHED_START,
                        TASK_SCHED_FINISH,
                        TASK_STOP_DATE,
                        TASK_RESUME_DATE,
                        TASK_ACT_START,
                        TASK_ACT_FINISH,
                        TASK_CONSTRAINT_DATE,
                        TASK_DEADLINE,
                        TASK_SCHED_DUR,
                        TASK_ACT_DUR,
                        TASK_REM_DUR,
                        TASK_LEVELING_DELAY,
                        TASK_COST,
                        TASK_OVT_COST,
                        TASK_REM_COST,
                        TASK_REM_OVT_COST,
                        TASK_ACT_COST,
                        TASK_ACT_OVT_COST,
                        TASK_BUDGET_WORK,
                        TASK_BUDGET_COST,
                        TASK_CONSTRAINT_TYPE,
                        TASK_NAME,
                        TASK_OPTINDX,
                        TASK_IS_SUMMARY,
                        TASK_TYPE,
                        TASK_IS_SUBPROJ,
                        TASK_IS_MILESTONE,
                        TASK_SCHED_DUR_FMT,
                        TASK_PARENT_UID,
                        TASK_PCT_COMP,
                        TASK_PCT_WORK_COMP,
                        TASK_PHY_PCT_COMP,
                        TASK_IS_ROLLUP_ASSN,
                        TASK_COST_IS_VALID,
                        TASK_FIXED_COST,
                        TASK_FIXED_COST_ACCRUAL,
                        TASK_RTF_NOTES,
                        TASK_PUBLISHED_UID,
                        TASK_IS_MARKED,
                        TASK_OUTLINE_LEVEL,
                        TASK_OUTLINE_NUM,
                        TASK_ID,
                        TASK_WINPROJ_UNIQUE_ID,
                        TASK_WBS,
                        WOBJ_ISSUE_REF_CNT,
                        WOBJ_DOC_REF_CNT,
                        WOBJ_RISK_REF_CNT,
                        WOBJ_OTHER_REF_CNT,
                        TASK_IGNORES_RES_CAL,
                        TASK_PRIORITY,
                        TASK_IS_ROLLED_UP,
                        TASK_IS_EFFORT_DRIVEN,
                        TASK_IS_EXTERNAL,
                        TASK_LEVELING_ADJUSTS_ASSN,
                        TASK_IS_ACTIVE,
                        TASK_IS_MANUAL,
                        TASK_START_DATE,
                        TASK_FINISH_DATE,
                        TASK_DUR,
                        TASK_DUR_FMT,
                        TASK_START_TXT,
                        TASK_FINISH_TXT,
                        TASK_DUR_TXT,
                        TASK_HIERARCHY,
                        TASK_UID,
                        PROJ_UID,
                        TB_BASE_COST,
                        TB_BASE_BUDGET_WORK,
                        TB_BASE_BUDGET_COST,
                        TB_BASE_DUR,
                        TB_BASE_FINISH,
                        TB_BASE_START,
                        TB_BASE_COMMITMENT_FINISH,
                        TB_BASE_COMMITMENT_START,
                        TB_BASE_WORK,
                        WSS_LISTITEM_UID};
                rowTasksRow.ItemArray = columnValuesArray;
                this.Rows.Add(rowTasksRow);
                return rowTasksRow;
            }
            
            /// <remarks/>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TasksRow FindByPROJ_UIDTASK_UID(System.Guid PROJ_UID, System.Guid TASK_UID) {
                return ((TasksRow)(this.Rows.Find(new object[] {
                            PROJ_UID,
                            TASK_UID})));
            }
            
            /// <remarks/>
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }
            
            /// <remarks/>
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override System.Data.DataTable Clone() {
                TasksDataTable cln = ((TasksDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }
            
            /// <remarks/>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new TasksDataTable();
            }
            
            /// <remarks/>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnTASK_CAL_UID = base.Columns["TASK_CAL_UID"];
                this.columnTASK_WORK = base.Columns["TASK_WORK"];
                this.columnTASK_REG_WORK = base.Columns["TASK_REG_WORK"];
                this.columnTASK_OVT_WORK = base.Columns["TASK_OVT_WORK"];
                this.columnTASK_REM_WORK = base.Columns["TASK_REM_WORK"];
                this.columnTASK_REM_OVT_WORK = base.Columns["TASK_REM_OVT_WORK"];
                this.columnTASK_ACT_WORK = base.Columns["TASK_ACT_WORK"];
                this.columnTASK_ACT_OVT_WORK = base.Columns["TASK_ACT_OVT_WORK"];
                this.columnTASK_SCHED_START = base.Columns["TASK_SCHED_START"];
                this.columnTASK_SCHED_FINISH = base.Columns["TASK_SCHED_FINISH"];
                this.columnTASK_STOP_DATE = base.Columns["TASK_STOP_DATE"];
                this.columnTASK_RESUME_DATE = base.Columns["TASK_RESUME_DATE"];
                this.columnTASK_ACT_START = base.Columns["TASK_ACT_START"];
                this.columnTASK_ACT_FINISH = base.Columns["TASK_ACT_FINISH"];
                this.columnTASK_CONSTRAINT_DATE = base.Columns["TASK_CONSTRAINT_DATE"];
                this.columnTASK_DEADLINE = base.Columns["TASK_DEADLINE"];
                this.columnTASK_SCHED_DUR = base.Columns["TASK_SCHED_DUR"];
                this.columnTASK_ACT_DUR = base.Columns["TASK_ACT_DUR"];
                this.columnTASK_REM_DUR = base.Columns["TASK_REM_DUR"];
                this.columnTASK_LEVELING_DELAY = base.Columns["TASK_LEVELING_DELAY"];
                this.columnTASK_COST = base.Columns["TASK_COST"];
                this.columnTASK_OVT_COST = base.Columns["TASK_OVT_COST"];
                this.columnTASK_REM_COST = base.Columns["TASK_REM_COST"];
                this.columnTASK_REM_OVT_COST = base.Columns["TASK_REM_OVT_COST"];
                this.columnTASK_ACT_COST = base.Columns["TASK_ACT_COST"];
                this.columnTASK_ACT_OVT_COST = base.Columns["TASK_ACT_OVT_COST"];
                this.columnTASK_BUDGET_WORK = base.Columns["TASK_BUDGET_WORK"];
                this.columnTASK_BUDGET_COST = base.Columns["TASK_BUDGET_COST"];
                this.columnTASK_CONSTRAINT_TYPE = base.Columns["TASK_CONSTRAINT_TYPE"];
                this.columnTASK_NAME = base.Columns["TASK_NAME"];
                this.columnTASK_OPTINDX = base.Columns["TASK_OPTINDX"];
                this.columnTASK_IS_SUMMARY = base.Columns["TASK_IS_SUMMARY"];
                this.columnTASK_TYPE = base.Columns["TASK_TYPE"];
                this.columnTASK_IS_SUBPROJ = base.Columns["TASK_IS_SUBPROJ"];
                this.columnTASK_IS_MILESTONE = base.Columns["TASK_IS_MILESTONE"];
                this.columnTASK_SCHED_DUR_FMT = base.Columns["TASK_SCHED_DUR_FMT"];
                this.columnTASK_PARENT_UID = base.Columns["TASK_PARENT_UID"];
                this.columnTASK_PCT_COMP = base.Columns["TASK_PCT_COMP"];
                this.columnTASK_PCT_WORK_COMP = base.Columns["TASK_PCT_WORK_COMP"];
                this.columnTASK_PHY_PCT_COMP = base.Columns["TASK_PHY_PCT_COMP"];
                this.columnTASK_IS_ROLLUP_ASSN = base.Columns["TASK_IS_ROLLUP_ASSN"];
                this.columnTASK_COST_IS_VALID = base.Columns["TASK_COST_IS_VALID"];
                this.columnTASK_FIXED_COST = base.Columns["TASK_FIXED_COST"];
                this.columnTASK_FIXED_COST_ACCRUAL = base.Columns["TASK_FIXED_COST_ACCRUAL"];
                this.columnTASK_RTF_NOTES = base.Columns["TASK_RTF_NOTES"];
                this.columnTASK_PUBLISHED_UID = base.Columns["TASK_PUBLISHED_UID"];
                this.columnTASK_IS_MARKED = base.Columns["TASK_IS_MARKED"];
                this.columnTASK_OUTLINE_LEVEL = base.Columns["TASK_OUTLINE_LEVEL"];
                this.columnTASK_OUTLINE_NUM = base.Columns["TASK_OUTLINE_NUM"];
                this.columnTASK_ID = base.Columns["TASK_ID"];
                this.columnTASK_WINPROJ_UNIQUE_ID = base.Columns["TASK_WINPROJ_UNIQUE_ID"];
                this.columnTASK_WBS = base.Columns["TASK_WBS"];
                this.columnWOBJ_ISSUE_REF_CNT = base.Columns["WOBJ_ISSUE_REF_CNT"];
                this.columnWOBJ_DOC_REF_CNT = base.Columns["WOBJ_DOC_REF_CNT"];
                this.columnWOBJ_RISK_REF_CNT = base.Columns["WOBJ_RISK_REF_CNT"];
                this.columnWOBJ_OTHER_REF_CNT = base.Columns["WOBJ_OTHER_REF_CNT"];
                this.columnTASK_IGNORES_RES_CAL = base.Columns["TASK_IGNORES_RES_CAL"];
                this.columnTASK_PRIORITY = base.Columns["TASK_PRIORITY"];
                this.columnTASK_IS_ROLLED_UP = base.Columns["TASK_IS_ROLLED_UP"];
                this.columnTASK_IS_EFFORT_DRIVEN = base.Columns["TASK_IS_EFFORT_DRIVEN"];
                this.columnTASK_IS_EXTERNAL = base.Columns["TASK_IS_EXTERNAL"];
                this.columnTASK_LEVELING_ADJUSTS_ASSN = base.Columns["TASK_LEVELING_ADJUSTS_ASSN"];
                this.columnTASK_IS_ACTIVE = base.Columns["TASK_IS_ACTIVE"];
                this.columnTASK_IS_MANUAL = base.Columns["TASK_IS_MANUAL"];
                this.columnTASK_START_DATE = base.Columns["TASK_START_DATE"];
                this.columnTASK_FINISH_DATE = base.Columns["TASK_FINISH_DATE"];
                this.columnTASK_DUR = base.Columns["TASK_DUR"];
                this.columnTASK_DUR_FMT = base.Columns["TASK_DUR_FMT"];
                this.columnTASK_START_TXT = base.Columns["TASK_START_TXT"];
                this.columnTASK_FINISH_TXT = base.Columns["TASK_FINISH_TXT"];
                this.columnTASK_DUR_TXT = base.Columns["TASK_DUR_TXT"];
                this.columnTASK_HIERARCHY = base.Columns["TASK_HIERARCHY"];
                this.columnTASK_UID = base.Columns["TASK_UID"];
                this.columnPROJ_UID = base.Columns["PROJ_UID"];
                this.columnTB_BASE_COST = base.Columns["TB_BASE_COST"];
                this.columnTB_BASE_BUDGET_WORK = base.Columns["TB_BASE_BUDGET_WORK"];
                this.columnTB_BASE_BUDGET_COST = base.Columns["TB_BASE_BUDGET_COST"];
                this.columnTB_BASE_DUR = base.Columns["TB_BASE_DUR"];
                this.columnTB_BASE_FINISH = base.Columns["TB_BASE_FINISH"];
                this.columnTB_BASE_START = base.Columns["TB_BASE_START"];
                this.columnTB_BASE_COMMITMENT_FINISH = base.Columns["TB_BASE_COMMITMENT_FINISH"];
                this.columnTB_BASE_COMMITMENT_START = base.Columns["TB_BASE_COMMITMENT_START"];
                this.columnTB_BASE_WORK = base.Columns["TB_BASE_WORK"];
                this.columnWSS_LISTITEM_UID = base.Columns["WSS_LISTITEM_UID"];
            }
        }
    }
}
