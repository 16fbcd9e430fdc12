/*
 * Adds insertion, composite-key lookup, enumeration and cloning to the typed task table nested in
 * ProjectDataSet. A caller either builds a TaskRow through NewRow and passes it to the
 * one-argument AddTaskRow, or passes every column value to the long AddTaskRow overload, which
 * fills a fresh row by position through ItemArray and appends it. FindByTASK_UIDPROJ_UID searches
 * the rows by primary key, so a key of TASK_UID then PROJ_UID has to be in place first. Clone
 * depends on CreateInstance returning a TaskDataTable and then on InitVars rebinding the cached
 * column fields by name, so the table's columns must exist under exactly the names InitVars looks
 * up. Warning 1591, about public members without XML documentation, is off from here until the
 * restore at the end.
 */
#pragma warning disable 1591

namespace SvcStatusing {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("ProjectDataSet")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class TaskDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            
            /// <summary>
            /// Event typed with TaskRowChangeEventHandler for the deleting phase of a task row. As
            /// a field-like event it holds no handlers and is null until one is attached, so any
            /// code that raises it has to check for null first.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event TaskRowChangeEventHandler TaskRowDeleting;
            
            /// <summary>
            /// Companion to TaskRowDeleting for the phase after a row has been deleted. It is also
            /// null until a handler is attached.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event TaskRowChangeEventHandler TaskRowDeleted;

