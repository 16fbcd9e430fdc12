/*
 * Holds the assignment table of the project data set. It is a DataTable whose typed column fields
 * are bound by name in InitVars, plus helpers that add rows, look rows up by a two-part key and
 * enumerate them. Rows enter either as ready-made AssignmentRow objects or as one long argument
 * list copied by position into a new row. Clone and CreateInstance work together so that copies
 * stay of this type and have their column fields rebound. The AssignmentRowDeleting and
 * AssignmentRowDeleted events keep their handler chains with compare-and-swap loops, so
 * subscribers on different threads don't overwrite each other's changes.
 */
namespace SvcStatusing {
    using System.Data;
    

    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class AssignmentDataTable : DataTable, System.Collections.IEnumerable {

            /// <summary>
            /// Caches each column of this table in its field by looking it up by name in
            /// base.Columns. The string indexer returns null for a name the table lacks, so a
            /// misspelled or missing column leaves its field null rather than throwing here. The
            /// failure only shows up later, when that field is used. Because lookup is by name, the
            /// order of these assignments does not matter. Clone calls this again on the copy so
            /// that the fields refer to the copy's own columns.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnPROJ_UID = base.Columns["PROJ_UID"];
                this.columnTASK_UID = base.Columns["TASK_UID"];
                this.columnASSN_UID = base.Columns["ASSN_UID"];
                this.columnRES_UID = base.Columns["RES_UID"];
                this.columnASSN_PARENT_UID = base.Columns["ASSN_PARENT_UID"];
                this.columnASSN_ACT_START = base.Columns["ASSN_ACT_START"];
                this.columnASSN_ACT_FINISH = base.Columns["ASSN_ACT_FINISH"];
                this.columnASSN_WORK_CONTOUR = base.Columns["ASSN_WORK_CONTOUR"];
                this.columnASSN_DELAY = base.Columns["ASSN_DELAY"];
                this.columnASSN_LEVELING_DELAY = base.Columns["ASSN_LEVELING_DELAY"];
                this.columnASSN_COST_RATE_TABLE = base.Columns["ASSN_COST_RATE_TABLE"];
                this.columnASSN_UNITS = base.Columns["ASSN_UNITS"];
                this.columnASSN_WORK = base.Columns["ASSN_WORK"];
                this.columnASSN_ACT_WORK = base.Columns["ASSN_ACT_WORK"];
                this.columnASSN_REG_WORK = base.Columns["ASSN_REG_WORK"];
                this.columnASSN_OVT_WORK = base.Columns["ASSN_OVT_WORK"];
                this.columnASSN_REM_WORK = base.Columns["ASSN_REM_WORK"];
                this.columnASSN_ACT_OVT_WORK = base.Columns["ASSN_ACT_OVT_WORK"];
                this.columnASSN_REM_OVT_WORK = base.Columns["ASSN_REM_OVT_WORK"];
                this.columnASSN_START_DATE = base.Columns["ASSN_START_DATE"];
                this.columnASSN_FINISH_DATE = base.Columns["ASSN_FINISH_DATE"];
                this.columnAB_WORK = base.Columns["AB_WORK"];
                this.columnAB_START = base.Columns["AB_START"];
                this.columnAB_FINISH = base.Columns["AB_FINISH"];
                this.columnAB_COST_PER_USE = base.Columns["AB_COST_PER_USE"];
                this.columnAB_COST = base.Columns["AB_COST"];
                this.columnASSN_RESUME_DATE = base.Columns["ASSN_RESUME_DATE"];
                this.columnASSN_STOP_DATE = base.Columns["ASSN_STOP_DATE"];
                this.columnASSN_ENTSUMPROJID = base.Columns["ASSN_ENTSUMPROJID"];
                this.columnASSN_COST = base.Columns["ASSN_COST"];
                this.columnASSN_ACT_COST = base.Columns["ASSN_ACT_COST"];
                this.columnASSN_ACT_OVT_COST = base.Columns["ASSN_ACT_OVT_COST"];
                this.columnASSN_REM_COST = base.Columns["ASSN_REM_COST"];
                this.columnASSN_REM_OVT_COST = base.Columns["ASSN_REM_OVT_COST"];
                this.columnASSN_OVT_COST = base.Columns["ASSN_OVT_COST"];
                this.columnTASK_NAME = base.Columns["TASK_NAME"];
                this.columnRES_NAME = base.Columns["RES_NAME"];
                this.columnASSN_PCT_WORK_COMPLETE = base.Columns["ASSN_PCT_WORK_COMPLETE"];
                this.columnASSN_ACWP = base.Columns["ASSN_ACWP"];
                this.columnASSN_BCWP = base.Columns["ASSN_BCWP"];
                this.columnASSN_BCWS = base.Columns["ASSN_BCWS"];
                this.columnASSN_BOOKING_TYPE = base.Columns["ASSN_BOOKING_TYPE"];
                this.columnASSN_DEMAND_REQ = base.Columns["ASSN_DEMAND_REQ"];
                this.columnASSN_MATERIAL_RATE_FMT = base.Columns["ASSN_MATERIAL_RATE_FMT"];
                this.columnASSN_DELAY_FMT = base.Columns["ASSN_DELAY_FMT"];
                this.columnASSN_START_VAR = base.Columns["ASSN_START_VAR"];
                this.columnASSN_FINISH_VAR = base.Columns["ASSN_FINISH_VAR"];
                this.columnASSN_HAS_LINKED_FIELDS = base.Columns["ASSN_HAS_LINKED_FIELDS"];
                this.columnWASSN_LOCKDOWN_BY_MANAGER = base.Columns["WASSN_LOCKDOWN_BY_MANAGER"];
                this.columnASSN_IS_CONFIRMED = base.Columns["ASSN_IS_CONFIRMED"];
                this.columnASSN_IS_PUBLISHED = base.Columns["ASSN_IS_PUBLISHED"];
                this.columnASSN_IS_OVERALLOCATED = base.Columns["ASSN_IS_OVERALLOCATED"];
                this.columnASSN_RES_TYPE = base.Columns["ASSN_RES_TYPE"];
                this.columnASSN_RESPONSE_PENDING = base.Columns["ASSN_RESPONSE_PENDING"];
                this.columnASSN_UPDATE_NEEDED = base.Columns["ASSN_UPDATE_NEEDED"];
                this.columnRES_UID_OWNER = base.Columns["RES_UID_OWNER"];
                this.columnASSN_BUDGET_COST = base.Columns["ASSN_BUDGET_COST"];
                this.columnASSN_BUDGET_WORK = base.Columns["ASSN_BUDGET_WORK"];
                this.columnPROJ_NAME = base.Columns["PROJ_NAME"];
                this.columnPROJ_OPT_CURRENCY_DIGITS = base.Columns["PROJ_OPT_CURRENCY_DIGITS"];
                this.columnPROJ_OPT_CURRENCY_POSITION = base.Columns["PROJ_OPT_CURRENCY_POSITION"];
                this.columnPROJ_OPT_CURRENCY_SYMBOL = base.Columns["PROJ_OPT_CURRENCY_SYMBOL"];
                this.columnASSN_COST_VAR = base.Columns["ASSN_COST_VAR"];
                this.columnASSN_CV = base.Columns["ASSN_CV"];
                this.columnASSN_HYPERLINK_FRIENDLY_NAME = base.Columns["ASSN_HYPERLINK_FRIENDLY_NAME"];
                this.columnASSN_HYPERLINK_ADDRESS = base.Columns["ASSN_HYPERLINK_ADDRESS"];
                this.columnAssignmentHyperlinkHref = base.Columns["AssignmentHyperlinkHref"];
                this.columnASSN_NOTES = base.Columns["ASSN_NOTES"];
                this.columnASSN_SV = base.Columns["ASSN_SV"];
                this.columnASSN_VAC = base.Columns["ASSN_VAC"];
                this.columnASSN_WORK_VAR = base.Columns["ASSN_WORK_VAR"];
                this.columnRES_MATERIAL_LABEL = base.Columns["RES_MATERIAL_LABEL"];
                this.columnRES_BOOKING_TYPE = base.Columns["RES_BOOKING_TYPE"];
                this.columnRES_TYPE = base.Columns["RES_TYPE"];
                this.columnRES_GROUP = base.Columns["RES_GROUP"];
                this.columnResourceIsGeneric = base.Columns["ResourceIsGeneric"];
                this.columnMOD_DATE = base.Columns["MOD_DATE"];
                this.columnCREATED_DATE = base.Columns["CREATED_DATE"];
            }
            
