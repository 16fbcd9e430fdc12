namespace SvcStatusing {
    
    
    public partial class ProjectDataSet : System.Data.DataSet {
        
        private ProjectDataTable tableProject;
        
        private TaskDataTable tableTask;
        
        private AssignmentDataTable tableAssignment;

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public ProjectDataSet() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ProjectDataTable Project {
            get {
                return this.tableProject;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public TaskDataTable Task {
            get {
                return this.tableTask;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AssignmentDataTable Assignment {
            get {
                return this.tableAssignment;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public override System.Data.DataSet Clone() {
            ProjectDataSet cln = ((ProjectDataSet)(base.Clone()));
            cln.InitVars();
            return cln;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        protected override void ReadXmlSerializable(System.Xml.XmlReader reader) {
            this.Clear();
            this.ReadXml(reader);
            this.InitVars();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        protected override System.Xml.Schema.XmlSchema GetSchemaSerializable() {
            System.IO.MemoryStream stream = new System.IO.MemoryStream();
            this.WriteXmlSchema(new System.Xml.XmlTextWriter(stream, null));
            stream.Position = 0;
            return System.Xml.Schema.XmlSchema.Read(new System.Xml.XmlTextReader(stream), null);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        internal void InitVars() {
            this.tableProject = ((ProjectDataTable)(base.Tables["Project"]));
            if ((this.tableProject != null)) {
                this.tableProject.InitVars();
            }
            this.tableTask = ((TaskDataTable)(base.Tables["Task"]));
            if ((this.tableTask != null)) {
                this.tableTask.InitVars();
            }
            this.tableAssignment = ((AssignmentDataTable)(base.Tables["Assignment"]));
            if ((this.tableAssignment != null)) {
                this.tableAssignment.InitVars();
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        private void InitClass() {
            this.DataSetName = "ProjectDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectDataSet/";
            this.EnforceConstraints = true;
            this.tableProject = new ProjectDataTable();
            base.Tables.Add(this.tableProject);
            this.tableTask = new TaskDataTable();
            base.Tables.Add(this.tableTask);
            this.tableAssignment = new AssignmentDataTable();
            base.Tables.Add(this.tableAssignment);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public static System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(System.Xml.Schema.XmlSchemaSet xs) {
            ProjectDataSet ds = new ProjectDataSet();
            System.Xml.Schema.XmlSchemaComplexType type = new System.Xml.Schema.XmlSchemaComplexType();
            System.Xml.Schema.XmlSchemaSequence sequence = new System.Xml.Schema.XmlSchemaSequence();
            System.Xml.Schema.XmlSchemaAny any = new System.Xml.Schema.XmlSchemaAny();
            any.Namespace = ds.Namespace;
            sequence.Items.Add(any);
            type.Particle = sequence;
            System.Xml.Schema.XmlSchema dsSchema = ds.GetSchemaSerializable();
            if (!xs.Contains(dsSchema.TargetNamespace)) {
                xs.Add(dsSchema);
            }
            return type;
        }
        
        public partial class ProjectDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnPROJ_UID;
            private System.Data.DataColumn columnPROJ_NAME;
            private System.Data.DataColumn columnPROJ_TYPE;
            private System.Data.DataColumn columnPROJ_PROP_AUTHOR;
            private System.Data.DataColumn columnCAL_UID;
            private System.Data.DataColumn columnCAL_NAME;
            private System.Data.DataColumn columnPROJ_PROP_CATEGORY;
            private System.Data.DataColumn columnPROJ_PROP_COMPANY;
            private System.Data.DataColumn columnPROJ_PROP_KEYWORDS;
            private System.Data.DataColumn columnPROJ_PROP_MANAGER;
            private System.Data.DataColumn columnPROJ_PROP_SUBJECT;
            private System.Data.DataColumn columnPROJ_PROP_TITLE;
            private System.Data.DataColumn columnPROJ_OPT_CALC_ACT_COSTS;
            private System.Data.DataColumn columnPROJ_OPT_CRITICAL_SLACK_LIMIT;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_CODE;
            private System.Data.DataColumn columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN;
            private System.Data.DataColumn columnPROJ_INFO_CURRENT_DATE;
            private System.Data.DataColumn columnPROJ_OPT_DEF_FINISH_TIME;
            private System.Data.DataColumn columnPROJ_OPT_DEF_FIX_COST_ACCRUAL;
            private System.Data.DataColumn columnPROJ_OPT_DEF_OVT_RATE;
            private System.Data.DataColumn columnPROJ_OPT_DEF_STD_RATE;
            private System.Data.DataColumn columnPROJ_OPT_DEF_START_TIME;
            private System.Data.DataColumn columnPROJ_OPT_DEF_TASK_TYPE;
            private System.Data.DataColumn columnWPROJ_TRACKING_METHOD;
            private System.Data.DataColumn columnPROJ_OPT_DUR_ENTRY_FMT;
            private System.Data.DataColumn columnPROJ_INFO_FINISH_DATE;
            private System.Data.DataColumn columnPROJ_OPT_HONOR_CONSTRAINTS;
            private System.Data.DataColumn columnPROJ_OPT_MULT_CRITICAL_PATHS;
            private System.Data.DataColumn columnPROJ_INFO_SCHED_FROM;
            private System.Data.DataColumn columnPROJ_OPT_SPLIT_IN_PROGRESS;
            private System.Data.DataColumn columnPROJ_OPT_SPREAD_ACT_COSTS;
            private System.Data.DataColumn columnPROJ_OPT_SPREAD_PCT_COMP;
            private System.Data.DataColumn columnPROJ_INFO_START_DATE;
            private System.Data.DataColumn columnPROJ_INFO_STATUS_DATE;
            private System.Data.DataColumn columnPROJ_OPT_TASK_UPDATES_RES;
            private System.Data.DataColumn columnPROJ_OPT_WORK_ENTRY_FMT;
            private System.Data.DataColumn columnPROJ_OPT_NEW_TASK_EST;
            private System.Data.DataColumn columnPROJ_PROTECTED_ACTUALS_SYNCH;
            private System.Data.DataColumn columnProjectOptionDefaultOvertimeRateFormat;
            private System.Data.DataColumn columnProjectOptionDefaultStandardRateFormat;
            private System.Data.DataColumn columnPROJ_OPT_FY_START_MONTH;
            private System.Data.DataColumn columnPROJ_OPT_FY_USE_START_YR;
            private System.Data.DataColumn columnPROJ_OPT_MINUTES_PER_DAY;
            private System.Data.DataColumn columnPROJ_OPT_MINUTES_PER_WEEK;
            private System.Data.DataColumn columnPROJ_OPT_DAYS_PER_MONTH;
            private System.Data.DataColumn columnPROJ_OPT_MOVE_ACTUAL_IF_LATER;
            private System.Data.DataColumn columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS;
            private System.Data.DataColumn columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER;
            private System.Data.DataColumn columnPROJ_OPT_MOVE_REMAINING_TO_STATUS;
            private System.Data.DataColumn columnPROJ_OPT_SHOW_EST_DUR;
            private System.Data.DataColumn columnPROJ_OPT_WEEK_START_DAY;
            private System.Data.DataColumn columnWPROJ_ISSUE_LIST_NAME;
            private System.Data.DataColumn columnWPROJ_RISK_LIST_NAME;
            private System.Data.DataColumn columnWPROJ_STS_SUBWEB_NAME;
            private System.Data.DataColumn columnWSTS_SERVER_UID;
            private System.Data.DataColumn columnProjectOwnerID;
            private System.Data.DataColumn columnPROJ_CHECKOUTBY;
            private System.Data.DataColumn columnPROJ_CHECKOUTDATE;
            private System.Data.DataColumn columnPROJ_SESSION_UID;
            private System.Data.DataColumn columnPROJ_SESSION_DESCRIPTION;
            private System.Data.DataColumn columnPROJ_STALE_FLAGS;
            private System.Data.DataColumn columnWPROJ_DESCRIPTION;
            private System.Data.DataColumn columnWPROJ_LAST_PUB;
            private System.Data.DataColumn columnPROJ_LAST_SAVED;
            private System.Data.DataColumn columnPROJ_SUMMARY_TASK_UID;
            private System.Data.DataColumn columnCREATED_DATE;
            private System.Data.DataColumn columnENTERPRISE_PROJECT_TYPE_UID;
            private System.Data.DataColumn columnENTERPRISE_PROJECT_TYPE_NAME;
            private System.Data.DataColumn columnWORKFLOW_INSTANCE_UID;
            private System.Data.DataColumn columnPHASE_UID;
            private System.Data.DataColumn columnPHASE_NAME;
            private System.Data.DataColumn columnSTAGE_UID;
            private System.Data.DataColumn columnSTAGE_NAME;
            private System.Data.DataColumn columnSKIP_TO_STAGE_UID;
            private System.Data.DataColumn columnOPTIMIZER_SOLUTION_UID;
            private System.Data.DataColumn columnPLANNER_SOLUTION_UID;
            private System.Data.DataColumn columnOPTIMIZER_DECISION;
            private System.Data.DataColumn columnPLANNER_DECISION;
            private System.Data.DataColumn columnPLANNER_START_DATE;
            private System.Data.DataColumn columnPLANNER_END_DATE;
            private System.Data.DataColumn columnOPTIMIZER_FORCE_ALIAS_LT_VALUE_UID;
            private System.Data.DataColumn columnPLANNER_FORCE_ALIAS_LT_VALUE_UID;
            private System.Data.DataColumn columnPROJ_NEW_TASKS_ARE_MANUAL;
            private System.Data.DataColumn columnPROJ_WINPROJ_VERSION_NUMBER;
            private System.Data.DataColumn columnIDEA_WEB_UID;
            private System.Data.DataColumn columnIDEA_LIST_UID;
            private System.Data.DataColumn columnIDEA_ITEM_ID;
            private System.Data.DataColumn columnPROJ_IS_TASK_LIST;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event ProjectRowChangeEventHandler ProjectRowChanging;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event ProjectRowChangeEventHandler ProjectRowChanged;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event ProjectRowChangeEventHandler ProjectRowDeleting;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event ProjectRowChangeEventHandler ProjectRowDeleted;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public ProjectDataTable() {
                this.TableName = "Project";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                ProjectDataTable cln = ((ProjectDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new ProjectDataTable();
            }
        }
        
        public partial class ProjectRow : System.Data.DataRow {

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal ProjectRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public delegate void ProjectRowChangeEventHandler(object sender, ProjectRowChangeEvent e);

        public class ProjectRowChangeEvent : System.EventArgs {
            
            private ProjectRow eventRow;
            
            private System.Data.DataRowAction eventAction;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public ProjectRowChangeEvent(ProjectRow row, System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public ProjectRow Row {
                get {
                    return this.eventRow;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        public partial class TaskDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnPROJ_UID;
            private System.Data.DataColumn columnTASK_UID;
            private System.Data.DataColumn columnTASK_PARENT_UID;
            private System.Data.DataColumn columnTASK_NAME;
            private System.Data.DataColumn columnTASK_ID;
            private System.Data.DataColumn columnTASK_IS_MILESTONE;
            private System.Data.DataColumn columnTASK_IS_SUMMARY;
            private System.Data.DataColumn columnTASK_IS_MARKED;
            private System.Data.DataColumn columnTASK_IGNORES_RES_CAL;
            private System.Data.DataColumn columnTASK_IS_EFFORT_DRIVEN;
            private System.Data.DataColumn columnTASK_IS_CRITICAL;
            private System.Data.DataColumn columnTASK_IS_EXTERNAL;
            private System.Data.DataColumn columnTASK_IS_FROM_FINISH_SUBPROJ;
            private System.Data.DataColumn columnTASK_IS_OVERALLOCATED;
            private System.Data.DataColumn columnTASK_IS_RECURRING;
            private System.Data.DataColumn columnTASK_IS_RECURRING_SUMMARY;
            private System.Data.DataColumn columnTASK_IS_SUBPROJ;
            private System.Data.DataColumn columnTASK_IS_READONLY_SUBPROJ;
            private System.Data.DataColumn columnTASK_LOCKDOWN_BY_MANAGER;
            private System.Data.DataColumn columnTASK_LEVELING_DELAY;
            private System.Data.DataColumn columnTASK_LEVELING_DELAY_FMT;
            private System.Data.DataColumn columnTASK_LEVELING_CAN_SPLIT;
            private System.Data.DataColumn columnTASK_LEVELING_ADJUSTS_ASSN;
            private System.Data.DataColumn columnTASK_DUR_IS_EST;
            private System.Data.DataColumn columnTASK_DUR;
            private System.Data.DataColumn columnTASK_DUR_FMT;
            private System.Data.DataColumn columnTASK_DUR_VAR;
            private System.Data.DataColumn columnTASK_EAC;
            private System.Data.DataColumn columnTASK_VAC;
            private System.Data.DataColumn columnTASK_ACT_DUR;
            private System.Data.DataColumn columnTASK_REM_DUR;
            private System.Data.DataColumn columnTASK_CONSTRAINT_TYPE;
            private System.Data.DataColumn columnTASK_CONSTRAINT_DATE;
            private System.Data.DataColumn columnTASK_ACT_START;
            private System.Data.DataColumn columnTASK_ACT_FINISH;
            private System.Data.DataColumn columnTASK_PRIORITY;
            private System.Data.DataColumn columnTASK_PCT_COMP;
            private System.Data.DataColumn columnTASK_PCT_WORK_COMP;
            private System.Data.DataColumn columnTASK_TYPE;
            private System.Data.DataColumn columnTASK_FIXED_COST_ACCRUAL;
            private System.Data.DataColumn columnTASK_DEADLINE;
            private System.Data.DataColumn columnTASK_WORK;
            private System.Data.DataColumn columnTASK_OVT_WORK;
            private System.Data.DataColumn columnTASK_REG_WORK;
            private System.Data.DataColumn columnTASK_ACT_WORK;
            private System.Data.DataColumn columnTASK_ACT_OVT_WORK;
            private System.Data.DataColumn columnTASK_REM_WORK;
            private System.Data.DataColumn columnTASK_REM_OVT_WORK;
            private System.Data.DataColumn columnTASK_COST;
            private System.Data.DataColumn columnTASK_OVT_COST;
            private System.Data.DataColumn columnTASK_FIXED_COST;
            private System.Data.DataColumn columnTASK_ACT_COST;
            private System.Data.DataColumn columnTASK_ACT_OVT_COST;
            private System.Data.DataColumn columnTASK_REM_COST;
            private System.Data.DataColumn columnTASK_REM_OVT_COST;
            private System.Data.DataColumn columnTASK_PHY_PCT_COMP;
            private System.Data.DataColumn columnTASK_EVMETHOD;
            private System.Data.DataColumn columnTASK_OUTLINE_LEVEL;
            private System.Data.DataColumn columnTASK_OUTLINE_NUM;
            private System.Data.DataColumn columnTASK_CAL_UID;
            private System.Data.DataColumn columnTASK_START_DATE;
            private System.Data.DataColumn columnTASK_START_VAR;
            private System.Data.DataColumn columnTASK_FINISH_DATE;
            private System.Data.DataColumn columnTASK_FINISH_VAR;
            private System.Data.DataColumn columnTASK_RESUME_DATE;
            private System.Data.DataColumn columnTASK_STOP_DATE;
            private System.Data.DataColumn columnTASK_PRELEVELED_START;
            private System.Data.DataColumn columnTASK_PRELEVELED_FINISH;
            private System.Data.DataColumn columnTASK_EARLY_START;
            private System.Data.DataColumn columnTASK_EARLY_FINISH;
            private System.Data.DataColumn columnTASK_LATE_START;
            private System.Data.DataColumn columnTASK_LATE_FINISH;
            private System.Data.DataColumn columnTB_START;
            private System.Data.DataColumn columnTB_FINISH;
            private System.Data.DataColumn columnTB_COST;
            private System.Data.DataColumn columnTB_WORK;
            private System.Data.DataColumn columnTB_DUR;
            private System.Data.DataColumn columnTB_DUR_FMT;
            private System.Data.DataColumn columnTASK_BCWS;
            private System.Data.DataColumn columnTASK_BCWP;
            private System.Data.DataColumn columnTASK_ACWP;
            private System.Data.DataColumn columnTASK_FREE_SLACK;
            private System.Data.DataColumn columnTASK_TOTAL_SLACK;
            private System.Data.DataColumn columnTASK_HAS_LINKED_FIELDS;
            private System.Data.DataColumn columnTASK_WBS;
            private System.Data.DataColumn columnAddPosition;
            private System.Data.DataColumn columnAddAfterTaskUID;
            private System.Data.DataColumn columnDurationType;
            private System.Data.DataColumn columnWOBJ_DOC_REF_CNT;
            private System.Data.DataColumn columnWOBJ_ISSUE_REF_CNT;
            private System.Data.DataColumn columnWOBJ_RISK_REF_CNT;
            private System.Data.DataColumn columnWOBJ_OTHER_REF_CNT;
            private System.Data.DataColumn columnCREATED_DATE;
            private System.Data.DataColumn columnMOD_DATE;
            private System.Data.DataColumn columnPROJ_NAME;
            private System.Data.DataColumn columnPROJ_TYPE;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            private System.Data.DataColumn columnTASK_EXT_PROJ_UID;
            private System.Data.DataColumn columnTASK_BUDGET_COST;
            private System.Data.DataColumn columnTASK_IS_NULL;
            private System.Data.DataColumn columnTASK_BUDGET_WORK;
            private System.Data.DataColumn columnTASK_CONTACT;
            private System.Data.DataColumn columnTASK_COST_VAR;
            private System.Data.DataColumn columnTASK_CPI;
            private System.Data.DataColumn columnTASK_CV;
            private System.Data.DataColumn columnTaskCVP;
            private System.Data.DataColumn columnTASK_START_SLACK;
            private System.Data.DataColumn columnTASK_FINISH_SLACK;
            private System.Data.DataColumn columnTASK_HYPERLINK_FRIENDLY_NAME;
            private System.Data.DataColumn columnTASK_HYPERLINK_ADDRESS;
            private System.Data.DataColumn columnTASK_HYPERLINK_SUB_ADDRESS;
            private System.Data.DataColumn columnTASK_IS_ROLLED_UP;
            private System.Data.DataColumn columnTASK_NOTES;
            private System.Data.DataColumn columnTASK_SPI;
            private System.Data.DataColumn columnTASK_SV;
            private System.Data.DataColumn columnTaskSVP;
            private System.Data.DataColumn columnTASK_TCPI;
            private System.Data.DataColumn columnTASK_WORK_VAR;
            private System.Data.DataColumn columnTASK_COMPLETE_THROUGH;
            private System.Data.DataColumn columnTASK_IS_MANUAL;
            private System.Data.DataColumn columnTASK_IS_ACTIVE;
            private System.Data.DataColumn columnTASK_IS_DISPSUMMARY;
            private System.Data.DataColumn columnTASK_SCHED_START;
            private System.Data.DataColumn columnTASK_SCHED_FINISH;
            private System.Data.DataColumn columnTASK_START_TXT;
            private System.Data.DataColumn columnTASK_FINISH_TXT;
            private System.Data.DataColumn columnTASK_SCHED_DUR;
            private System.Data.DataColumn columnTASK_SCHED_DUR_FMT;
            private System.Data.DataColumn columnTASK_DUR_TXT;
            private System.Data.DataColumn columnStatusManager;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TaskDataTable() {
                this.TableName = "Task";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_IS_OVERALLOCATEDColumn {
                get {
                    return this.columnTASK_IS_OVERALLOCATED;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_IS_RECURRINGColumn {
                get {
                    return this.columnTASK_IS_RECURRING;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_IS_RECURRING_SUMMARYColumn {
                get {
                    return this.columnTASK_IS_RECURRING_SUMMARY;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_IS_SUBPROJColumn {
                get {
                    return this.columnTASK_IS_SUBPROJ;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_IS_READONLY_SUBPROJColumn {
                get {
                    return this.columnTASK_IS_READONLY_SUBPROJ;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_LOCKDOWN_BY_MANAGERColumn {
                get {
                    return this.columnTASK_LOCKDOWN_BY_MANAGER;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_LEVELING_DELAYColumn {
                get {
                    return this.columnTASK_LEVELING_DELAY;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_LEVELING_DELAY_FMTColumn {
                get {
                    return this.columnTASK_LEVELING_DELAY_FMT;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_LEVELING_CAN_SPLITColumn {
                get {
                    return this.columnTASK_LEVELING_CAN_SPLIT;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_LEVELING_ADJUSTS_ASSNColumn {
                get {
                    return this.columnTASK_LEVELING_ADJUSTS_ASSN;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_DUR_IS_ESTColumn {
                get {
                    return this.columnTASK_DUR_IS_EST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_DURColumn {
                get {
                    return this.columnTASK_DUR;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_DUR_FMTColumn {
                get {
                    return this.columnTASK_DUR_FMT;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_DUR_VARColumn {
                get {
                    return this.columnTASK_DUR_VAR;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_EACColumn {
                get {
                    return this.columnTASK_EAC;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_VACColumn {
                get {
                    return this.columnTASK_VAC;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_ACT_DURColumn {
                get {
                    return this.columnTASK_ACT_DUR;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_REM_DURColumn {
                get {
                    return this.columnTASK_REM_DUR;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_CONSTRAINT_TYPEColumn {
                get {
                    return this.columnTASK_CONSTRAINT_TYPE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_CONSTRAINT_DATEColumn {
                get {
                    return this.columnTASK_CONSTRAINT_DATE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_ACT_STARTColumn {
                get {
                    return this.columnTASK_ACT_START;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_ACT_FINISHColumn {
                get {
                    return this.columnTASK_ACT_FINISH;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_PRIORITYColumn {
                get {
                    return this.columnTASK_PRIORITY;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_PCT_COMPColumn {
                get {
                    return this.columnTASK_PCT_COMP;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_PCT_WORK_COMPColumn {
                get {
                    return this.columnTASK_PCT_WORK_COMP;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_TYPEColumn {
                get {
                    return this.columnTASK_TYPE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_FIXED_COST_ACCRUALColumn {
                get {
                    return this.columnTASK_FIXED_COST_ACCRUAL;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_DEADLINEColumn {
                get {
                    return this.columnTASK_DEADLINE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_WORKColumn {
                get {
                    return this.columnTASK_WORK;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_OVT_WORKColumn {
                get {
                    return this.columnTASK_OVT_WORK;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_REG_WORKColumn {
                get {
                    return this.columnTASK_REG_WORK;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_ACT_WORKColumn {
                get {
                    return this.columnTASK_ACT_WORK;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_ACT_OVT_WORKColumn {
                get {
                    return this.columnTASK_ACT_OVT_WORK;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_REM_WORKColumn {
                get {
                    return this.columnTASK_REM_WORK;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_REM_OVT_WORKColumn {
                get {
                    return this.columnTASK_REM_OVT_WORK;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_COSTColumn {
                get {
                    return this.columnTASK_COST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_OVT_COSTColumn {
                get {
                    return this.columnTASK_OVT_COST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_FIXED_COSTColumn {
                get {
                    return this.columnTASK_FIXED_COST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_ACT_COSTColumn {
                get {
                    return this.columnTASK_ACT_COST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_ACT_OVT_COSTColumn {
                get {
                    return this.columnTASK_ACT_OVT_COST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_REM_COSTColumn {
                get {
                    return this.columnTASK_REM_COST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_REM_OVT_COSTColumn {
                get {
                    return this.columnTASK_REM_OVT_COST;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_PHY_PCT_COMPColumn {
                get {
                    return this.columnTASK_PHY_PCT_COMP;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_EVMETHODColumn {
                get {
                    return this.columnTASK_EVMETHOD;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_OUTLINE_LEVELColumn {
                get {
                    return this.columnTASK_OUTLINE_LEVEL;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_OUTLINE_NUMColumn {
                get {
                    return this.columnTASK_OUTLINE_NUM;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_CAL_UIDColumn {
                get {
                    return this.columnTASK_CAL_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_START_DATEColumn {
                get {
                    return this.columnTASK_START_DATE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn TASK_START_VARColumn {
                get {
                    return this.columnTASK_START_VAR;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TaskRow NewTaskRow() {
                return ((TaskRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new TaskRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(TaskRow);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleting(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.TaskRowDeleting != null)) {
                    this.TaskRowDeleting(this, new TaskRowChangeEvent(((TaskRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleted(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.TaskRowDeleted != null)) {
                    this.TaskRowDeleted(this, new TaskRowChangeEvent(((TaskRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public static System.Xml.Schema.XmlSchemaComplexType GetTypedTableSchema(System.Xml.Schema.XmlSchemaSet xs) {
                System.Xml.Schema.XmlSchemaComplexType type = new System.Xml.Schema.XmlSchemaComplexType();
                System.Xml.Schema.XmlSchemaSequence sequence = new System.Xml.Schema.XmlSchemaSequence();
                ProjectDataSet ds = new ProjectDataSet();
                System.Xml.Schema.XmlSchemaAny any = new System.Xml.Schema.XmlSchemaAny();
                any.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1";
                sequence.Items.Add(any);
                System.Xml.Schema.XmlSchemaAttribute attribute = new System.Xml.Schema.XmlSchemaAttribute();
                attribute.Name = "tableTypeName";
                attribute.FixedValue = "TaskDataTable";
                type.Attributes.Add(attribute);
                type.Particle = sequence;
                System.Xml.Schema.XmlSchema dsSchema = ds.GetSchemaSerializable();
                if (!xs.Contains(dsSchema.TargetNamespace)) {
                    xs.Add(dsSchema);
                }
                return type;
            }
        }
        
        public partial class TaskRow : System.Data.DataRow {
            
            private TaskDataTable tableTask;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal TaskRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableTask = ((TaskDataTable)(this.Table));
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public delegate void TaskRowChangeEventHandler(object sender, TaskRowChangeEvent e);

        public class TaskRowChangeEvent : System.EventArgs {
            
            private TaskRow eventRow;
            
            private System.Data.DataRowAction eventAction;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TaskRowChangeEvent(TaskRow row, System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TaskRow Row {
                get {
                    return this.eventRow;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        public partial class AssignmentDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnPROJ_UID;
            private System.Data.DataColumn columnTASK_UID;
            private System.Data.DataColumn columnASSN_UID;
            private System.Data.DataColumn columnRES_UID;
            private System.Data.DataColumn columnASSN_PARENT_UID;
            private System.Data.DataColumn columnASSN_ACT_START;
            private System.Data.DataColumn columnASSN_ACT_FINISH;
            private System.Data.DataColumn columnASSN_WORK_CONTOUR;
            private System.Data.DataColumn columnASSN_DELAY;
            private System.Data.DataColumn columnASSN_LEVELING_DELAY;
            private System.Data.DataColumn columnASSN_COST_RATE_TABLE;
            private System.Data.DataColumn columnASSN_UNITS;
            private System.Data.DataColumn columnASSN_WORK;
            private System.Data.DataColumn columnASSN_ACT_WORK;
            private System.Data.DataColumn columnASSN_REG_WORK;
            private System.Data.DataColumn columnASSN_OVT_WORK;
            private System.Data.DataColumn columnASSN_REM_WORK;
            private System.Data.DataColumn columnASSN_ACT_OVT_WORK;
            private System.Data.DataColumn columnASSN_REM_OVT_WORK;
            private System.Data.DataColumn columnASSN_START_DATE;
            private System.Data.DataColumn columnASSN_FINISH_DATE;
            private System.Data.DataColumn columnAB_WORK;
            private System.Data.DataColumn columnAB_START;
            private System.Data.DataColumn columnAB_FINISH;
            private System.Data.DataColumn columnAB_COST_PER_USE;
            private System.Data.DataColumn columnAB_COST;
            private System.Data.DataColumn columnASSN_RESUME_DATE;
            private System.Data.DataColumn columnASSN_STOP_DATE;
            private System.Data.DataColumn columnASSN_ENTSUMPROJID;
            private System.Data.DataColumn columnASSN_COST;
            private System.Data.DataColumn columnASSN_ACT_COST;
            private System.Data.DataColumn columnASSN_ACT_OVT_COST;
            private System.Data.DataColumn columnASSN_REM_COST;
            private System.Data.DataColumn columnASSN_REM_OVT_COST;
            private System.Data.DataColumn columnASSN_OVT_COST;
            private System.Data.DataColumn columnTASK_NAME;
            private System.Data.DataColumn columnRES_NAME;
            private System.Data.DataColumn columnASSN_PCT_WORK_COMPLETE;
            private System.Data.DataColumn columnASSN_ACWP;
            private System.Data.DataColumn columnASSN_BCWP;
            private System.Data.DataColumn columnASSN_BCWS;
            private System.Data.DataColumn columnASSN_BOOKING_TYPE;
            private System.Data.DataColumn columnASSN_DEMAND_REQ;
            private System.Data.DataColumn columnASSN_MATERIAL_RATE_FMT;
            private System.Data.DataColumn columnASSN_DELAY_FMT;
            private System.Data.DataColumn columnASSN_START_VAR;
            private System.Data.DataColumn columnASSN_FINISH_VAR;
            private System.Data.DataColumn columnASSN_HAS_LINKED_FIELDS;
            private System.Data.DataColumn columnWASSN_LOCKDOWN_BY_MANAGER;
            private System.Data.DataColumn columnASSN_IS_CONFIRMED;
            private System.Data.DataColumn columnASSN_IS_PUBLISHED;
            private System.Data.DataColumn columnASSN_IS_OVERALLOCATED;
            private System.Data.DataColumn columnASSN_RES_TYPE;
            private System.Data.DataColumn columnASSN_RESPONSE_PENDING;
            private System.Data.DataColumn columnASSN_UPDATE_NEEDED;
            private System.Data.DataColumn columnRES_UID_OWNER;
            private System.Data.DataColumn columnASSN_BUDGET_COST;
            private System.Data.DataColumn columnASSN_BUDGET_WORK;
            private System.Data.DataColumn columnPROJ_NAME;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            private System.Data.DataColumn columnASSN_COST_VAR;
            private System.Data.DataColumn columnASSN_CV;
            private System.Data.DataColumn columnASSN_HYPERLINK_FRIENDLY_NAME;
            private System.Data.DataColumn columnASSN_HYPERLINK_ADDRESS;
            private System.Data.DataColumn columnAssignmentHyperlinkHref;
            private System.Data.DataColumn columnASSN_NOTES;
            private System.Data.DataColumn columnASSN_SV;
            private System.Data.DataColumn columnASSN_VAC;
            private System.Data.DataColumn columnASSN_WORK_VAR;
            private System.Data.DataColumn columnRES_MATERIAL_LABEL;
            private System.Data.DataColumn columnRES_BOOKING_TYPE;
            private System.Data.DataColumn columnRES_TYPE;
            private System.Data.DataColumn columnRES_GROUP;
            private System.Data.DataColumn columnResourceIsGeneric;
            private System.Data.DataColumn columnMOD_DATE;
            private System.Data.DataColumn columnCREATED_DATE;
            
            private AssignmentRowChangeEventHandler assignmentRowDeleting;
            
            private AssignmentRowChangeEventHandler assignmentRowDeleted;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public AssignmentDataTable() {
                this.TableName = "Assignment";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnPROJ_UID = new System.Data.DataColumn("PROJ_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_UID);
                this.columnTASK_UID = new System.Data.DataColumn("TASK_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_UID);
                this.columnASSN_UID = new System.Data.DataColumn("ASSN_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_UID);
                this.columnRES_UID = new System.Data.DataColumn("RES_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_UID);
                this.columnASSN_PARENT_UID = new System.Data.DataColumn("ASSN_PARENT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_PARENT_UID);
                this.columnASSN_ACT_START = new System.Data.DataColumn("ASSN_ACT_START", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ACT_START);
                this.columnASSN_ACT_FINISH = new System.Data.DataColumn("ASSN_ACT_FINISH", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ACT_FINISH);
                this.columnASSN_WORK_CONTOUR = new System.Data.DataColumn("ASSN_WORK_CONTOUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_WORK_CONTOUR);
                this.columnASSN_DELAY = new System.Data.DataColumn("ASSN_DELAY", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_DELAY);
                this.columnASSN_LEVELING_DELAY = new System.Data.DataColumn("ASSN_LEVELING_DELAY", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_LEVELING_DELAY);
                this.columnASSN_COST_RATE_TABLE = new System.Data.DataColumn("ASSN_COST_RATE_TABLE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_COST_RATE_TABLE);
                this.columnASSN_UNITS = new System.Data.DataColumn("ASSN_UNITS", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_UNITS);
                this.columnASSN_WORK = new System.Data.DataColumn("ASSN_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_WORK);
                this.columnASSN_ACT_WORK = new System.Data.DataColumn("ASSN_ACT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ACT_WORK);
                this.columnASSN_REG_WORK = new System.Data.DataColumn("ASSN_REG_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_REG_WORK);
                this.columnASSN_OVT_WORK = new System.Data.DataColumn("ASSN_OVT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_OVT_WORK);
                this.columnASSN_REM_WORK = new System.Data.DataColumn("ASSN_REM_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_REM_WORK);
                this.columnASSN_ACT_OVT_WORK = new System.Data.DataColumn("ASSN_ACT_OVT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ACT_OVT_WORK);
                this.columnASSN_REM_OVT_WORK = new System.Data.DataColumn("ASSN_REM_OVT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_REM_OVT_WORK);
                this.columnASSN_START_DATE = new System.Data.DataColumn("ASSN_START_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_START_DATE);
                this.columnASSN_FINISH_DATE = new System.Data.DataColumn("ASSN_FINISH_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_FINISH_DATE);
                this.columnAB_WORK = new System.Data.DataColumn("AB_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAB_WORK);
                this.columnAB_START = new System.Data.DataColumn("AB_START", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAB_START);
                this.columnAB_FINISH = new System.Data.DataColumn("AB_FINISH", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAB_FINISH);
                this.columnAB_COST_PER_USE = new System.Data.DataColumn("AB_COST_PER_USE", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAB_COST_PER_USE);
                this.columnAB_COST = new System.Data.DataColumn("AB_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAB_COST);
                this.columnASSN_RESUME_DATE = new System.Data.DataColumn("ASSN_RESUME_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_RESUME_DATE);
                this.columnASSN_STOP_DATE = new System.Data.DataColumn("ASSN_STOP_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_STOP_DATE);
                this.columnASSN_ENTSUMPROJID = new System.Data.DataColumn("ASSN_ENTSUMPROJID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ENTSUMPROJID);
                this.columnASSN_COST = new System.Data.DataColumn("ASSN_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_COST);
                this.columnASSN_ACT_COST = new System.Data.DataColumn("ASSN_ACT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ACT_COST);
                this.columnASSN_ACT_OVT_COST = new System.Data.DataColumn("ASSN_ACT_OVT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ACT_OVT_COST);
                this.columnASSN_REM_COST = new System.Data.DataColumn("ASSN_REM_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_REM_COST);
                this.columnASSN_REM_OVT_COST = new System.Data.DataColumn("ASSN_REM_OVT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_REM_OVT_COST);
                this.columnASSN_OVT_COST = new System.Data.DataColumn("ASSN_OVT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_OVT_COST);
                this.columnTASK_NAME = new System.Data.DataColumn("TASK_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_NAME);
                this.columnRES_NAME = new System.Data.DataColumn("RES_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_NAME);
                this.columnASSN_PCT_WORK_COMPLETE = new System.Data.DataColumn("ASSN_PCT_WORK_COMPLETE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_PCT_WORK_COMPLETE);
                this.columnASSN_ACWP = new System.Data.DataColumn("ASSN_ACWP", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_ACWP);
                this.columnASSN_BCWP = new System.Data.DataColumn("ASSN_BCWP", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_BCWP);
                this.columnASSN_BCWS = new System.Data.DataColumn("ASSN_BCWS", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_BCWS);
                this.columnASSN_BOOKING_TYPE = new System.Data.DataColumn("ASSN_BOOKING_TYPE", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_BOOKING_TYPE);
                this.columnASSN_DEMAND_REQ = new System.Data.DataColumn("ASSN_DEMAND_REQ", typeof(byte), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_DEMAND_REQ);
                this.columnASSN_MATERIAL_RATE_FMT = new System.Data.DataColumn("ASSN_MATERIAL_RATE_FMT", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_MATERIAL_RATE_FMT);
                this.columnASSN_DELAY_FMT = new System.Data.DataColumn("ASSN_DELAY_FMT", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_DELAY_FMT);
                this.columnASSN_START_VAR = new System.Data.DataColumn("ASSN_START_VAR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_START_VAR);
                this.columnASSN_FINISH_VAR = new System.Data.DataColumn("ASSN_FINISH_VAR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_FINISH_VAR);
                this.columnASSN_HAS_LINKED_FIELDS = new System.Data.DataColumn("ASSN_HAS_LINKED_FIELDS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_HAS_LINKED_FIELDS);
                this.columnWASSN_LOCKDOWN_BY_MANAGER = new System.Data.DataColumn("WASSN_LOCKDOWN_BY_MANAGER", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWASSN_LOCKDOWN_BY_MANAGER);
                this.columnASSN_IS_CONFIRMED = new System.Data.DataColumn("ASSN_IS_CONFIRMED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_IS_CONFIRMED);
                this.columnASSN_IS_PUBLISHED = new System.Data.DataColumn("ASSN_IS_PUBLISHED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_IS_PUBLISHED);
                this.columnASSN_IS_OVERALLOCATED = new System.Data.DataColumn("ASSN_IS_OVERALLOCATED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_IS_OVERALLOCATED);
                this.columnASSN_RES_TYPE = new System.Data.DataColumn("ASSN_RES_TYPE", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_RES_TYPE);
                this.columnASSN_RESPONSE_PENDING = new System.Data.DataColumn("ASSN_RESPONSE_PENDING", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_RESPONSE_PENDING);
                this.columnASSN_UPDATE_NEEDED = new System.Data.DataColumn("ASSN_UPDATE_NEEDED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_UPDATE_NEEDED);
                this.columnRES_UID_OWNER = new System.Data.DataColumn("RES_UID_OWNER", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_UID_OWNER);
                this.columnASSN_BUDGET_COST = new System.Data.DataColumn("ASSN_BUDGET_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_BUDGET_COST);
                this.columnASSN_BUDGET_WORK = new System.Data.DataColumn("ASSN_BUDGET_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_BUDGET_WORK);
                this.columnPROJ_NAME = new System.Data.DataColumn("PROJ_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_NAME);
                this.columnPROJ_OPT_CURRENCY_DIGITS = new System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_DIGITS);
                this.columnPROJ_OPT_CURRENCY_POSITION = new System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_POSITION);
                this.columnPROJ_OPT_CURRENCY_SYMBOL = new System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_SYMBOL);
                this.columnASSN_COST_VAR = new System.Data.DataColumn("ASSN_COST_VAR", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_COST_VAR);
                this.columnASSN_CV = new System.Data.DataColumn("ASSN_CV", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_CV);
                this.columnASSN_HYPERLINK_FRIENDLY_NAME = new System.Data.DataColumn("ASSN_HYPERLINK_FRIENDLY_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_HYPERLINK_FRIENDLY_NAME);
                this.columnASSN_HYPERLINK_ADDRESS = new System.Data.DataColumn("ASSN_HYPERLINK_ADDRESS", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_HYPERLINK_ADDRESS);
                this.columnAssignmentHyperlinkHref = new System.Data.DataColumn("AssignmentHyperlinkHref", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAssignmentHyperlinkHref);
                this.columnASSN_NOTES = new System.Data.DataColumn("ASSN_NOTES", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_NOTES);
                this.columnASSN_SV = new System.Data.DataColumn("ASSN_SV", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_SV);
                this.columnASSN_VAC = new System.Data.DataColumn("ASSN_VAC", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_VAC);
                this.columnASSN_WORK_VAR = new System.Data.DataColumn("ASSN_WORK_VAR", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnASSN_WORK_VAR);
                this.columnRES_MATERIAL_LABEL = new System.Data.DataColumn("RES_MATERIAL_LABEL", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_MATERIAL_LABEL);
                this.columnRES_BOOKING_TYPE = new System.Data.DataColumn("RES_BOOKING_TYPE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_BOOKING_TYPE);
                this.columnRES_TYPE = new System.Data.DataColumn("RES_TYPE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_TYPE);
                this.columnRES_GROUP = new System.Data.DataColumn("RES_GROUP", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_GROUP);
                this.columnResourceIsGeneric = new System.Data.DataColumn("ResourceIsGeneric", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnResourceIsGeneric);
                this.columnMOD_DATE = new System.Data.DataColumn("MOD_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMOD_DATE);
                this.columnCREATED_DATE = new System.Data.DataColumn("CREATED_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnCREATED_DATE);
                this.Constraints.Add(new System.Data.UniqueConstraint("AssignmentKey", new System.Data.DataColumn[] {
                        this.columnASSN_UID,
                        this.columnPROJ_UID}, true));
                this.columnASSN_UID.AllowDBNull = false;
                this.columnPROJ_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public AssignmentRow NewAssignmentRow() {
                return ((AssignmentRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new AssignmentRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(AssignmentRow);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleting(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.assignmentRowDeleting != null)) {
                    this.assignmentRowDeleting(this, new AssignmentRowChangeEvent(((AssignmentRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleted(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.assignmentRowDeleted != null)) {
                    this.assignmentRowDeleted(this, new AssignmentRowChangeEvent(((AssignmentRow)(e.Row)), e.Action));
                }
            }
        }
        
        public partial class AssignmentRow : System.Data.DataRow {

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal AssignmentRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public delegate void AssignmentRowChangeEventHandler(object sender, AssignmentRowChangeEvent e);

        public class AssignmentRowChangeEvent : System.EventArgs {
            
            private AssignmentRow eventRow;
            
            private System.Data.DataRowAction eventAction;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public AssignmentRowChangeEvent(AssignmentRow row, System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public AssignmentRow Row {
                get {
                    return this.eventRow;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
    }
}