            /// <summary>
            /// Appends a row the caller has already filled. The row must have come from this
            /// table's NewRow and must not already belong to a collection; DataRowCollection.Add
            /// throws ArgumentException for a row from another table or one added twice.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddTaskRow(TaskRow row) {
                // Adding the row raises the table's row-change events. When constraints are
                // enforced, a row whose TASK_UID and PROJ_UID pair already exists fails here with
                // a ConstraintException and is not added.
                this.Rows.Add(row);
            }
            
            /// <summary>
            /// Creates, fills and appends a task row in one call. Every parameter is a non-nullable
            /// value type except the strings, so this overload cannot store DBNull in a date,
            /// number, flag or Guid column. A caller who needs a null there builds the row with
            /// NewRow, sets the value, and uses the one-argument AddTaskRow instead.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TaskRow AddTaskRow(System.Guid PROJ_UID, System.Guid TASK_UID, System.Guid TASK_PARENT_UID, string TASK_NAME, int TASK_ID, bool TASK_IS_MILESTONE, bool TASK_IS_SUMMARY, bool TASK_IS_MARKED, bool TASK_IGNORES_RES_CAL, bool TASK_IS_EFFORT_DRIVEN, bool TASK_IS_CRITICAL, bool TASK_IS_EXTERNAL, bool TASK_IS_FROM_FINISH_SUBPROJ, bool TASK_IS_OVERALLOCATED, bool TASK_IS_RECURRING, bool TASK_IS_RECURRING_SUMMARY, bool TASK_IS_SUBPROJ, bool TASK_IS_READONLY_SUBPROJ, bool TASK_LOCKDOWN_BY_MANAGER, int TASK_LEVELING_DELAY, short TASK_LEVELING_DELAY_FMT, bool TASK_LEVELING_CAN_SPLIT, bool TASK_LEVELING_ADJUSTS_ASSN, bool TASK_DUR_IS_EST, int TASK_DUR, int TASK_DUR_FMT, int TASK_DUR_VAR, double TASK_EAC, double TASK_VAC, int TASK_ACT_DUR, int TASK_REM_DUR, short TASK_CONSTRAINT_TYPE, System.DateTime TASK_CONSTRAINT_DATE, System.DateTime TASK_ACT_START, System.DateTime TASK_ACT_FINISH, int TASK_PRIORITY, int TASK_PCT_COMP, int TASK_PCT_WORK_COMP, int TASK_TYPE, short TASK_FIXED_COST_ACCRUAL, System.DateTime TASK_DEADLINE, double TASK_WORK, double TASK_OVT_WORK, double TASK_REG_WORK, double TASK_ACT_WORK, double TASK_ACT_OVT_WORK, double TASK_REM_WORK, double TASK_REM_OVT_WORK, double TASK_COST, double TASK_OVT_COST, double TASK_FIXED_COST, double TASK_ACT_COST, double TASK_ACT_OVT_COST, double TASK_REM_COST, double TASK_REM_OVT_COST, int TASK_PHY_PCT_COMP, int TASK_EVMETHOD, int TASK_OUTLINE_LEVEL, string TASK_OUTLINE_NUM, System.Guid TASK_CAL_UID, System.DateTime TASK_START_DATE, int TASK_START_VAR, System.DateTime TASK_FINISH_DATE, int TASK_FINISH_VAR, System.DateTime TASK_RESUME_DATE, System.DateTime TASK_STOP_DATE, System.DateTime TASK_PRELEVELED_START, System.DateTime TASK_PRELEVELED_FINISH, System.DateTime TASK_EARLY_START, System.DateTime TASK_EARLY_FINISH, System.DateTime TASK_LATE_START, System.DateTime TASK_LATE_FINISH, System.DateTime TB_START, System.DateTime TB_FINISH, double TB_COST, double TB_WORK, int TB_DUR, short TB_DUR_FMT, double TASK_BCWS, double TASK_BCWP, double TASK_ACWP, int TASK_FREE_SLACK, int TASK_TOTAL_SLACK, bool TASK_HAS_LINKED_FIELDS, string TASK_WBS, int AddPosition, System.Guid AddAfterTaskUID, int DurationType, int WOBJ_DOC_REF_CNT, int WOBJ_ISSUE_REF_CNT, int WOBJ_RISK_REF_CNT, int WOBJ_OTHER_REF_CNT, System.DateTime CREATED_DATE, System.DateTime MOD_DATE, string PROJ_NAME, int PROJ_TYPE, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, System.Guid TASK_EXT_PROJ_UID, double TASK_BUDGET_COST, bool TASK_IS_NULL, double TASK_BUDGET_WORK, string TASK_CONTACT, double TASK_COST_VAR, double TASK_CPI, double TASK_CV, int TaskCVP, int TASK_START_SLACK, int TASK_FINISH_SLACK, string TASK_HYPERLINK_FRIENDLY_NAME, string TASK_HYPERLINK_ADDRESS, string TASK_HYPERLINK_SUB_ADDRESS, bool TASK_IS_ROLLED_UP, string TASK_NOTES, double TASK_SPI, double TASK_SV, int TaskSVP, double TASK_TCPI, double TASK_WORK_VAR, System.DateTime TASK_COMPLETE_THROUGH, bool TASK_IS_MANUAL, bool TASK_IS_ACTIVE, bool TASK_IS_DISPSUMMARY, System.DateTime TASK_SCHED_START, System.DateTime TASK_SCHED_FINISH, string TASK_START_TXT, string TASK_FINISH_TXT, int TASK_SCHED_DUR, int TASK_SCHED_DUR_FMT, string TASK_DUR_TXT, System.Guid StatusManager) {
                // NewRow creates a detached row that already has this table's schema and column
                // defaults. The cast holds only while the table produces TaskRow instances;
                // otherwise it throws InvalidCastException before any value is written.
                TaskRow rowTaskRow = ((TaskRow)(this.NewRow()));
                // The array has 132 entries, and each one goes to the column at the same index,
                // not to the column with the same name. PROJ_UID therefore lands in the column at
                // index 0, TASK_UID at index 1 and TASK_NAME at index 3. Reordering the
                // parameters, the entries or the table's columns silently puts values in the wrong
                // columns unless their types happen to clash.
                object[] columnValuesArray = new object[] {
                        PROJ_UID,
                        TASK_UID,
                        TASK_PARENT_UID,
                        TASK_NAME,
                        TASK_ID,
                        TASK_IS_MILESTONE,
                        TASK_IS_SUMMARY,
                        TASK_IS_MARKED,
                        TASK_IGNORES_RES_CAL,
                        TASK_IS_EFFORT_DRIVEN,
                        TASK_IS_CRITICAL,
                        TASK_IS_EXTERNAL,
                        TASK_IS_FROM_FINISH_SUBPROJ,
                        TASK_IS_OVERALLOCATED,
                        TASK_IS_RECURRING,
                        TASK_IS_RECURRING_SUMMARY,
                        TASK_IS_SUBPROJ,
                        TASK_IS_READONLY_SUBPROJ,
                        TASK_LOCKDOWN_BY_MANAGER,
                        TASK_LEVELING_DELAY,
                        TASK_LEVELING_DELAY_FMT,
                        TASK_LEVELING_CAN_SPLIT,
                        TASK_LEVELING_ADJUSTS_ASSN,
                        TASK_DUR_IS_EST,
                        TASK_DUR,
                        TASK_DUR_FMT,
                        TASK_DUR_VAR,
                        TASK_EAC,
                        TASK_VAC,
                        TASK_ACT_DUR,
                        TASK_REM_DUR,
                        TASK_CONSTRAINT_TYPE,
                        TASK_CONSTRAINT_DATE,
                        TASK_ACT_START,
                        TASK_ACT_FINISH,
                        TASK_PRIORITY,
                        TASK_PCT_COMP,
                        TASK_PCT_WORK_COMP,
                        TASK_TYPE,
                        TASK_FIXED_COST_ACCRUAL,
                        TASK_DEADLINE,
                        TASK_WORK,
                        TASK_OVT_WORK,
                        TASK_REG_WORK,
                        TASK_ACT_WORK,
                        TASK_ACT_OVT_WORK,
                        TASK_REM_WORK,
                        TASK_REM_OVT_WORK,
                        TASK_COST,
                        TASK_OVT_COST,
                        TASK_FIXED_COST,
                        TASK_ACT_COST,
                        TASK_ACT_OVT_COST,
                        TASK_REM_COST,
                        TASK_REM_OVT_COST,
                        TASK_PHY_PCT_COMP,
                        TASK_EVMETHOD,
                        TASK_OUTLINE_LEVEL,
                        TASK_OUTLINE_NUM,
                        TASK_CAL_UID,
                        TASK_START_DATE,
                        TASK_START_VAR,
                        TASK_FINISH_DATE,
                        TASK_FINISH_VAR,
                        TASK_RESUME_DATE,
                        TASK_STOP_DATE,
                        TASK_PRELEVELED_START,
                        TASK_PRELEVELED_FINISH,
                        TASK_EARLY_START,
                        TASK_EARLY_FINISH,
                        TASK_LATE_START,
                        TASK_LATE_FINISH,
                        TB_START,
                        TB_FINISH,
                        TB_COST,
                        TB_WORK,
                        TB_DUR,
                        TB_DUR_FMT,
                        TASK_BCWS,
                        TASK_BCWP,
                        TASK_ACWP,
                        TASK_FREE_SLACK,
                        TASK_TOTAL_SLACK,
                        TASK_HAS_LINKED_FIELDS,
                        TASK_WBS,
                        AddPosition,
                        AddAfterTaskUID,
                        DurationType,
                        WOBJ_DOC_REF_CNT,
                        WOBJ_ISSUE_REF_CNT,
                        WOBJ_RISK_REF_CNT,
                        WOBJ_OTHER_REF_CNT,
                        CREATED_DATE,
                        MOD_DATE,
                        PROJ_NAME,
                        PROJ_TYPE,
                        PROJ_OPT_CURRENCY_DIGITS,
                        PROJ_OPT_CURRENCY_POSITION,
                        PROJ_OPT_CURRENCY_SYMBOL,
                        TASK_EXT_PROJ_UID,
                        TASK_BUDGET_COST,
                        TASK_IS_NULL,
                        TASK_BUDGET_WORK,
                        TASK_CONTACT,
                        TASK_COST_VAR,
                        TASK_CPI,
                        TASK_CV,
                        TaskCVP,
                        TASK_START_SLACK,
                        TASK_FINISH_SLACK,
                        TASK_HYPERLINK_FRIENDLY_NAME,
                        TASK_HYPERLINK_ADDRESS,
                        TASK_HYPERLINK_SUB_ADDRESS,
                        TASK_IS_ROLLED_UP,
                        TASK_NOTES,
                        TASK_SPI,
                        TASK_SV,
                        TaskSVP,
                        TASK_TCPI,
                        TASK_WORK_VAR,
                        TASK_COMPLETE_THROUGH,
                        TASK_IS_MANUAL,
                        TASK_IS_ACTIVE,
                        TASK_IS_DISPSUMMARY,
                        TASK_SCHED_START,
                        TASK_SCHED_FINISH,
                        TASK_START_TXT,
                        TASK_FINISH_TXT,
                        TASK_SCHED_DUR,
                        TASK_SCHED_DUR_FMT,
                        TASK_DUR_TXT,
                        StatusManager};
                // Setting ItemArray converts each value to its column's type and throws
                // ArgumentException on a mismatch, or on an array longer than the column list. The
                // row stays detached until the Add below, so a failure here leaves the table
                // unchanged.
                rowTaskRow.ItemArray = columnValuesArray;
                // The row joins the table only at this point, after all 132 values are set. Key
                // and other constraint checks therefore see the complete row rather than a
                // half-filled one.
                this.Rows.Add(rowTaskRow);
                // Returns the same instance that is now in Rows, so later edits through it change
                // the stored row directly.
                return rowTaskRow;
            }
            
            /// <summary>
            /// Looks up a single task by its composite key. Both Guids must match; a row with the
            /// right TASK_UID but another PROJ_UID is not returned.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public TaskRow FindByTASK_UIDPROJ_UID(System.Guid TASK_UID, System.Guid PROJ_UID) {
                // Rows.Find pairs the array with the primary-key columns by position, so the key
                // must be TASK_UID first and PROJ_UID second, even though PROJ_UID is the first
                // column. For example, with a stored row t1/p1, a call with (t1, p1) returns that
                // row and a call with (t1, p2) returns null. Find throws
                // MissingPrimaryKeyException if the table has no primary key.
                return ((TaskRow)(this.Rows.Find(new object[] {
                            TASK_UID,
                            PROJ_UID})));
            }

            /// <summary>
            /// Implements the non-generic IEnumerable, so a foreach can run over the table itself
            /// instead of over Rows. It is virtual, so a derived table may supply its own sequence.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual global::System.Collections.IEnumerator GetEnumerator() {
                // Returns the row collection's enumerator unchanged. Its items are typed as
                // object, so callers cast each one to TaskRow to reach the typed properties.
                return this.Rows.GetEnumerator();
            }
            
            /// <summary>
            /// Produces an empty table with the same schema, typed as TaskDataTable so callers keep
            /// the typed members.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override global::System.Data.DataTable Clone() {
                // base.Clone obtains the new instance through CreateInstance and copies the schema
                // into it. The cast succeeds only because CreateInstance returns a TaskDataTable.
                TaskDataTable cln = ((TaskDataTable)(base.Clone()));
                // Refreshes the clone's cached column fields from its own Columns by name. This
                // ensures the typed members of the copy read and write the copy's columns.
                cln.InitVars();
                return cln;
            }
            
            /// <summary>
            /// DataTable calls this when it needs a new table of the same kind, as in Clone and
            /// Copy. Returning the derived type keeps those copies typed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override global::System.Data.DataTable CreateInstance() {
                // The copy starts from the parameterless constructor; base.Clone then copies the
                // schema onto the new object.
                return new TaskDataTable();
            }
            
            /// <summary>
            /// Looks up each column by its exact schema name and stores it in the matching field,
            /// so typed access does not search by name on every call. The DataColumnCollection
            /// indexer returns null for a name it cannot find, so a renamed or missing column
            /// leaves its field null with no error here. The failure shows up later, when code uses
            /// that field.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                // Each lookup goes by name rather than by index, so these fields stay correct even
                // if the column order changes. The positional ItemArray fill in AddTaskRow, by
                // contrast, does not survive a change in column order.
                this.columnPROJ_UID = base.Columns["PROJ_UID"];
                this.columnTASK_UID = base.Columns["TASK_UID"];
                this.columnTASK_PARENT_UID = base.Columns["TASK_PARENT_UID"];
                this.columnTASK_NAME = base.Columns["TASK_NAME"];
                this.columnTASK_ID = base.Columns["TASK_ID"];
                this.columnTASK_IS_MILESTONE = base.Columns["TASK_IS_MILESTONE"];
                this.columnTASK_IS_SUMMARY = base.Columns["TASK_IS_SUMMARY"];
                this.columnTASK_IS_MARKED = base.Columns["TASK_IS_MARKED"];
                this.columnTASK_IGNORES_RES_CAL = base.Columns["TASK_IGNORES_RES_CAL"];
                this.columnTASK_IS_EFFORT_DRIVEN = base.Columns["TASK_IS_EFFORT_DRIVEN"];
                this.columnTASK_IS_CRITICAL = base.Columns["TASK_IS_CRITICAL"];
                this.columnTASK_IS_EXTERNAL = base.Columns["TASK_IS_EXTERNAL"];
                this.columnTASK_IS_FROM_FINISH_SUBPROJ = base.Columns["TASK_IS_FROM_FINISH_SUBPROJ"];
                this.columnTASK_IS_OVERALLOCATED = base.Columns["TASK_IS_OVERALLOCATED"];
                this.columnTASK_IS_RECURRING = base.Columns["TASK_IS_RECURRING"];
                this.columnTASK_IS_RECURRING_SUMMARY = base.Columns["TASK_IS_RECURRING_SUMMARY"];
                this.columnTASK_IS_SUBPROJ = base.Columns["TASK_IS_SUBPROJ"];
                this.columnTASK_IS_READONLY_SUBPROJ = base.Columns["TASK_IS_READONLY_SUBPROJ"];
                this.columnTASK_LOCKDOWN_BY_MANAGER = base.Columns["TASK_LOCKDOWN_BY_MANAGER"];
                this.columnTASK_LEVELING_DELAY = base.Columns["TASK_LEVELING_DELAY"];
                this.columnTASK_LEVELING_DELAY_FMT = base.Columns["TASK_LEVELING_DELAY_FMT"];
                this.columnTASK_LEVELING_CAN_SPLIT = base.Columns["TASK_LEVELING_CAN_SPLIT"];
                this.columnTASK_LEVELING_ADJUSTS_ASSN = base.Columns["TASK_LEVELING_ADJUSTS_ASSN"];
                this.columnTASK_DUR_IS_EST = base.Columns["TASK_DUR_IS_EST"];
                this.columnTASK_DUR = base.Columns["TASK_DUR"];
                this.columnTASK_DUR_FMT = base.Columns["TASK_DUR_FMT"];
                this.columnTASK_DUR_VAR = base.Columns["TASK_DUR_VAR"];
                this.columnTASK_EAC = base.Columns["TASK_EAC"];
                this.columnTASK_VAC = base.Columns["TASK_VAC"];
                this.columnTASK_ACT_DUR = base.Columns["TASK_ACT_DUR"];
                this.columnTASK_REM_DUR = base.Columns["TASK_REM_DUR"];
                this.columnTASK_CONSTRAINT_TYPE = base.Columns["TASK_CONSTRAINT_TYPE"];
                this.columnTASK_CONSTRAINT_DATE = base.Columns["TASK_CONSTRAINT_DATE"];
                this.columnTASK_ACT_START = base.Columns["TASK_ACT_START"];
                this.columnTASK_ACT_FINISH = base.Columns["TASK_ACT_FINISH"];
                this.columnTASK_PRIORITY = base.Columns["TASK_PRIORITY"];
                this.columnTASK_PCT_COMP = base.Columns["TASK_PCT_COMP"];
                this.columnTASK_PCT_WORK_COMP = base.Columns["TASK_PCT_WORK_COMP"];
                this.columnTASK_TYPE = base.Columns["TASK_TYPE"];
                this.columnTASK_FIXED_COST_ACCRUAL = base.Columns["TASK_FIXED_COST_ACCRUAL"];
                this.columnTASK_DEADLINE = base.Columns["TASK_DEADLINE"];
                this.columnTASK_WORK = base.Columns["TASK_WORK"];
                this.columnTASK_OVT_WORK = base.Columns["TASK_OVT_WORK"];
                this.columnTASK_REG_WORK = base.Columns["TASK_REG_WORK"];
                this.columnTASK_ACT_WORK = base.Columns["TASK_ACT_WORK"];
                this.columnTASK_ACT_OVT_WORK = base.Columns["TASK_ACT_OVT_WORK"];
                this.columnTASK_REM_WORK = base.Columns["TASK_REM_WORK"];
                this.columnTASK_REM_OVT_WORK = base.Columns["TASK_REM_OVT_WORK"];
                this.columnTASK_COST = base.Columns["TASK_COST"];
                this.columnTASK_OVT_COST = base.Columns["TASK_OVT_COST"];
                this.columnTASK_FIXED_COST = base.Columns["TASK_FIXED_COST"];
                this.columnTASK_ACT_COST = base.Columns["TASK_ACT_COST"];
                this.columnTASK_ACT_OVT_COST = base.Columns["TASK_ACT_OVT_COST"];
                this.columnTASK_REM_COST = base.Columns["TASK_REM_COST"];
                this.columnTASK_REM_OVT_COST = base.Columns["TASK_REM_OVT_COST"];
                this.columnTASK_PHY_PCT_COMP = base.Columns["TASK_PHY_PCT_COMP"];
                this.columnTASK_EVMETHOD = base.Columns["TASK_EVMETHOD"];
                this.columnTASK_OUTLINE_LEVEL = base.Columns["TASK_OUTLINE_LEVEL"];
                this.columnTASK_OUTLINE_NUM = base.Columns["TASK_OUTLINE_NUM"];
                this.columnTASK_CAL_UID = base.Columns["TASK_CAL_UID"];
                this.columnTASK_START_DATE = base.Columns["TASK_START_DATE"];
                this.columnTASK_START_VAR = base.Columns["TASK_START_VAR"];
                this.columnTASK_FINISH_DATE = base.Columns["TASK_FINISH_DATE"];
                this.columnTASK_FINISH_VAR = base.Columns["TASK_FINISH_VAR"];
                this.columnTASK_RESUME_DATE = base.Columns["TASK_RESUME_DATE"];
                this.columnTASK_STOP_DATE = base.Columns["TASK_STOP_DATE"];
                this.columnTASK_PRELEVELED_START = base.Columns["TASK_PRELEVELED_START"];
                this.columnTASK_PRELEVELED_FINISH = base.Columns["TASK_PRELEVELED_FINISH"];
                this.columnTASK_EARLY_START = base.Columns["TASK_EARLY_START"];
                this.columnTASK_EARLY_FINISH = base.Columns["TASK_EARLY_FINISH"];
                this.columnTASK_LATE_START = base.Columns["TASK_LATE_START"];
                this.columnTASK_LATE_FINISH = base.Columns["TASK_LATE_FINISH"];
                this.columnTB_START = base.Columns["TB_START"];
                this.columnTB_FINISH = base.Columns["TB_FINISH"];
                this.columnTB_COST = base.Columns["TB_COST"];
                this.columnTB_WORK = base.Columns["TB_WORK"];
                this.columnTB_DUR = base.Columns["TB_DUR"];
                this.columnTB_DUR_FMT = base.Columns["TB_DUR_FMT"];
                this.columnTASK_BCWS = base.Columns["TASK_BCWS"];
                this.columnTASK_BCWP = base.Columns["TASK_BCWP"];
                this.columnTASK_ACWP = base.Columns["TASK_ACWP"];
                this.columnTASK_FREE_SLACK = base.Columns["TASK_FREE_SLACK"];
                this.columnTASK_TOTAL_SLACK = base.Columns["TASK_TOTAL_SLACK"];
                this.columnTASK_HAS_LINKED_FIELDS = base.Columns["TASK_HAS_LINKED_FIELDS"];
                this.columnTASK_WBS = base.Columns["TASK_WBS"];
                // AddPosition, AddAfterTaskUID and DurationType are looked up with the casing
                // shown here. Renaming a column, including a change of case alone, must be matched
                // in this string.
                this.columnAddPosition = base.Columns["AddPosition"];
                this.columnAddAfterTaskUID = base.Columns["AddAfterTaskUID"];
                this.columnDurationType = base.Columns["DurationType"];
                this.columnWOBJ_DOC_REF_CNT = base.Columns["WOBJ_DOC_REF_CNT"];
                this.columnWOBJ_ISSUE_REF_CNT = base.Columns["WOBJ_ISSUE_REF_CNT"];
                this.columnWOBJ_RISK_REF_CNT = base.Columns["WOBJ_RISK_REF_CNT"];
                this.columnWOBJ_OTHER_REF_CNT = base.Columns["WOBJ_OTHER_REF_CNT"];
                this.columnCREATED_DATE = base.Columns["CREATED_DATE"];
                this.columnMOD_DATE = base.Columns["MOD_DATE"];
                this.columnPROJ_NAME = base.Columns["PROJ_NAME"];
                this.columnPROJ_TYPE = base.Columns["PROJ_TYPE"];
                this.columnPROJ_OPT_CURRENCY_DIGITS = base.Columns["PROJ_OPT_CURRENCY_DIGITS"];
                this.columnPROJ_OPT_CURRENCY_POSITION = base.Columns["PROJ_OPT_CURRENCY_POSITION"];
                this.columnPROJ_OPT_CURRENCY_SYMBOL = base.Columns["PROJ_OPT_CURRENCY_SYMBOL"];
                this.columnTASK_EXT_PROJ_UID = base.Columns["TASK_EXT_PROJ_UID"];
                this.columnTASK_BUDGET_COST = base.Columns["TASK_BUDGET_COST"];
                this.columnTASK_IS_NULL = base.Columns["TASK_IS_NULL"];
                this.columnTASK_BUDGET_WORK = base.Columns["TASK_BUDGET_WORK"];
                this.columnTASK_CONTACT = base.Columns["TASK_CONTACT"];
                this.columnTASK_COST_VAR = base.Columns["TASK_COST_VAR"];
                this.columnTASK_CPI = base.Columns["TASK_CPI"];
                this.columnTASK_CV = base.Columns["TASK_CV"];
                // TaskCVP and, further down, TaskSVP use mixed case, unlike the upper-case names
                // around them. The strings here must keep that exact spelling to find those
                // columns.
                this.columnTaskCVP = base.Columns["TaskCVP"];
                this.columnTASK_START_SLACK = base.Columns["TASK_START_SLACK"];
                this.columnTASK_FINISH_SLACK = base.Columns["TASK_FINISH_SLACK"];
                this.columnTASK_HYPERLINK_FRIENDLY_NAME = base.Columns["TASK_HYPERLINK_FRIENDLY_NAME"];
                this.columnTASK_HYPERLINK_ADDRESS = base.Columns["TASK_HYPERLINK_ADDRESS"];
                this.columnTASK_HYPERLINK_SUB_ADDRESS = base.Columns["TASK_HYPERLINK_SUB_ADDRESS"];
                this.columnTASK_IS_ROLLED_UP = base.Columns["TASK_IS_ROLLED_UP"];
                this.columnTASK_NOTES = base.Columns["TASK_NOTES"];
                this.columnTASK_SPI = base.Columns["TASK_SPI"];
                this.columnTASK_SV = base.Columns["TASK_SV"];
                this.columnTaskSVP = base.Columns["TaskSVP"];
                this.columnTASK_TCPI = base.Columns["TASK_TCPI"];
                this.columnTASK_WORK_VAR = base.Columns["TASK_WORK_VAR"];
                this.columnTASK_COMPLETE_THROUGH = base.Columns["TASK_COMPLETE_THROUGH"];
                this.columnTASK_IS_MANUAL = base.Columns["TASK_IS_MANUAL"];
                this.columnTASK_IS_ACTIVE = base.Columns["TASK_IS_ACTIVE"];
                this.columnTASK_IS_DISPSUMMARY = base.Columns["TASK_IS_DISPSUMMARY"];
                this.columnTASK_SCHED_START = base.Columns["TASK_SCHED_START"];
                this.columnTASK_SCHED_FINISH = base.Columns["TASK_SCHED_FINISH"];
                this.columnTASK_START_TXT = base.Columns["TASK_START_TXT"];
                this.columnTASK_FINISH_TXT = base.Columns["TASK_FINISH_TXT"];
                this.columnTASK_SCHED_DUR = base.Columns["TASK_SCHED_DUR"];
                this.columnTASK_SCHED_DUR_FMT = base.Columns["TASK_SCHED_DUR_FMT"];
                this.columnTASK_DUR_TXT = base.Columns["TASK_DUR_TXT"];
                // StatusManager is the last of the 132 lookups and matches the last entry in the
                // AddTaskRow value array. A column added to the table needs a line here and a
                // field of its own, and for the positional fill it also needs an entry in the
                // value array at its column index.
                this.columnStatusManager = base.Columns["StatusManager"];
            }
        }
    }
}

#pragma warning restore 1591
