Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ProjectWS
    
    Partial Public Class ProjectDataSet
        Inherits DataSet
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class ProjectRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor. With Just My Code
            ''' on, a StrongTypingException stops at the calling line instead of inside the
            ''' property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property WPROJ_STS_SUBWEB_NAME() As String
                Get
                    Try 
                        ' If the column holds DBNull, this cast throws InvalidCastException, so
                        ' test the column for DBNull before reading. The catch turns the failure
                        ' into a StrongTypingException and keeps the cast error as the inner
                        ' exception.
                        Return CType(Me(Me.tableProject.WPROJ_STS_SUBWEB_NAMEColumn),String)
                    Catch e As InvalidCastException
                        ' The message names both the column and the table, so the failing field
                        ' can be found from the exception alone.
                        Throw New StrongTypingException("The value for column 'WPROJ_STS_SUBWEB_NAME' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The DataRow indexer checks the value against the column's DataType and
                    ' raises the row's column-change events. A write can move an Unchanged row to
                    ' Modified.
                    Me(Me.tableProject.WPROJ_STS_SUBWEB_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Guid accessor uses the same read, cast and wrap steps as the String accessor
            ''' above. Only the cast target and the column differ, so a change to the wrapping has
            ''' to be repeated in each accessor to keep them alike.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property WSTS_SERVER_UID() As System.Guid
                Get
                    ' Only InvalidCastException is caught here. Any other exception from the row
                    ' indexer reaches the caller unchanged, for example
                    ' DeletedRowInaccessibleException when the row has been deleted.
                    Try 
                        ' Guid is a value type, so DBNull cannot come back as Nothing or
                        ' Guid.Empty. The cast throws and the caller gets a StrongTypingException.
                        Return CType(Me(Me.tableProject.WSTS_SERVER_UIDColumn),System.Guid)
                    Catch e As InvalidCastException
                        ' The InvalidCastException travels as InnerException. A handler can
                        ' inspect it to see the runtime type the cast was given, while the message
                        ' text names the column.
                        Throw New StrongTypingException("The value for column 'WSTS_SERVER_UID' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The parameter is a Guid, so this setter can never store DBNull. Writing
                    ' Guid.Empty stores a real value, and an IsNull test on this column then
                    ' reports False.
                    Me(Me.tableProject.WSTS_SERVER_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty owner column has to be tested with IsNull on the row before reading. This
            ''' property gives no way to ask whether the column is empty without catching the
            ''' exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectOwnerID() As System.Guid
                Get
                    Try 
                        ' Same rule as the other Guid columns: an empty owner column throws on
                        ' read and is never reported as Guid.Empty.
                        Return CType(Me(Me.tableProject.ProjectOwnerIDColumn),System.Guid)
                    Catch e As InvalidCastException
                        ' Example: a row filled with DBNull for the owner reaches this line. The
                        ' caller receives StrongTypingException, with the InvalidCastException
                        ' from the unboxing cast as its InnerException.
                        Throw New StrongTypingException("The value for column 'ProjectOwnerID' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The indexer can throw here instead of storing the value: ReadOnlyException
                    ' for a read-only column, or ConstraintException if the Guid breaks a unique
                    ' constraint while constraints are enforced. Neither is caught.
                    Me(Me.tableProject.ProjectOwnerIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_CHECKOUTBY() As System.Guid
                Get
                    Try 
                        ' An empty check-out column throws here, so callers must not read it to
                        ' decide whether the record is checked out without testing for DBNull
                        ' first.
                        Return CType(Me(Me.tableProject.PROJ_CHECKOUTBYColumn),System.Guid)
                    Catch e As InvalidCastException
                        ' Example: a row loaded with no check-out user holds DBNull in this
                        ' column. PROJ_CHECKOUTBY then throws, while DataRow.IsNull on the same
                        ' column returns True.
                        Throw New StrongTypingException("The value for column 'PROJ_CHECKOUTBY' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside a BeginEdit block this write goes into the row's Proposed version and
                    ' becomes Current only at EndEdit. CancelEdit discards it.
                    Me(Me.tableProject.PROJ_CHECKOUTBYColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_CHECKOUTDATE() As Date
                Get
                    Try 
                        ' Date is a value type, so DBNull is not mapped to Date.MinValue. Reading
                        ' an empty date throws.
                        Return CType(Me(Me.tableProject.PROJ_CHECKOUTDATEColumn),Date)
                    Catch e As InvalidCastException
                        ' Every accessor in this class raises the same StrongTypingException type,
                        ' so only the message text tells which column was empty.
                        Throw New StrongTypingException("The value for column 'PROJ_CHECKOUTDATE' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Date.MinValue written here is stored as an ordinary value. The column
                    ' stays non-null and reads back without throwing.
                    Me(Me.tableProject.PROJ_CHECKOUTDATEColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_SESSION_UID() As System.Guid
                Get
                    Try 
                        ' An empty session column throws on read, in the same way as the other
                        ' Guid columns.
                        Return CType(Me(Me.tableProject.PROJ_SESSION_UIDColumn),System.Guid)
                    Catch e As InvalidCastException
                        ' The session Guid and the session description are read independently. One
                        ' can hold a value while the other holds DBNull, so each read needs its
                        ' own handling.
                        Throw New StrongTypingException("The value for column 'PROJ_SESSION_UID' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Guid parameter cannot carry DBNull, so this setter cannot clear the
                    ' session column. Only a direct DBNull write through the row indexer empties
                    ' it.
                    Me(Me.tableProject.PROJ_SESSION_UIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_SESSION_DESCRIPTION() As String
                Get
                    Try 
                        ' DBNull is not turned into Nothing or an empty string. Reading an empty
                        ' description throws.
                        Return CType(Me(Me.tableProject.PROJ_SESSION_DESCRIPTIONColumn),String)
                    Catch e As InvalidCastException
                        ' An empty string stored in this column reads back as an empty string.
                        ' Only DBNull reaches this Throw.
                        Throw New StrongTypingException("The value for column 'PROJ_SESSION_DESCRIPTION' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any string, including an empty one, is stored as a value. If the column has
                    ' a MaxLength, a longer string makes the indexer throw ArgumentException
                    ' instead of truncating it.
                    Me(Me.tableProject.PROJ_SESSION_DESCRIPTIONColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_STALE_FLAGS() As Integer
                Get
                    Try 
                        ' DBNull throws here rather than reading as zero, so zero and empty stay
                        ' distinguishable for this Integer column.
                        Return CType(Me(Me.tableProject.PROJ_STALE_FLAGSColumn),Integer)
                    Catch e As InvalidCastException
                        ' Example: a stored 0 comes back as 0 from the cast above. A stored DBNull
                        ' makes the cast fail, and this line runs instead.
                        Throw New StrongTypingException("The value for column 'PROJ_STALE_FLAGS' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer is boxed and written as given. The setter does no range or flag
                    ' check, so any Integer value is accepted.
                    Me(Me.tableProject.PROJ_STALE_FLAGSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property WPROJ_DESCRIPTION() As String
                Get
                    ' This accessor has no empty-string fallback either. A DBNull description goes
                    ' straight to the catch below.
                    Try 
                        Return CType(Me(Me.tableProject.WPROJ_DESCRIPTIONColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'WPROJ_DESCRIPTION' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing Nothing or a string here changes only this column's current value.
                    ' The row's Original version keeps the loaded value until AcceptChanges is
                    ' called.
                    Me(Me.tableProject.WPROJ_DESCRIPTIONColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property WPROJ_LAST_PUB() As Date
                Get
                    Try 
                        ' An empty date throws on read, in the same way as the other Date columns.
                        Return CType(Me(Me.tableProject.WPROJ_LAST_PUBColumn),Date)
                    Catch e As InvalidCastException
                        ' The original cast error is kept as InnerException, so a date column
                        ' holding an unexpected type can still be diagnosed from the inner
                        ' exception's message.
                        Throw New StrongTypingException("The value for column 'WPROJ_LAST_PUB' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' RejectChanges on the row restores the Original value that this write
                    ' replaced, because the indexer changes only the current version.
                    Me(Me.tableProject.WPROJ_LAST_PUBColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_LAST_SAVED() As Date
                Get
                    ' Example: after the row is filled with DBNull for this date, calling the
                    ' getter throws with the message below. Testing the column with IsNull first
                    ' avoids the exception.
                    Try 
                        Return CType(Me(Me.tableProject.PROJ_LAST_SAVEDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJ_LAST_SAVED' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The DataColumn's DateTimeMode decides whether the Kind of the Date is kept
                    ' or adjusted when stored. This setter passes the value through unchanged.
                    Me(Me.tableProject.PROJ_LAST_SAVEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property CREATED_DATE() As Date
                Get
                    Try 
                        ' The cast reads the row's default version: Proposed during an edit,
                        ' otherwise Current. Reads made between BeginEdit and EndEdit therefore
                        ' see uncommitted values.
                        Return CType(Me(Me.tableProject.CREATED_DATEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CREATED_DATE' in table 'Project' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the row indexer are not synchronized. Concurrent writers to
                    ' the same DataSet need locking outside this class.
                    Me(Me.tableProject.CREATED_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Is...Null and Set...Null pairs below all follow one pattern: the test reads the
            ''' row's value for one column, and the setter writes DBNull into that column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_NAMENull() As Boolean
                ' True only when the column holds DBNull. Any stored value, including an empty
                ' string or zero, reports False.
                Return Me.IsNull(Me.tableProject.PROJ_NAMEColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsPROJ_NAMENull returns True until a new value is written, and a
            ''' read through the indexer yields DBNull.Value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_NAMENull()
                ' Convert.DBNull is DBNull.Value. If the column does not allow DBNull, the DataRow
                ' raises NoNullAllowedException instead of clearing it.
                Me(Me.tableProject.PROJ_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_TYPENull() As Boolean
                ' The test passes the DataColumn object rather than a column name, so no lookup by
                ' string takes place on each call.
                Return Me.IsNull(Me.tableProject.PROJ_TYPEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_TYPENull()
                ' If the write throws, for example because nulls are not allowed, the column keeps
                ' its previous value and the row state does not change.
                Me(Me.tableProject.PROJ_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROP_AUTHORNull() As Boolean
                ' IsNull reads the same default version the indexer would read. During an edit it
                ' reports on the proposed value, not on the committed one.
                Return Me.IsNull(Me.tableProject.PROJ_PROP_AUTHORColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROP_AUTHORNull()
                ' Calling this on a Deleted row throws DeletedRowInaccessibleException, because a
                ' deleted row cannot be written.
                Me(Me.tableProject.PROJ_PROP_AUTHORColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsCAL_UIDNull() As Boolean
                ' Reports only DBNull. A stored Guid.Empty counts as a value and gives False.
                Return Me.IsNull(Me.tableProject.CAL_UIDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCAL_UIDNull()
                ' Clearing writes DBNull, not Guid.Empty, so readers testing for DBNull see the
                ' column as empty afterwards.
                Me(Me.tableProject.CAL_UIDColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsCAL_NAMENull() As Boolean
                ' Pairing works in one direction: after SetCAL_NAMENull this test returns True,
                ' and any later write of a value makes it return False again.
                Return Me.IsNull(Me.tableProject.CAL_NAMEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCAL_NAMENull()
                ' When the DataSet is written as XML, a column holding DBNull is left out of the
                ' row's element rather than written as an empty element.
                Me(Me.tableProject.CAL_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROP_CATEGORYNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_PROP_CATEGORYColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROP_CATEGORYNull()
                ' Clearing only this column leaves the other columns of the row as they were. Each
                ' Set...Null method touches exactly one column.
                Me(Me.tableProject.PROJ_PROP_CATEGORYColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROP_COMPANYNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_PROP_COMPANYColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROP_COMPANYNull()
                Me(Me.tableProject.PROJ_PROP_COMPANYColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROP_KEYWORDSNull() As Boolean
                ' A keywords string made only of spaces is still a value. Only DBNull makes this
                ' test return True.
                Return Me.IsNull(Me.tableProject.PROJ_PROP_KEYWORDSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROP_KEYWORDSNull()
                Me(Me.tableProject.PROJ_PROP_KEYWORDSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROP_MANAGERNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_PROP_MANAGERColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROP_MANAGERNull()
                ' The indexer raises ColumnChanging before storing DBNull. A handler of that event
                ' sees DBNull as the proposed value.
                Me(Me.tableProject.PROJ_PROP_MANAGERColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROP_SUBJECTNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_PROP_SUBJECTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROP_SUBJECTNull()
                Me(Me.tableProject.PROJ_PROP_SUBJECTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROP_TITLENull() As Boolean
                ' The test does not look at the value's content. A title that is Nothing-like but
                ' stored as a real string still gives False.
                Return Me.IsNull(Me.tableProject.PROJ_PROP_TITLEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROP_TITLENull()
                Me(Me.tableProject.PROJ_PROP_TITLEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_CALC_ACT_COSTSNull() As Boolean
                ' Reports only DBNull. A stored False or zero counts as a value and gives False
                ' here.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_CALC_ACT_COSTSNull()
                Me(Me.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_CRITICAL_SLACK_LIMITNull() As Boolean
                ' A stored limit of zero is a value, so this returns False for it. Zero and empty
                ' stay distinct.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_CRITICAL_SLACK_LIMITNull()
                Me(Me.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_CURRENCY_DIGITSNull() As Boolean
                ' A stored zero counts as a value. Only DBNull makes this return True.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_CURRENCY_DIGITSNull()
                ' After this call the column holds DBNull, not a zero digit count.
                Me(Me.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_CURRENCY_POSITIONNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_CURRENCY_POSITIONNull()
                ' Clearing the position writes DBNull, not zero, so code that reads the raw column
                ' must handle DBNull separately from a stored number.
                Me(Me.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_CURRENCY_SYMBOLNull() As Boolean
                ' An empty string counts as a value. Only DBNull makes this return True.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_CURRENCY_SYMBOLNull()
                ' After this call the column holds DBNull, not an empty string.
                Me(Me.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_CURRENCY_CODENull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_CURRENCY_CODEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_CURRENCY_CODENull()
                ' An empty currency code and a cleared one differ: the empty string stays a value,
                ' while this call leaves DBNull.
                Me(Me.tableProject.PROJ_OPT_CURRENCY_CODEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENNull()
                ' Clearing a Boolean option writes DBNull rather than False. The column then holds
                ' neither True nor False.
                Me(Me.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_INFO_CURRENT_DATENull() As Boolean
                ' A stored Date.MinValue counts as a value. Only DBNull makes this return True.
                Return Me.IsNull(Me.tableProject.PROJ_INFO_CURRENT_DATEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_INFO_CURRENT_DATENull()
                ' Clearing writes DBNull, so a later read of this column through the indexer
                ' yields DBNull rather than a default date.
                Me(Me.tableProject.PROJ_INFO_CURRENT_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_DEF_FINISH_TIMENull() As Boolean
                ' A stored time of midnight is a value like any other. Only DBNull makes this
                ' return True.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_DEF_FINISH_TIMENull()
                Me(Me.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_DEF_FIX_COST_ACCRUALNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_DEF_FIX_COST_ACCRUALNull()
                ' Inside BeginEdit, this DBNull lands in the Proposed version. CancelEdit restores
                ' the earlier value.
                Me(Me.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_DEF_OVT_RATENull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_DEF_OVT_RATEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_DEF_OVT_RATENull()
                Me(Me.tableProject.PROJ_OPT_DEF_OVT_RATEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_DEF_STD_RATENull() As Boolean
                ' A stored rate of zero counts as a value here. Only DBNull gives True.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_DEF_STD_RATEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_DEF_STD_RATENull()
                Me(Me.tableProject.PROJ_OPT_DEF_STD_RATEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_DEF_START_TIMENull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_DEF_START_TIMEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_DEF_START_TIMENull()
                ' After this call, the Original version still holds the loaded time until
                ' AcceptChanges. RejectChanges brings that value back.
                Me(Me.tableProject.PROJ_OPT_DEF_START_TIMEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_DEF_TASK_TYPENull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_DEF_TASK_TYPENull()
                Me(Me.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsWPROJ_TRACKING_METHODNull() As Boolean
                ' The test reads only this column. Other tracking-related columns can be empty or
                ' filled independently.
                Return Me.IsNull(Me.tableProject.WPROJ_TRACKING_METHODColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWPROJ_TRACKING_METHODNull()
                Me(Me.tableProject.WPROJ_TRACKING_METHODColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_DUR_ENTRY_FMTNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_DUR_ENTRY_FMTNull()
                ' Clearing the format writes DBNull. Code that reads the raw column must treat
                ' DBNull separately from any stored format number.
                Me(Me.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_INFO_FINISH_DATENull() As Boolean
                ' Reports only DBNull, so a stored date of any value gives False.
                Return Me.IsNull(Me.tableProject.PROJ_INFO_FINISH_DATEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_INFO_FINISH_DATENull()
                ' Like any write, this raises the row's column-change events and can move an
                ' Unchanged row to Modified.
                Me(Me.tableProject.PROJ_INFO_FINISH_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_HONOR_CONSTRAINTSNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_HONOR_CONSTRAINTSNull()
                ' The DataColumn's AllowDBNull setting decides whether this write succeeds or
                ' throws NoNullAllowedException.
                Me(Me.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_MULT_CRITICAL_PATHSNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_MULT_CRITICAL_PATHSNull()
                Me(Me.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_INFO_SCHED_FROMNull() As Boolean
                ' A stored zero or False counts as a value, so this test returns True only for
                ' DBNull.
                Return Me.IsNull(Me.tableProject.PROJ_INFO_SCHED_FROMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_INFO_SCHED_FROMNull()
                Me(Me.tableProject.PROJ_INFO_SCHED_FROMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_SPLIT_IN_PROGRESSNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_SPLIT_IN_PROGRESSNull()
                ' On a Detached row this write still changes the value but moves no row state,
                ' because a detached row has no Modified state.
                Me(Me.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_SPREAD_ACT_COSTSNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_SPREAD_ACT_COSTSNull()
                Me(Me.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_SPREAD_PCT_COMPNull() As Boolean
                ' A flag stored as False is a value. This test tells False apart from an unset
                ' column.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_SPREAD_PCT_COMPNull()
                Me(Me.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_INFO_START_DATENull() As Boolean
                ' Reports only DBNull, so a stored date of any value gives False.
                Return Me.IsNull(Me.tableProject.PROJ_INFO_START_DATEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_INFO_START_DATENull()
                ' Clearing writes DBNull, so a later read of this column through the indexer
                ' yields DBNull.
                Me(Me.tableProject.PROJ_INFO_START_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_INFO_STATUS_DATENull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_INFO_STATUS_DATEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_INFO_STATUS_DATENull()
                ' Clearing the status date writes DBNull. An XML write of the DataSet then omits
                ' the column from the row's element.
                Me(Me.tableProject.PROJ_INFO_STATUS_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_TASK_UPDATES_RESNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_TASK_UPDATES_RESNull()
                Me(Me.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_WORK_ENTRY_FMTNull() As Boolean
                ' A format value of zero is stored data and gives False here. Only DBNull gives
                ' True.
                Return Me.IsNull(Me.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_WORK_ENTRY_FMTNull()
                Me(Me.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_OPT_NEW_TASK_ESTNull() As Boolean
                Return Me.IsNull(Me.tableProject.PROJ_OPT_NEW_TASK_ESTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_OPT_NEW_TASK_ESTNull()
                ' Like any write through the indexer, this raises ColumnChanging and ColumnChanged
                ' for the column.
                Me(Me.tableProject.PROJ_OPT_NEW_TASK_ESTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_PROTECTED_ACTUALS_SYNCHNull() As Boolean
                ' Reports only DBNull. Any stored value, including False or zero, gives False.
                Return Me.IsNull(Me.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_PROTECTED_ACTUALS_SYNCHNull()
                ' Clearing writes DBNull, not False. After this call the column is neither True
                ' nor False, and IsPROJ_PROTECTED_ACTUALS_SYNCHNull returns True.
                Me(Me.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Like the other tests, this reads the column through its DataColumn object, so the
            ''' answer reflects the row's default version at the time of the call.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsProjectOptionDefaultOvertimeRateFormatNull() As Boolean
                ' Checks the value the row currently exposes. On a Deleted row, the DataRow raises
                ' DeletedRowInaccessibleException instead of answering.
                Return Me.IsNull(Me.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
