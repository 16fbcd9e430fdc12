namespace SvcStatusing {
    
    
    public partial class StatusingDataSet : System.Data.DataSet {
        
        private TasksDataTable tableTasks;

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public StatusingDataSet() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public TasksDataTable Tasks {
            get {
                return this.tableTasks;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public override System.Data.DataSet Clone() {
            StatusingDataSet cln = ((StatusingDataSet)(base.Clone()));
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
            this.tableTasks = ((TasksDataTable)(base.Tables["Tasks"]));
            if ((this.tableTasks != null)) {
                this.tableTasks.InitVars();
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        private void InitClass() {
            this.DataSetName = "StatusingDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusingDataSet/";
            this.EnforceConstraints = true;
            this.tableTasks = new TasksDataTable();
            base.Tables.Add(this.tableTasks);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public static System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(System.Xml.Schema.XmlSchemaSet xs) {
            StatusingDataSet ds = new StatusingDataSet();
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
        
        public partial class TasksDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnTASK_CAL_UID;
            private System.Data.DataColumn columnTASK_WORK;
            private System.Data.DataColumn columnTASK_REG_WORK;
            private System.Data.DataColumn columnTASK_OVT_WORK;
            private System.Data.DataColumn columnTASK_REM_WORK;
            private System.Data.DataColumn columnTASK_REM_OVT_WORK;
            private System.Data.DataColumn columnTASK_ACT_WORK;
            private System.Data.DataColumn columnTASK_ACT_OVT_WORK;
            private System.Data.DataColumn columnTASK_SCHED_START;
            private System.Data.DataColumn columnTASK_SCHED_FINISH;
            private System.Data.DataColumn columnTASK_STOP_DATE;
            private System.Data.DataColumn columnTASK_RESUME_DATE;
            private System.Data.DataColumn columnTASK_ACT_START;
            private System.Data.DataColumn columnTASK_ACT_FINISH;
            private System.Data.DataColumn columnTASK_CONSTRAINT_DATE;
            private System.Data.DataColumn columnTASK_DEADLINE;
            private System.Data.DataColumn columnTASK_SCHED_DUR;
            private System.Data.DataColumn columnTASK_ACT_DUR;
            private System.Data.DataColumn columnTASK_REM_DUR;
            private System.Data.DataColumn columnTASK_LEVELING_DELAY;
            private System.Data.DataColumn columnTASK_COST;
            private System.Data.DataColumn columnTASK_OVT_COST;
            private System.Data.DataColumn columnTASK_REM_COST;
            private System.Data.DataColumn columnTASK_REM_OVT_COST;
            private System.Data.DataColumn columnTASK_ACT_COST;
            private System.Data.DataColumn columnTASK_ACT_OVT_COST;
            private System.Data.DataColumn columnTASK_BUDGET_WORK;
            private System.Data.DataColumn columnTASK_BUDGET_COST;
            private System.Data.DataColumn columnTASK_CONSTRAINT_TYPE;
            private System.Data.DataColumn columnTASK_NAME;
            private System.Data.DataColumn columnTASK_OPTINDX;
            private System.Data.DataColumn columnTASK_IS_SUMMARY;
            private System.Data.DataColumn columnTASK_TYPE;
            private System.Data.DataColumn columnTASK_IS_SUBPROJ;
            private System.Data.DataColumn columnTASK_IS_MILESTONE;
            private System.Data.DataColumn columnTASK_SCHED_DUR_FMT;
            private System.Data.DataColumn columnTASK_PARENT_UID;
            private System.Data.DataColumn columnTASK_PCT_COMP;
            private System.Data.DataColumn columnTASK_PCT_WORK_COMP;
            private System.Data.DataColumn columnTASK_PHY_PCT_COMP;
            private System.Data.DataColumn columnTASK_IS_ROLLUP_ASSN;
            private System.Data.DataColumn columnTASK_COST_IS_VALID;
            private System.Data.DataColumn columnTASK_FIXED_COST;
            private System.Data.DataColumn columnTASK_FIXED_COST_ACCRUAL;
            private System.Data.DataColumn columnTASK_RTF_NOTES;
            private System.Data.DataColumn columnTASK_PUBLISHED_UID;
            private System.Data.DataColumn columnTASK_IS_MARKED;
            private System.Data.DataColumn columnTASK_OUTLINE_LEVEL;
            private System.Data.DataColumn columnTASK_OUTLINE_NUM;
            private System.Data.DataColumn columnTASK_ID;
            private System.Data.DataColumn columnTASK_WINPROJ_UNIQUE_ID;
            private System.Data.DataColumn columnTASK_WBS;
            private System.Data.DataColumn columnWOBJ_ISSUE_REF_CNT;
            private System.Data.DataColumn columnWOBJ_DOC_REF_CNT;
            private System.Data.DataColumn columnWOBJ_RISK_REF_CNT;
            private System.Data.DataColumn columnWOBJ_OTHER_REF_CNT;
            private System.Data.DataColumn columnTASK_IGNORES_RES_CAL;
            private System.Data.DataColumn columnTASK_PRIORITY;
            private System.Data.DataColumn columnTASK_IS_ROLLED_UP;
            private System.Data.DataColumn columnTASK_IS_EFFORT_DRIVEN;
            private System.Data.DataColumn columnTASK_IS_EXTERNAL;
            private System.Data.DataColumn columnTASK_LEVELING_ADJUSTS_ASSN;
            private System.Data.DataColumn columnTASK_IS_ACTIVE;
            private System.Data.DataColumn columnTASK_IS_MANUAL;
            private System.Data.DataColumn columnTASK_START_DATE;
            private System.Data.DataColumn columnTASK_FINISH_DATE;
            private System.Data.DataColumn columnTASK_DUR;
            private System.Data.DataColumn columnTASK_DUR_FMT;
            private System.Data.DataColumn columnTASK_START_TXT;
            private System.Data.DataColumn columnTASK_FINISH_TXT;
            private System.Data.DataColumn columnTASK_DUR_TXT;
            private System.Data.DataColumn columnTASK_HIERARCHY;
            private System.Data.DataColumn columnTASK_UID;
            private System.Data.DataColumn columnPROJ_UID;
            private System.Data.DataColumn columnTB_BASE_COST;
            private System.Data.DataColumn columnTB_BASE_BUDGET_WORK;
            private System.Data.DataColumn columnTB_BASE_BUDGET_COST;
            private System.Data.DataColumn columnTB_BASE_DUR;
            private System.Data.DataColumn columnTB_BASE_FINISH;
            private System.Data.DataColumn columnTB_BASE_START;
            private System.Data.DataColumn columnTB_BASE_COMMITMENT_FINISH;
            private System.Data.DataColumn columnTB_BASE_COMMITMENT_START;
            private System.Data.DataColumn columnTB_BASE_WORK;
            private System.Data.DataColumn columnWSS_LISTITEM_UID;
            
            private TasksRowChangeEventHandler tasksRowDeleting;
            
            private TasksRowChangeEventHandler tasksRowDeleted;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TasksDataTable() {
                this.TableName = "Tasks";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnTASK_CAL_UID = new System.Data.DataColumn("TASK_CAL_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CAL_UID);
                this.columnTASK_WORK = new System.Data.DataColumn("TASK_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_WORK);
                this.columnTASK_REG_WORK = new System.Data.DataColumn("TASK_REG_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REG_WORK);
                this.columnTASK_OVT_WORK = new System.Data.DataColumn("TASK_OVT_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OVT_WORK);
                this.columnTASK_REM_WORK = new System.Data.DataColumn("TASK_REM_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_WORK);
                this.columnTASK_REM_OVT_WORK = new System.Data.DataColumn("TASK_REM_OVT_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_OVT_WORK);
                this.columnTASK_ACT_WORK = new System.Data.DataColumn("TASK_ACT_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_WORK);
                this.columnTASK_ACT_OVT_WORK = new System.Data.DataColumn("TASK_ACT_OVT_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_OVT_WORK);
                this.columnTASK_SCHED_START = new System.Data.DataColumn("TASK_SCHED_START", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_SCHED_START);
                this.columnTASK_SCHED_FINISH = new System.Data.DataColumn("TASK_SCHED_FINISH", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_SCHED_FINISH);
                this.columnTASK_STOP_DATE = new System.Data.DataColumn("TASK_STOP_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_STOP_DATE);
                this.columnTASK_RESUME_DATE = new System.Data.DataColumn("TASK_RESUME_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_RESUME_DATE);
                this.columnTASK_ACT_START = new System.Data.DataColumn("TASK_ACT_START", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_START);
                this.columnTASK_ACT_FINISH = new System.Data.DataColumn("TASK_ACT_FINISH", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_FINISH);
                this.columnTASK_CONSTRAINT_DATE = new System.Data.DataColumn("TASK_CONSTRAINT_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CONSTRAINT_DATE);
                this.columnTASK_DEADLINE = new System.Data.DataColumn("TASK_DEADLINE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DEADLINE);
                this.columnTASK_SCHED_DUR = new System.Data.DataColumn("TASK_SCHED_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_SCHED_DUR);
                this.columnTASK_ACT_DUR = new System.Data.DataColumn("TASK_ACT_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_DUR);
                this.columnTASK_REM_DUR = new System.Data.DataColumn("TASK_REM_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_DUR);
                this.columnTASK_LEVELING_DELAY = new System.Data.DataColumn("TASK_LEVELING_DELAY", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LEVELING_DELAY);
                this.columnTASK_COST = new System.Data.DataColumn("TASK_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_COST);
                this.columnTASK_OVT_COST = new System.Data.DataColumn("TASK_OVT_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OVT_COST);
                this.columnTASK_REM_COST = new System.Data.DataColumn("TASK_REM_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_COST);
                this.columnTASK_REM_OVT_COST = new System.Data.DataColumn("TASK_REM_OVT_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_OVT_COST);
                this.columnTASK_ACT_COST = new System.Data.DataColumn("TASK_ACT_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_COST);
                this.columnTASK_ACT_OVT_COST = new System.Data.DataColumn("TASK_ACT_OVT_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_OVT_COST);
                this.columnTASK_BUDGET_WORK = new System.Data.DataColumn("TASK_BUDGET_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_BUDGET_WORK);
                this.columnTASK_BUDGET_COST = new System.Data.DataColumn("TASK_BUDGET_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_BUDGET_COST);
                this.columnTASK_CONSTRAINT_TYPE = new System.Data.DataColumn("TASK_CONSTRAINT_TYPE", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CONSTRAINT_TYPE);
                this.columnTASK_NAME = new System.Data.DataColumn("TASK_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_NAME);
                this.columnTASK_OPTINDX = new System.Data.DataColumn("TASK_OPTINDX", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OPTINDX);
                this.columnTASK_IS_SUMMARY = new System.Data.DataColumn("TASK_IS_SUMMARY", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_SUMMARY);
                this.columnTASK_TYPE = new System.Data.DataColumn("TASK_TYPE", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_TYPE);
                this.columnTASK_IS_SUBPROJ = new System.Data.DataColumn("TASK_IS_SUBPROJ", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_SUBPROJ);
                this.columnTASK_IS_MILESTONE = new System.Data.DataColumn("TASK_IS_MILESTONE", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_MILESTONE);
                this.columnTASK_SCHED_DUR_FMT = new System.Data.DataColumn("TASK_SCHED_DUR_FMT", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_SCHED_DUR_FMT);
                this.columnTASK_PARENT_UID = new System.Data.DataColumn("TASK_PARENT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PARENT_UID);
                this.columnTASK_PCT_COMP = new System.Data.DataColumn("TASK_PCT_COMP", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PCT_COMP);
                this.columnTASK_PCT_WORK_COMP = new System.Data.DataColumn("TASK_PCT_WORK_COMP", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PCT_WORK_COMP);
                this.columnTASK_PHY_PCT_COMP = new System.Data.DataColumn("TASK_PHY_PCT_COMP", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PHY_PCT_COMP);
                this.columnTASK_IS_ROLLUP_ASSN = new System.Data.DataColumn("TASK_IS_ROLLUP_ASSN", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_ROLLUP_ASSN);
                this.columnTASK_COST_IS_VALID = new System.Data.DataColumn("TASK_COST_IS_VALID", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_COST_IS_VALID);
                this.columnTASK_FIXED_COST = new System.Data.DataColumn("TASK_FIXED_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FIXED_COST);
                this.columnTASK_FIXED_COST_ACCRUAL = new System.Data.DataColumn("TASK_FIXED_COST_ACCRUAL", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FIXED_COST_ACCRUAL);
                this.columnTASK_RTF_NOTES = new System.Data.DataColumn("TASK_RTF_NOTES", typeof(byte[]), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_RTF_NOTES);
                this.columnTASK_PUBLISHED_UID = new System.Data.DataColumn("TASK_PUBLISHED_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PUBLISHED_UID);
                this.columnTASK_IS_MARKED = new System.Data.DataColumn("TASK_IS_MARKED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_MARKED);
                this.columnTASK_OUTLINE_LEVEL = new System.Data.DataColumn("TASK_OUTLINE_LEVEL", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OUTLINE_LEVEL);
                this.columnTASK_OUTLINE_NUM = new System.Data.DataColumn("TASK_OUTLINE_NUM", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OUTLINE_NUM);
                this.columnTASK_ID = new System.Data.DataColumn("TASK_ID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ID);
                this.columnTASK_WINPROJ_UNIQUE_ID = new System.Data.DataColumn("TASK_WINPROJ_UNIQUE_ID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_WINPROJ_UNIQUE_ID);
                this.columnTASK_WBS = new System.Data.DataColumn("TASK_WBS", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_WBS);
                this.columnWOBJ_ISSUE_REF_CNT = new System.Data.DataColumn("WOBJ_ISSUE_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_ISSUE_REF_CNT);
                this.columnWOBJ_DOC_REF_CNT = new System.Data.DataColumn("WOBJ_DOC_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_DOC_REF_CNT);
                this.columnWOBJ_RISK_REF_CNT = new System.Data.DataColumn("WOBJ_RISK_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_RISK_REF_CNT);
                this.columnWOBJ_OTHER_REF_CNT = new System.Data.DataColumn("WOBJ_OTHER_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_OTHER_REF_CNT);
                this.columnTASK_IGNORES_RES_CAL = new System.Data.DataColumn("TASK_IGNORES_RES_CAL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IGNORES_RES_CAL);
                this.columnTASK_PRIORITY = new System.Data.DataColumn("TASK_PRIORITY", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PRIORITY);
                this.columnTASK_IS_ROLLED_UP = new System.Data.DataColumn("TASK_IS_ROLLED_UP", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_ROLLED_UP);
                this.columnTASK_IS_EFFORT_DRIVEN = new System.Data.DataColumn("TASK_IS_EFFORT_DRIVEN", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_EFFORT_DRIVEN);
                this.columnTASK_IS_EXTERNAL = new System.Data.DataColumn("TASK_IS_EXTERNAL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_EXTERNAL);
                this.columnTASK_LEVELING_ADJUSTS_ASSN = new System.Data.DataColumn("TASK_LEVELING_ADJUSTS_ASSN", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LEVELING_ADJUSTS_ASSN);
                this.columnTASK_IS_ACTIVE = new System.Data.DataColumn("TASK_IS_ACTIVE", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_ACTIVE);
                this.columnTASK_IS_MANUAL = new System.Data.DataColumn("TASK_IS_MANUAL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_MANUAL);
                this.columnTASK_START_DATE = new System.Data.DataColumn("TASK_START_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_START_DATE);
                this.columnTASK_FINISH_DATE = new System.Data.DataColumn("TASK_FINISH_DATE", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FINISH_DATE);
                this.columnTASK_DUR = new System.Data.DataColumn("TASK_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DUR);
                this.columnTASK_DUR_FMT = new System.Data.DataColumn("TASK_DUR_FMT", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DUR_FMT);
                this.columnTASK_START_TXT = new System.Data.DataColumn("TASK_START_TXT", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_START_TXT);
                this.columnTASK_FINISH_TXT = new System.Data.DataColumn("TASK_FINISH_TXT", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FINISH_TXT);
                this.columnTASK_DUR_TXT = new System.Data.DataColumn("TASK_DUR_TXT", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DUR_TXT);
                this.columnTASK_HIERARCHY = new System.Data.DataColumn("TASK_HIERARCHY", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_HIERARCHY);
                this.columnTASK_UID = new System.Data.DataColumn("TASK_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_UID);
                this.columnPROJ_UID = new System.Data.DataColumn("PROJ_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_UID);
                this.columnTB_BASE_COST = new System.Data.DataColumn("TB_BASE_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_COST);
                this.columnTB_BASE_BUDGET_WORK = new System.Data.DataColumn("TB_BASE_BUDGET_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_BUDGET_WORK);
                this.columnTB_BASE_BUDGET_COST = new System.Data.DataColumn("TB_BASE_BUDGET_COST", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_BUDGET_COST);
                this.columnTB_BASE_DUR = new System.Data.DataColumn("TB_BASE_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_DUR);
                this.columnTB_BASE_FINISH = new System.Data.DataColumn("TB_BASE_FINISH", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_FINISH);
                this.columnTB_BASE_START = new System.Data.DataColumn("TB_BASE_START", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_START);
                this.columnTB_BASE_COMMITMENT_FINISH = new System.Data.DataColumn("TB_BASE_COMMITMENT_FINISH", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_COMMITMENT_FINISH);
                this.columnTB_BASE_COMMITMENT_START = new System.Data.DataColumn("TB_BASE_COMMITMENT_START", typeof(System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_COMMITMENT_START);
                this.columnTB_BASE_WORK = new System.Data.DataColumn("TB_BASE_WORK", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_BASE_WORK);
                this.columnWSS_LISTITEM_UID = new System.Data.DataColumn("WSS_LISTITEM_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSS_LISTITEM_UID);
                this.Constraints.Add(new System.Data.UniqueConstraint("TasksKey", new System.Data.DataColumn[] {
                        this.columnPROJ_UID,
                        this.columnTASK_UID}, true));
                this.columnPROJ_UID.AllowDBNull = false;
                this.columnTASK_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TasksRow NewTasksRow() {
                return ((TasksRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new TasksRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(TasksRow);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleting(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.tasksRowDeleting != null)) {
                    this.tasksRowDeleting(this, new TasksRowChangeEvent(((TasksRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleted(System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.tasksRowDeleted != null)) {
                    this.tasksRowDeleted(this, new TasksRowChangeEvent(((TasksRow)(e.Row)), e.Action));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public static System.Xml.Schema.XmlSchemaComplexType GetTypedTableSchema(System.Xml.Schema.XmlSchemaSet xs) {
                System.Xml.Schema.XmlSchemaComplexType type = new System.Xml.Schema.XmlSchemaComplexType();
                System.Xml.Schema.XmlSchemaSequence sequence = new System.Xml.Schema.XmlSchemaSequence();
                StatusingDataSet ds = new StatusingDataSet();
                System.Xml.Schema.XmlSchemaAny any = new System.Xml.Schema.XmlSchemaAny();
                any.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1";
                sequence.Items.Add(any);
                System.Xml.Schema.XmlSchemaAttribute attribute = new System.Xml.Schema.XmlSchemaAttribute();
                attribute.Name = "tableTypeName";
                attribute.FixedValue = "TasksDataTable";
                type.Attributes.Add(attribute);
                type.Particle = sequence;
                System.Xml.Schema.XmlSchema dsSchema = ds.GetSchemaSerializable();
                if (!xs.Contains(dsSchema.TargetNamespace)) {
                    xs.Add(dsSchema);
                }
                return type;
            }
        }
        
        public partial class TasksRow : System.Data.DataRow {

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal TasksRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public delegate void TasksRowChangeEventHandler(object sender, TasksRowChangeEvent e);

        public class TasksRowChangeEvent : System.EventArgs {
            
            private TasksRow eventRow;
            
            private System.Data.DataRowAction eventAction;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TasksRowChangeEvent(TasksRow row, System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TasksRow Row {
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
