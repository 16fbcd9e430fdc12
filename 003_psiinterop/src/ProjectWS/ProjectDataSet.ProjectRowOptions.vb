' Typed accessors for the scheduling, calendar, rate, format and list option columns of one
' Project row, each reading or writing a single column through the DataRow indexer with the
' DataColumn object held by the row's tableProject field. Every getter converts the stored object
' to the property's type. If that conversion raises InvalidCastException, as a DBNull value does,
' the getter rethrows it as a StrongTypingException that names the column and keeps the cast error
' as its inner exception. Every setter hands the typed value back to the same indexer, so the
' DataTable's change events, edit buffering and row state tracking apply unchanged. The properties
' share only the row and need no call order.
Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor under Just My Code, so a
        ''' StrongTypingException thrown here surfaces at the caller's line. The same attribute and
        ''' get/set shape repeat for the columns below, differing only in the column object, the
        ''' target type and the message text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN() As Boolean
            Get
                ' The Try covers only the read and conversion; exceptions of other types pass
                ' through unwrapped, such as DeletedRowInaccessibleException when the row has been
                ' deleted.
                Try 
                    ' The indexer returns the row's Default version, which is the proposed value
                    ' while the row is inside BeginEdit and the current value otherwise. CType to
                    ' Boolean goes through the Visual Basic runtime conversion, and DBNull.Value
                    ' fails there with InvalidCastException.
                    Return CType(Me(Me.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' Wrapping gives callers one exception type for a null typed column while the
                    ' inner InvalidCastException is kept for diagnosis. Callers that expect nulls
                    ' should test DataRow.IsNull on the same column before reading, because no
                    ' default is ever returned.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN' in table 'Project' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. Inside BeginEdit the value stays proposed until EndEdit. An Unchanged
                ' row attached to a table becomes Modified, and its earlier value is kept as the
                ' Original version until AcceptChanges.
                Me(Me.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this getter cannot return Nothing for a null column; it throws
        ''' instead of returning a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_INFO_CURRENT_DATE() As Date
            Get
                Try 
                    ' Example: if the column holds DBNull.Value, CType raises
                    ' InvalidCastException, the Catch below turns it into StrongTypingException,
                    ' and nothing is returned; a stored Date comes back as held.
                    Return CType(Me(Me.tableProject.PROJ_INFO_CURRENT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_INFO_CURRENT_DATE' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the parameter is a Date, assigning Nothing to this property stores
                ' Date's default value, midnight of 1 January 0001, not DBNull; clearing the
                ' column needs DBNull.Value written through the row indexer directly.
                Me(Me.tableProject.PROJ_INFO_CURRENT_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The whole stored Date is returned, including any time-of-day part, since the getter does
        ''' no truncation or adjustment of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DEF_FINISH_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DEF_FINISH_TIME' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the DataColumn's DataType is not DateTime, the column itself tries to convert
                ' the assigned Date and throws ArgumentException when it cannot store it.
                Me(Me.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer getter: when the column holds a boxed Integer the conversion simply unboxes it;
        ''' DBNull still raises InvalidCastException and is wrapped below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DEF_FIX_COST_ACCRUAL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The literal is split with & and a line continuation only for length; it
                    ' forms one message naming the column and the Project table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DEF_FIX_COST_ACCRUAL' in table 'Project' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writing 0 stores an ordinary value, distinct from a null column; after this set,
                ' IsNull on the column returns False and the getter returns 0.
                Me(Me.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double rate getter: no rounding or scaling is applied, and a null rate raises
        ''' StrongTypingException rather than reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DEF_OVT_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DEF_OVT_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DEF_OVT_RATE' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer throws ReadOnlyException if the column is marked ReadOnly, and a
                ' constraint on the table can reject the value; neither is caught here, so the
                ' setter surfaces those exceptions directly.
                Me(Me.tableProject.PROJ_OPT_DEF_OVT_RATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The standard rate is a separate column from the overtime rate above, so setting one
        ''' never changes the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DEF_STD_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DEF_STD_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DEF_STD_RATE' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_DEF_STD_RATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getters only read the row, so reading the default start time before or after the default
        ''' finish time makes no difference to either value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DEF_START_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DEF_START_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DEF_START_TIME' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_DEF_START_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The task-type code is returned as stored; this accessor does not check it against any
        ''' allowed set, so any Integer written through the setter is accepted as far as the row is
        ''' concerned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DEF_TASK_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DEF_TASK_TYPE' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This accessor's name starts with WPROJ, and its column object on tableProject carries
        ''' the same name plus Column, which is how the accessors here find their columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WPROJ_TRACKING_METHOD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProject.WPROJ_TRACKING_METHODColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WPROJ_TRACKING_METHOD' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.WPROJ_TRACKING_METHODColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a freshly created row whose column has no default value, the column holds DBNull, so
        ''' this getter throws until a value has been set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DUR_ENTRY_FMT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DUR_ENTRY_FMT' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Callers comparing this with PROJ_INFO_START_DATE must read both, and either read can
        ''' throw on its own when its column is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_INFO_FINISH_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_INFO_FINISH_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_INFO_FINISH_DATE' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_INFO_FINISH_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean options cannot express a third state here: a null column throws on read instead
        ''' of reading as False, and the setter can only store True or False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_HONOR_CONSTRAINTS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_HONOR_CONSTRAINTS' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_MULT_CRITICAL_PATHS() As Boolean
            Get
                Try 
                    ' Example: column holds True, the getter returns True; column holds
                    ' DBNull.Value, the getter throws StrongTypingException with the cast error as
                    ' InnerException.
                    Return CType(Me(Me.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_MULT_CRITICAL_PATHS' in table 'Project' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The accessor attaches no meaning to True or False; it only moves the flag between the
        ''' caller and the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_INFO_SCHED_FROM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_INFO_SCHED_FROMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_INFO_SCHED_FROM' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_INFO_SCHED_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_SPLIT_IN_PROGRESS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_SPLIT_IN_PROGRESS' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_SPREAD_ACT_COSTS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_SPREAD_ACT_COSTS' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading has no side effect, so repeated reads during an edit return the same proposed
        ''' value until the setter or CancelEdit changes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_SPREAD_PCT_COMP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_SPREAD_PCT_COMP' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_INFO_START_DATE() As Date
            Get
                Try 
                    ' Only the Date value is returned; DateTimeKind handling follows the column's
                    ' DateTimeMode, which this getter leaves untouched.
                    Return CType(Me(Me.tableProject.PROJ_INFO_START_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_INFO_START_DATE' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_INFO_START_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The status date is independent of the other date columns; no accessor here checks the
        ''' order of start, status and finish dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_INFO_STATUS_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_INFO_STATUS_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_INFO_STATUS_DATE' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_INFO_STATUS_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_TASK_UPDATES_RES() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_TASK_UPDATES_RES' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_WORK_ENTRY_FMT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_WORK_ENTRY_FMT' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_NEW_TASK_EST() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_NEW_TASK_ESTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_NEW_TASK_EST' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_NEW_TASK_ESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_PROTECTED_ACTUALS_SYNCH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_PROTECTED_ACTUALS_SYNCH' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short getter: if the stored value lies outside -32768 to 32767, the Visual Basic
        ''' conversion raises OverflowException, which is not an InvalidCastException and so escapes
        ''' the Catch unwrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectOptionDefaultOvertimeRateFormat() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectOptionDefaultOvertimeRateFormat' in table 'Project'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short parameter keeps writes within Short range; a larger Integer from a
                ' caller must be narrowed before this setter runs, and an out-of-range narrowing
                ' fails there.
                Me(Me.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectOptionDefaultStandardRateFormat() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProject.ProjectOptionDefaultStandardRateFormatColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectOptionDefaultStandardRateFormat' in table 'Project' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.ProjectOptionDefaultStandardRateFormatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The month number is kept as a Short; the accessor does not check that it falls within 1
        ''' to 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_FY_START_MONTH() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_FY_START_MONTHColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_FY_START_MONTH' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_FY_START_MONTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_FY_USE_START_YR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_FY_USE_START_YRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_FY_USE_START_YR' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_FY_USE_START_YRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a stored 480 is returned as 480 with no unit conversion, and nothing here keeps
        ''' it consistent with PROJ_OPT_MINUTES_PER_WEEK.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_MINUTES_PER_DAY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_MINUTES_PER_DAY' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_MINUTES_PER_WEEK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_MINUTES_PER_WEEK' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Days per month is a Short, so it follows the Short conversion path, including the
        ''' OverflowException case noted for the rate-format columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_DAYS_PER_MONTH() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_DAYS_PER_MONTH' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four MOVE_ flags below are separate Boolean columns; setting one raises change
        ''' events for that column only and leaves the others as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_MOVE_ACTUAL_IF_LATER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_MOVE_ACTUAL_IF_LATER' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_MOVE_ACTUAL_TO_STATUS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_MOVE_ACTUAL_TO_STATUS' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_MOVE_REMAINING_IF_EARLIER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_MOVE_REMAINING_IF_EARLIER' in table 'Project' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_MOVE_REMAINING_TO_STATUS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_MOVE_REMAINING_TO_STATUS' in table 'Project' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_SHOW_EST_DUR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_SHOW_EST_DURColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_SHOW_EST_DUR' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_SHOW_EST_DURColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The week start day is returned as a raw Short; no mapping to DayOfWeek is done here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_WEEK_START_DAY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProject.PROJ_OPT_WEEK_START_DAYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_WEEK_START_DAY' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.PROJ_OPT_WEEK_START_DAYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid getter: Guid is not a Visual Basic intrinsic type, so CType from Object is a plain
        ''' unboxing that succeeds only for a boxed Guid; DBNull.Value or any other type raises
        ''' InvalidCastException, which is wrapped below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WPROJ_ISSUE_LIST_NAME() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProject.WPROJ_ISSUE_LIST_NAMEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WPROJ_ISSUE_LIST_NAME' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the parameter is a structure, assigning Nothing to this property stores
                ' the Guid default value rather than DBNull.
                Me(Me.tableProject.WPROJ_ISSUE_LIST_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same unboxing rules as WPROJ_ISSUE_LIST_NAME; the two Guid columns are
        ''' independent, and neither accessor checks the value against any list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WPROJ_RISK_LIST_NAME() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProject.WPROJ_RISK_LIST_NAMEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WPROJ_RISK_LIST_NAME' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.WPROJ_RISK_LIST_NAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