            /// <summary>
            /// Appends a row already built for this table, for example one from NewRow.
            /// DataRowCollection.Add rejects a row that belongs to another table or is already in
            /// this one, and it enforces the table's constraints. So a duplicate key or a null in a
            /// non-nullable column raises an exception here, and the row is not added.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void AddAssignmentRow(AssignmentRow row) {
                this.Rows.Add(row);
            }
            
            /// <summary>
            /// Builds and appends a row from one value per column. Every parameter except the
            /// strings is a non-nullable value type, so this overload cannot leave those columns as
            /// DBNull. To leave such a column empty, create the row with NewRow, set only the known
            /// values and pass it to the other overload.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRow AddAssignmentRow(System.Guid PROJ_UID, System.Guid TASK_UID, System.Guid ASSN_UID, System.Guid RES_UID, System.Guid ASSN_PARENT_UID, System.DateTime ASSN_ACT_START, System.DateTime ASSN_ACT_FINISH, int ASSN_WORK_CONTOUR, int ASSN_DELAY, int ASSN_LEVELING_DELAY, int ASSN_COST_RATE_TABLE, double ASSN_UNITS, double ASSN_WORK, double ASSN_ACT_WORK, double ASSN_REG_WORK, double ASSN_OVT_WORK, double ASSN_REM_WORK, double ASSN_ACT_OVT_WORK, double ASSN_REM_OVT_WORK, System.DateTime ASSN_START_DATE, System.DateTime ASSN_FINISH_DATE, double AB_WORK, System.DateTime AB_START, System.DateTime AB_FINISH, double AB_COST_PER_USE, double AB_COST, System.DateTime ASSN_RESUME_DATE, System.DateTime ASSN_STOP_DATE, int ASSN_ENTSUMPROJID, double ASSN_COST, double ASSN_ACT_COST, double ASSN_ACT_OVT_COST, double ASSN_REM_COST, double ASSN_REM_OVT_COST, double ASSN_OVT_COST, string TASK_NAME, string RES_NAME, int ASSN_PCT_WORK_COMPLETE, double ASSN_ACWP, double ASSN_BCWP, double ASSN_BCWS, short ASSN_BOOKING_TYPE, byte ASSN_DEMAND_REQ, short ASSN_MATERIAL_RATE_FMT, short ASSN_DELAY_FMT, int ASSN_START_VAR, int ASSN_FINISH_VAR, bool ASSN_HAS_LINKED_FIELDS, bool WASSN_LOCKDOWN_BY_MANAGER, bool ASSN_IS_CONFIRMED, bool ASSN_IS_PUBLISHED, bool ASSN_IS_OVERALLOCATED, bool ASSN_RES_TYPE, bool ASSN_RESPONSE_PENDING, bool ASSN_UPDATE_NEEDED, System.Guid RES_UID_OWNER, double ASSN_BUDGET_COST, double ASSN_BUDGET_WORK, string PROJ_NAME, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, double ASSN_COST_VAR, double ASSN_CV, string ASSN_HYPERLINK_FRIENDLY_NAME, string ASSN_HYPERLINK_ADDRESS, string AssignmentHyperlinkHref, string ASSN_NOTES, double ASSN_SV, double ASSN_VAC, double ASSN_WORK_VAR, string RES_MATERIAL_LABEL, int RES_BOOKING_TYPE, int RES_TYPE, string RES_GROUP, bool ResourceIsGeneric, System.DateTime MOD_DATE, System.DateTime CREATED_DATE) {
                // NewRow gives a detached row shaped by this table's schema; the cast relies on
                // this table producing AssignmentRow instances.
                AssignmentRow rowAssignmentRow = ((AssignmentRow)(this.NewRow()));
                // The 78 values are assigned by position, not by name, so this order must match
                // the table's column order exactly. A mismatch puts values in the wrong columns,
                // or throws when a value can't be converted to its column's type, such as a Guid
                // landing in a double column.
                object[] columnValuesArray = new object[] {
                        PROJ_UID,
                        TASK_UID,
                        ASSN_UID,
                        RES_UID,
                        ASSN_PARENT_UID,
                        ASSN_ACT_START,
                        ASSN_ACT_FINISH,
                        ASSN_WORK_CONTOUR,
                        ASSN_DELAY,
                        ASSN_LEVELING_DELAY,
                        ASSN_COST_RATE_TABLE,
                        ASSN_UNITS,
                        ASSN_WORK,
                        ASSN_ACT_WORK,
                        ASSN_REG_WORK,
                        ASSN_OVT_WORK,
                        ASSN_REM_WORK,
                        ASSN_ACT_OVT_WORK,
                        ASSN_REM_OVT_WORK,
                        ASSN_START_DATE,
                        ASSN_FINISH_DATE,
                        AB_WORK,
                        AB_START,
                        AB_FINISH,
                        AB_COST_PER_USE,
                        AB_COST,
                        ASSN_RESUME_DATE,
                        ASSN_STOP_DATE,
                        ASSN_ENTSUMPROJID,
                        ASSN_COST,
                        ASSN_ACT_COST,
                        ASSN_ACT_OVT_COST,
                        ASSN_REM_COST,
                        ASSN_REM_OVT_COST,
                        ASSN_OVT_COST,
                        TASK_NAME,
                        RES_NAME,
                        ASSN_PCT_WORK_COMPLETE,
                        ASSN_ACWP,
                        ASSN_BCWP,
                        ASSN_BCWS,
                        ASSN_BOOKING_TYPE,
                        ASSN_DEMAND_REQ,
                        ASSN_MATERIAL_RATE_FMT,
                        ASSN_DELAY_FMT,
                        ASSN_START_VAR,
                        ASSN_FINISH_VAR,
                        ASSN_HAS_LINKED_FIELDS,
                        WASSN_LOCKDOWN_BY_MANAGER,
                        ASSN_IS_CONFIRMED,
                        ASSN_IS_PUBLISHED,
                        ASSN_IS_OVERALLOCATED,
                        ASSN_RES_TYPE,
                        ASSN_RESPONSE_PENDING,
                        ASSN_UPDATE_NEEDED,
                        RES_UID_OWNER,
                        ASSN_BUDGET_COST,
                        ASSN_BUDGET_WORK,
                        PROJ_NAME,
                        PROJ_OPT_CURRENCY_DIGITS,
                        PROJ_OPT_CURRENCY_POSITION,
                        PROJ_OPT_CURRENCY_SYMBOL,
                        ASSN_COST_VAR,
                        ASSN_CV,
                        ASSN_HYPERLINK_FRIENDLY_NAME,
                        ASSN_HYPERLINK_ADDRESS,
                        AssignmentHyperlinkHref,
                        ASSN_NOTES,
                        ASSN_SV,
                        ASSN_VAC,
                        ASSN_WORK_VAR,
                        RES_MATERIAL_LABEL,
                        RES_BOOKING_TYPE,
                        RES_TYPE,
                        RES_GROUP,
                        ResourceIsGeneric,
                        MOD_DATE,
                        CREATED_DATE};
                // Setting ItemArray converts and stores each value in column order; an array
                // longer than the column count throws ArgumentException before anything reaches
                // the table.
                rowAssignmentRow.ItemArray = columnValuesArray;
                // Constraint checks, such as the primary key, happen on Add. If one fails, the
                // exception propagates and the row is never returned.
                this.Rows.Add(rowAssignmentRow);
                return rowAssignmentRow;
            }
            
            /// <summary>
            /// Looks up a row through Rows.Find, passing ASSN_UID first and PROJ_UID second. Find
            /// matches these values against the primary key columns in that order, so the table
            /// needs a two-column primary key in the same order, or Find throws. It returns null
            /// when no row matches, for example a known assignment ID paired with the wrong project
            /// ID.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRow FindByASSN_UIDPROJ_UID(System.Guid ASSN_UID, System.Guid PROJ_UID) {
                return ((AssignmentRow)(this.Rows.Find(new object[] {
                            ASSN_UID,
                            PROJ_UID})));
            }
            
            /// <summary>
            /// Lets foreach run over the table itself. The rows come back typed as object, so
            /// callers cast each one to AssignmentRow.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }
            
            /// <summary>
            /// base.Clone copies the schema, not the data, into a new instance obtained from
            /// CreateInstance, which is why the cast to AssignmentDataTable holds. InitVars then
            /// rebinds the column fields by name, so typed access on the clone reads the clone's
            /// columns and not this table's.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override DataTable Clone() {
                AssignmentDataTable cln = ((AssignmentDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }
            
            /// <summary>
            /// DataTable calls this when it needs a blank table of the same kind, as in Clone and
            /// Copy. Returning a plain DataTable instead would make the cast in Clone fail.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override DataTable CreateInstance() {
                return new AssignmentDataTable();
            }

            /// <summary>
            /// Subscribing and unsubscribing need no lock. Each pass reads the current handler
            /// chain and builds a new chain from it. CompareExchange then installs the new chain
            /// only if the field still holds the chain that was read.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event AssignmentRowChangeEventHandler AssignmentRowDeleting {
                add {
                    AssignmentRowChangeEventHandler current = this.assignmentRowDeleting;
                    AssignmentRowChangeEventHandler previous;
                    do {
                        previous = current;
                        // Delegate.Combine with a null chain returns the new handler alone, so the
                        // first subscriber needs no special case.
                        AssignmentRowChangeEventHandler combined = ((AssignmentRowChangeEventHandler)(System.Delegate.Combine(previous, value)));
                        // CompareExchange returns what the field held before the call. If another
                        // thread swapped in a different chain meanwhile, that value differs from
                        // previous, and the loop retries starting from it, so neither thread's
                        // change is lost.
                        current = System.Threading.Interlocked.CompareExchange(ref this.assignmentRowDeleting, combined, previous);
                    } while (((object)(current)) != ((object)(previous)));
                }
                remove {
                    AssignmentRowChangeEventHandler current = this.assignmentRowDeleting;
                    AssignmentRowChangeEventHandler previous;
                    do {
                        previous = current;
                        // Delegate.Remove drops the last matching occurrence of value. Removing a
                        // handler that was never added returns the chain unchanged, so the swap
                        // succeeds on the first pass. Removing the only handler leaves the field
                        // null.
                        AssignmentRowChangeEventHandler reduced = ((AssignmentRowChangeEventHandler)(System.Delegate.Remove(previous, value)));
                        current = System.Threading.Interlocked.CompareExchange(ref this.assignmentRowDeleting, reduced, previous);
                    } while (((object)(current)) != ((object)(previous)));
                }
            }

            /// <summary>
            /// Uses the same compare-and-swap pattern as AssignmentRowDeleting but on its own
            /// handler field, so subscribing to one event never touches the other's chain.
            /// </summary>
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event AssignmentRowChangeEventHandler AssignmentRowDeleted {
                add {
                    AssignmentRowChangeEventHandler current = this.assignmentRowDeleted;
                    AssignmentRowChangeEventHandler previous;
                    do {
                        previous = current;
                        AssignmentRowChangeEventHandler combined = ((AssignmentRowChangeEventHandler)(System.Delegate.Combine(previous, value)));
                        // The loop condition casts both sides to object so that it compares
                        // references. Delegate equality would treat two distinct chains holding
                        // the same handlers as equal, and the loop could stop even though a
                        // different chain had been swapped in.
                        current = System.Threading.Interlocked.CompareExchange(ref this.assignmentRowDeleted, combined, previous);
                    } while (((object)(current)) != ((object)(previous)));
                }
                remove {
                    AssignmentRowChangeEventHandler current = this.assignmentRowDeleted;
                    AssignmentRowChangeEventHandler previous;
                    do {
                        previous = current;
                        AssignmentRowChangeEventHandler reduced = ((AssignmentRowChangeEventHandler)(System.Delegate.Remove(previous, value)));
                        current = System.Threading.Interlocked.CompareExchange(ref this.assignmentRowDeleted, reduced, previous);
                    } while (((object)(current)) != ((object)(previous)));
                }
            }
        }
    }
}
