Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectResourceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors, so an exception thrown
        ''' inside one is reported at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ASSN_START() As Date
            Get
                Try 
                    ' The row is indexed by the DataColumn object rather than by the column name,
                    ' so no name lookup happens on each read. A row in the Deleted state throws on
                    ' this read before the cast is reached, and that exception is not wrapped by
                    ' the Catch below.
                    Return CType(Me(Me.tableProjectResource.RES_ASSN_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' When the cell holds DBNull the cast fails, and that InvalidCastException is
                    ' rewrapped as StrongTypingException with the original kept as the inner
                    ' exception. No typed getter here returns a default, so a caller that may meet
                    ' an empty cell must first test the column with the row's IsNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ASSN_START' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer makes the row check the value against the column's
                ' type and constraints, raise the table's column-change events, and mark an
                ' Unchanged row as Modified. Between BeginEdit and EndEdit the value stays a
                ' proposed version. A Date argument can never be DBNull, so clearing the cell
                ' takes a direct write of Convert.DBNull.
                Me(Me.tableProjectResource.RES_ASSN_STARTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every typed property from here to CREATED_DATE has the same read, cast and rewrap shape
        ''' as RES_ASSN_START. They differ only in the column object, the target type and the column
        ''' name written into the message. Reading finish on a row whose start is set but whose
        ''' finish cell is DBNull still throws, so each column has to be guarded on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ASSN_FINISH() As Date
            Get
                ' A read that cannot throw tests IsNull on RES_ASSN_FINISHColumn first and reads
                ' the property only when that returns False. Catching StrongTypingException
                ' instead also works, but it raises and unwinds one exception for every empty cell
                ' met.
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_ASSN_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The column name in this message is a string literal, not taken from the
                    ' DataColumn. Renaming the column in the table leaves this text naming the old
                    ' one until it is edited here. StrongTypingException derives from
                    ' DataException, so a handler written for DataException also catches it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ASSN_FINISH' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' Start and finish are written separately, and nothing here requires finish to
                ' fall on or after start. An edit that moves the assignment must set both columns.
                Me(Me.tableProjectResource.RES_ASSN_FINISHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double cell holding 0 reads back as 0.0, which is distinct from a DBNull cell, which
        ''' throws. Code that treats 0 as "no value" must test IsNull rather than compare with zero,
        ''' since an empty cell never reaches that comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ACWP() As Double
            Get
                ' Reading the row's indexer directly, Me(column), returns the DBNull object
                ' instead of throwing. Only this typed wrapper turns an empty cell into an
                ' exception, so untyped code that walks the columns sees DBNull where this
                ' property would throw.
                Try 
                    ' The cell holds a boxed value, and CType converts it through the Visual Basic
                    ' runtime conversion for Double. A DBNull box is what makes that conversion
                    ' raise the InvalidCastException caught below.
                    Return CType(Me(Me.tableProjectResource.RES_ACWPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ACWP' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each figure is a binary Double, so sums can drift: 0.1 plus 0.2 reads back as
                ' 0.30000000000000004. Compare costs with a tolerance rather than exact equality.
                Me(Me.tableProjectResource.RES_ACWPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_ACWP, RES_BCWP and RES_BCWS are three independent cells. None of their setters reads
        ''' or writes another, so setting one leaves the other two as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_BCWP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_BCWPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_BCWP' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter applies no check of its own, so NaN or an infinity is handed to the
                ' indexer exactly as given. Any range rule for these figures has to be applied by
                ' the caller before the write.
                Me(Me.tableProjectResource.RES_BCWPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_BCWS reads and writes exactly like RES_BCWP, and the two differ only in the column
        ''' object passed to the indexer. A column reference swapped while editing would silently
        ''' exchange the two figures with no error at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_BCWS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_BCWSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_BCWS' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_BCWSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell holds an Integer, so fractions cannot be stored. A caller in a file with Option
        ''' Strict Off that computes 2 of 3 as 66.666... and assigns it gets 67 before the setter
        ''' runs. A computed 62.5 becomes 62, because Visual Basic rounds halves to the even
        ''' neighbour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_PCT_WORK_COMPLETE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_PCT_WORK_COMPLETEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across lines with & and a line continuation. The
                    ' leading space in " DBNull." keeps the words apart, so the joined text reads
                    ' "...is DBNull.". An edit to either piece must keep that space.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_PCT_WORK_COMPLETE' in table 'ProjectResource' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' The setter applies no range to this value. Any Integer, including a negative
                ' number or one above 100, is stored as given.
                Me(Me.tableProjectResource.RES_PCT_WORK_COMPLETEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter of every flag throws on DBNull, so code that wants an unset flag to count as
        ''' False must write that rule itself. Not row.IsNull(column) AndAlso row.RES_CAN_LEVEL does
        ''' this, and AndAlso short-circuits so the getter is never reached on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_CAN_LEVEL() As Boolean
            Get
                Try 
                    ' A flag cell has three possible states: True, False and DBNull. Only True and
                    ' False can be read or written through this property.
                    Return CType(Me(Me.tableProjectResource.RES_CAN_LEVELColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_CAN_LEVEL' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing the value a flag already holds still goes through the indexer, so the
                ' table's column-change events fire for that write as well.
                Me(Me.tableProjectResource.RES_CAN_LEVELColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No setter in this row computes a flag from other columns or writes one as a side effect.
        ''' Each flag therefore holds exactly what was last written or loaded into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_HAS_LINKED_FIELDS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_HAS_LINKED_FIELDSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' This message literal is split mid-word as "D" & "BNull.", and the pieces
                    ' join to the same text as the one-line messages. The split points in the
                    ' other long messages differ only in where the cut falls, so a search for the
                    ' full message text may miss them.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HAS_LINKED_FIELDS' in table 'ProjectResource' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_HAS_LINKED_FIELDSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' None of the setters here writes RES_IS_OVERALLOCATED as a side effect. Changing
        ''' assignment dates or work figures through them leaves this cell as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_IS_OVERALLOCATED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_IS_OVERALLOCATEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_IS_OVERALLOCATED' in table 'ProjectResource' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_IS_OVERALLOCATEDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_IS_ENTERPRISE_RESOURCE, ResourceIsBudget and ResourceIsGeneric are three separate
        ''' cells. No code here stops a row from having more than one of them set to True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_IS_ENTERPRISE_RESOURCE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_IS_ENTERPRISE_RESOURCE' in table 'ProjectResource' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Guid getter unboxes the cell straight to System.Guid, and a DBNull box cannot unbox
        ''' to a Guid, so the InvalidCastException below is raised. The setter takes a Guid
        ''' structure and always stores a real Guid value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_DEF_ASSN_OWNER() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_DEF_ASSN_OWNERColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_DEF_ASSN_OWNER' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Guid here replaces the stored one outright. Nothing in this setter
                ' checks that the value matches any other row or table.
                Me(Me.tableProjectResource.RES_DEF_ASSN_OWNERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ResourceIsBudget differs from its RES_ neighbours only in how its column name is
        ''' spelled. The message quotes that exact spelling, so it can be matched against the
        ''' table's column name when tracing an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResourceIsBudget() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.ResourceIsBudgetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResourceIsBudget' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.ResourceIsBudgetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_BUDGET_COST and RES_BUDGET_WORK can be set on any row, because no code here checks
        ''' ResourceIsBudget before storing them. A row with ResourceIsBudget False may therefore
        ''' still carry budget figures.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_BUDGET_COST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_BUDGET_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_BUDGET_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_BUDGET_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_BUDGET_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_BUDGET_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_BUDGET_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_BUDGET_WORKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column defines a MaxLength, a longer string is refused by the column during this
        ''' setter's indexer write. In that case the exception reaches the caller and the old value
        ''' stays in the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_COST_CENTER() As String
            Get
                Try 
                    ' A DBNull cell throws here rather than returning Nothing. A caller that wants
                    ' Nothing for a missing value must test the column with IsNull first.
                    Return CType(Me(Me.tableProjectResource.RES_COST_CENTERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_COST_CENTER' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter passes its String argument, including Nothing, to the indexer
                ' unchanged. What the column stores for it is decided by the column, not by this
                ' property.
                Me(Me.tableProjectResource.RES_COST_CENTERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PROJ_NAME lives on each ProjectResource row, so several rows can carry it. Each row has
        ''' its own cell, and setting it on one row changes no other row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.PROJ_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_NAME' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.PROJ_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PROJ_OPT_CURRENCY_DIGITS, PROJ_OPT_CURRENCY_POSITION and PROJ_OPT_CURRENCY_SYMBOL are
        ''' three independent cells. Nothing in this row reads them together or applies them to the
        ''' Double figures above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_DIGITS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_DIGITS' in table 'ProjectResource' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Like the percentage above, this value is stored without any range check.
                Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PROJ_OPT_CURRENCY_POSITION holds a plain Integer with no mapping in this row. Whatever
        ''' number is loaded or written is returned as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_POSITION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_POSITION' in table 'ProjectResource' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A symbol of any length is stored whole, since nothing here trims or shortens the String
        ''' before the indexer write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_OPT_CURRENCY_SYMBOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_OPT_CURRENCY_SYMBOL' in table 'ProjectResource' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_NOTES passes the String through unchanged in both directions. Line breaks or any
        ''' other characters it contains come back exactly as they were written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_NOTES' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_NOTESColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_COST_VAR and RES_WORK_VAR are stored like the other Double figures. Writing
        ''' RES_BUDGET_COST, RB_BASE_COST or any other cost through these setters does not update
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_COST_VAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_COST_VARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_COST_VAR' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_COST_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_CV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_CVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_CV' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' RES_CV, RES_SV and RES_VAC are stored on their own. No setter here recomputes
                ' them when RES_ACWP, RES_BCWP or RES_BCWS change, so after local edits they keep
                ' whatever was last written to them.
                Me(Me.tableProjectResource.RES_CVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ResourceIsGeneric reads and writes exactly like ResourceIsBudget, and their messages
        ''' differ only in the quoted column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResourceIsGeneric() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.ResourceIsGenericColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResourceIsGeneric' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.ResourceIsGenericColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_SV follows the same stored-only rule as RES_CV and changes only when written
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_SV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_SVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_SV' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_SVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RES_VAC is likewise written only through its own setter or by loading the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_VAC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_VACColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_VAC' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_VACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_WORK_VAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RES_WORK_VARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_WORK_VAR' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RES_WORK_VARColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RB_BASE_WORK and RB_BASE_COST are written independently, so setting one leaves the other
        ''' as it was. A caller that changes both must write both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RB_BASE_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.RB_BASE_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RB_BASE_WORK' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RB_BASE_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RB_BASE_COST() As Double
            Get
                Try 
                    ' Baseline figures and budget figures are separate columns. Writing one never
                    ' changes the other.
                    Return CType(Me(Me.tableProjectResource.RB_BASE_COSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RB_BASE_COST' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectResource.RB_BASE_COSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a plain Date column with no ordering rule, so a write of any Date value is
        ''' accepted, whether it is earlier or later than the one stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOD_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.MOD_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOD_DATE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' MOD_DATE changes only through this setter. Writing any other column of the row
                ' leaves it as it was.
                Me(Me.tableProjectResource.MOD_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CREATED_DATE is settable like every other column here. Nothing keeps it on or before
        ''' MOD_DATE, so a row can be given a creation date later than its modification date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectResource.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'ProjectResource' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date variable that was never assigned holds Date.MinValue, and writing it here
                ' stores that value rather than DBNull. IsNull on this column then stays False.
                Me(Me.tableProjectResource.CREATED_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is and Set methods from here to the end come in pairs, each pair over one column.
        ''' Each pair uses the same DataColumn object for the test and for the write, so a value
        ''' cleared by the Set method is seen at once by the matching Is method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_AD_GUIDNull() As Boolean
            ' IsNull checks the current version of the cell. This is the guard to call before any
            ' typed read of this column that might meet DBNull.
            Return Me.IsNull(Me.tableProjectResource.RES_AD_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_AD_GUIDNull()
            ' Convert.DBNull is the same DBNull value that IsNull tests for. If the column's
            ' AllowDBNull is False, this write throws NoNullAllowedException and the previous
            ' value stays. After a successful write, IsRES_AD_GUIDNull returns True until a real
            ' value is stored, and a typed read of the column raises StrongTypingException.
            Me(Me.tableProjectResource.RES_AD_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsRES_NAMENull tests only RES_NAMEColumn. A True result says nothing about the other
        ''' columns of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_NAMENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_NAMENull()
            Me(Me.tableProjectResource.RES_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsRES_IDNull returns a plain Boolean instead of throwing on a DBNull cell, which makes
        ''' it the way to check a cell before a typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_IDNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_IDColumn)
        End Function
        
        ''' <summary>
        ''' Any constraint the table places on RES_ID is checked during this indexer write. A write
        ''' that fails leaves the cell as it was and passes the exception to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_IDNull()
            Me(Me.tableProjectResource.RES_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RES_INITIALS is tested and cleared on its own, and neither method here touches RES_NAME
        ''' or RES_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_INITIALSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_INITIALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_INITIALSNull()
            Me(Me.tableProjectResource.RES_INITIALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_PHONETICSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_PHONETICSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_PHONETICSNull()
            Me(Me.tableProjectResource.RES_PHONETICSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_CODENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_CODENull()
            Me(Me.tableProjectResource.RES_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_GROUPNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_GROUPNull()
            Me(Me.tableProjectResource.RES_GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The three hyperlink columns are cleared by three separate methods. Clearing
        ''' RES_HYPERLINK_ADDRESS leaves the other two as they were, so code that empties all three
        ''' must call all three Set methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HYPERLINK_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_HYPERLINK_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_HYPERLINK_ADDRESSNull()
            Me(Me.tableProjectResource.RES_HYPERLINK_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsRES_HYPERLINK_FRIENDLY_NAMENull can return False while IsRES_HYPERLINK_ADDRESSNull
        ''' returns True, since nothing here ties the three cells together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HYPERLINK_FRIENDLY_NAMENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_HYPERLINK_FRIENDLY_NAMENull()
            Me(Me.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_HYPERLINK_SUB_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_HYPERLINK_SUB_ADDRESSNull()
            Me(Me.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RES_TYPE and RES_BOOKING_TYPE have separate pairs. Clearing one leaves the other holding
        ''' its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_TYPENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_TYPENull()
            Me(Me.tableProjectResource.RES_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_BOOKING_TYPENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_BOOKING_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_BOOKING_TYPENull()
            Me(Me.tableProjectResource.RES_BOOKING_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' SetRES_MATERIAL_LABELNull writes DBNull only to RES_MATERIAL_LABELColumn. It does not
        ''' check or change RES_TYPE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_MATERIAL_LABELNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_MATERIAL_LABELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_MATERIAL_LABELNull()
            Me(Me.tableProjectResource.RES_MATERIAL_LABELColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the rate with SetRES_STD_RATENull leaves RES_STD_RATE_FMT holding its old
        ''' value. IsRES_STD_RATENull returning True and IsRES_STD_RATE_FMTNull returning False can
        ''' therefore occur together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_STD_RATENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_STD_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_STD_RATENull()
            ' Only the stored rate is cleared here. RES_COST and RES_OVT_COST are not recalculated
            ' or cleared along with it.
            Me(Me.tableProjectResource.RES_STD_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_STD_RATE_FMTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_STD_RATE_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_STD_RATE_FMTNull()
            Me(Me.tableProjectResource.RES_STD_RATE_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RES_PEAK has its own pair, and clearing it changes no rate or cost column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_PEAKNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_PEAKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_PEAKNull()
            Me(Me.tableProjectResource.RES_PEAKColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RES_COST and RES_OVT_COST are separate cells, so clearing RES_COST leaves RES_OVT_COST
        ''' as it was, and the reverse also holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_COSTNull()
            Me(Me.tableProjectResource.RES_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_OVT_COSTNull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_OVT_COSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_OVT_COSTNull()
            Me(Me.tableProjectResource.RES_OVT_COSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_OVT_RATENull() As Boolean
            Return Me.IsNull(Me.tableProjectResource.RES_OVT_RATEColumn)
        End Function
        
        ''' <summary>
        ''' After this write, IsRES_OVT_RATENull returns True. Writing any non-DBNull value through
        ''' the row's indexer to RES_OVT_RATEColumn makes it return False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_OVT_RATENull()
            Me(Me.tableProjectResource.RES_OVT_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
