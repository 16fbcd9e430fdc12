' Strongly typed row classes for a lookup-table DataSet, each property reading or writing one
' column through the owning typed table's column objects and converting the stored Object to the
' property's type. Rows form three chains that are walked through named DataRelations:
' LookupTables to Languages, LookupTables to Structures (which also nest under themselves) to
' Values, and LookupTables to MaskStructures to MaskValues. Columns that can be null have
' Is...Null and Set...Null pairs, and their getters turn the cast failure from DBNull into a
' StrongTypingException. Callers must test Is...Null before reading such a column.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace LookupTableWS
Partial Public Class LookupTableMultiLangDataSet
    Inherits System.Data.DataSet
    
    Partial Public Class LookupTablesRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The debugger steps over members carrying DebuggerNonUserCodeAttribute, so stepping into
        ''' a property lands in the caller instead. This getter and every wrapped getter below rely
        ''' on the cast failing: a DBNull in the column cannot become a Guid, so
        ''' InvalidCastException is raised and rethrown.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_CHECKOUTBY() As System.Guid
            Get
                Try 
                    ' Under Option Strict Off, CType from Object goes through the runtime
                    ' conversion helpers, and those throw InvalidCastException for DBNull. That
                    ' exception is the only one caught, so any other exception passes through
                    ' unchanged.
                    Return CType(Me(Me.tableLookupTables.LT_CHECKOUTBYColumn),System.Guid)
                Catch e As System.InvalidCastException
                    ' The original exception is kept as InnerException. The message says DBNull
                    ' even if some other cast failure landed here.
                    Throw New System.Data.StrongTypingException("The value for column 'LT_CHECKOUTBY' in table 'LookupTables' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer runs the column's type conversion and change
                ' tracking. An attached Unchanged row becomes Modified. To clear the value, use
                ' SetLT_CHECKOUTBYNull rather than this setter.
                Me(Me.tableLookupTables.LT_CHECKOUTBYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stands alone from LT_CHECKOUTBY: setting or clearing one of the two columns does not
        ''' touch the other, so code that keeps them consistent must update both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_CHECKOUTDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLookupTables.LT_CHECKOUTDATEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_CHECKOUTDATE' in table 'LookupTables' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTables.LT_CHECKOUTDATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date read from DBNull fails the same way as the Guid above. Test IsMOD_DATENull first
        ''' when the value may be absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOD_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLookupTables.MOD_DATEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'MOD_DATE' in table 'LookupTables' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTables.MOD_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull checks the row's current value, so this returns True right after
        ''' SetLT_SORT_ORDER_ENUMNull, even before AcceptChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_SORT_ORDER_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_SORT_ORDER_ENUMNull()
            ' Convert.DBNull is the DBNull singleton. Storing it is the supported way to mark this
            ' column empty, and later reads of the typed property then throw
            ' StrongTypingException.
            Me(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_FILL_ALL_LEVELSNull() As Boolean
            Return Me.IsNull(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_FILL_ALL_LEVELSNull()
            Me(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair this with the LT_CHECKOUTBY getter: call this first and read only when it returns
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_CHECKOUTBYNull() As Boolean
            Return Me.IsNull(Me.tableLookupTables.LT_CHECKOUTBYColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_CHECKOUTBYNull()
            Me(Me.tableLookupTables.LT_CHECKOUTBYColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_CHECKOUTDATENull() As Boolean
            Return Me.IsNull(Me.tableLookupTables.LT_CHECKOUTDATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the checkout date. Any checkout user in LT_CHECKOUTBY stays as it was unless
        ''' SetLT_CHECKOUTBYNull is called too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_CHECKOUTDATENull()
            Me(Me.tableLookupTables.LT_CHECKOUTDATEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOD_DATENull() As Boolean
            Return Me.IsNull(Me.tableLookupTables.MOD_DATEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOD_DATENull()
            Me(Me.tableLookupTables.MOD_DATEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Looks up the relation by name on this row's table. If it is not registered, the result
        ''' is an empty array rather than an exception, so callers can loop over the result without
        ''' a Nothing check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLookupTableLanguagesRows() As LookupTableLanguagesRow()
            ' DataRelationCollection's string indexer returns Nothing for an unknown name instead
            ' of throwing, which is what makes this test work.
            If (Me.Table.ChildRelations("LookupTablesLookupTableLanguages") Is Nothing) Then
                ' An upper bound of -1 gives an array of length 0. For example, a For Each over it
                ' runs zero times and its Length is 0.
                Return New LookupTableLanguagesRow(-1) {}
            Else
                ' CType here is an array cast, not an element-by-element conversion. It succeeds
                ' only when the array GetChildRows returns already has LookupTableLanguagesRow as
                ' its runtime element type.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTablesLookupTableLanguages")),LookupTableLanguagesRow())
            End If
        End Function
        
        ''' <summary>
        ''' Same shape as the languages getter, but follows the structures relation. It returns only
        ''' the top level of structures under this table row; deeper levels come from each structure
        ''' row's own GetLookupTableStructuresRows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLookupTableStructuresRows() As LookupTableStructuresRow()
            If (Me.Table.ChildRelations("LookupTablesLookupTableStructures") Is Nothing) Then
                Return New LookupTableStructuresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTablesLookupTableStructures")),LookupTableStructuresRow())
            End If
        End Function
        
        ''' <summary>
        ''' Returns the mask structure rows under this lookup table, or an empty array when the
        ''' named relation is not on the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLookupTableMaskStructuresRows() As LookupTableMaskStructuresRow()
            If (Me.Table.ChildRelations("LookupTablesLookupTableMaskStructures") Is Nothing) Then
                Return New LookupTableMaskStructuresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTablesLookupTableMaskStructures")),LookupTableMaskStructuresRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableMaskStructuresRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Cached once in the constructor, so each property reaches its DataColumn without
        ''' recasting Me.Table on every access.
        ''' </summary>
        Private tableLookupTableMaskStructures As LookupTableMaskStructuresDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row belongs to a table of another type.
            ' After this line, every column property depends on the field being set.
            Me.tableLookupTableMaskStructures = CType(Me.Table,LookupTableMaskStructuresDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no try/catch here, so a DBNull in LT_UID would surface as a plain
        ''' InvalidCastException rather than a StrongTypingException. This column has no Is...Null
        ''' or Set...Null pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_UID() As System.Guid
            Get
                Return CType(Me(Me.tableLookupTableMaskStructures.LT_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableLookupTableMaskStructures.LT_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped like LT_UID. Together with LT_UID it identifies a mask level, and
        ''' LookupTableMaskValuesRow carries the same two columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_MASK_STRUCT_LEVEL() As Integer
            Get
                Return CType(Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LEVELColumn),Integer)
            End Get
            Set
                Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LEVELColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-typed and nullable. Values outside 0 to 255 are rejected when stored, not on read,
        ''' by the column's type conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_MASK_STRUCT_TYPE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_TYPE_ENUMColumn),Byte)
                Catch e As System.InvalidCastException
                    ' The message is two string pieces joined with & across a line continuation,
                    ' giving the full table name LookupTableMaskStructures.
                    Throw New System.Data.StrongTypingException("The value for column 'LT_MASK_STRUCT_TYPE_ENUM' in table 'LookupTableMaskStructur"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Integer length for this mask level. Read it only after
        ''' IsLT_MASK_STRUCT_LENGTHNull returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_MASK_STRUCT_LENGTH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LENGTHColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_MASK_STRUCT_LENGTH' in table 'LookupTableMaskStructures'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LENGTHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the child-array getters, this looks up the relation with no Nothing check, so the
        ''' relation must be registered on the table. GetParentRow returns Nothing when no
        ''' LookupTables row matches this row's key values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LookupTablesRow() As LookupTablesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTablesLookupTableMaskStructures")),LookupTablesRow)
            End Get
            Set
                ' SetParentRow copies the parent's key column values into this row's related
                ' columns, so assigning a row here changes this row's key data, not just a
                ' reference.
                Me.SetParentRow(value, Me.Table.ParentRelations("LookupTablesLookupTableMaskStructures"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when the type column holds DBNull, which is the state in which the
        ''' LT_MASK_STRUCT_TYPE_ENUM getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_MASK_STRUCT_TYPE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_TYPE_ENUMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_MASK_STRUCT_TYPE_ENUMNull()
            Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_TYPE_ENUMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_MASK_STRUCT_LENGTHNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LENGTHColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_MASK_STRUCT_LENGTHNull()
            Me(Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LENGTHColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Follows the MaskStructures-to-MaskValues relation. It returns an empty array when that
        ''' relation is not registered, so a level with no values and a missing relation look the
        ''' same to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLookupTableMaskValuesRows() As LookupTableMaskValuesRow()
            ' Relation names are plain strings, matched against the collection at run time. A typo
            ' yields Nothing and so an empty result, not a compile error.
            If (Me.Table.ChildRelations("LookupTableMaskStructuresLookupTableMaskValues") Is Nothing) Then
                Return New LookupTableMaskValuesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTableMaskStructuresLookupTableMaskValues")),LookupTableMaskValuesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableMaskValuesRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning LookupTableMaskValuesDataTable, assigned in the constructor and used by
        ''' every property below.
        ''' </summary>
        Private tableLookupTableMaskValues As LookupTableMaskValuesDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws if this row's table is not a LookupTableMaskValuesDataTable, so such rows can
            ' only be created by that table type.
            Me.tableLookupTableMaskValues = CType(Me.Table,LookupTableMaskValuesDataTable)
        End Sub
        
        ''' <summary>
        ''' Unwrapped like the other non-nullable columns. A DBNull here would raise a plain
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_UID() As System.Guid
            Get
                Return CType(Me(Me.tableLookupTableMaskValues.LT_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableLookupTableMaskValues.LT_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String getter still needs the wrapper, because the runtime conversion of DBNull to
        ''' String throws InvalidCastException rather than returning Nothing or an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_MASK_VALUE_SEPARATOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableMaskValues.LT_MASK_VALUE_SEPARATORColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_MASK_VALUE_SEPARATOR' in table 'LookupTableMaskValues' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing here is not the same as calling
                ' SetLT_MASK_VALUE_SEPARATORNull. Use that method to store DBNull explicitly.
                Me(Me.tableLookupTableMaskValues.LT_MASK_VALUE_SEPARATORColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This row's LT_MASK_STRUCT_LEVEL has the same name and type as the one on
        ''' LookupTableMaskStructuresRow. The relation below matches on key columns this code does
        ''' not show, so keeping the two equal is the caller's job.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_MASK_STRUCT_LEVEL() As Integer
            Get
                Return CType(Me(Me.tableLookupTableMaskValues.LT_MASK_STRUCT_LEVELColumn),Integer)
            End Get
            Set
                Me(Me.tableLookupTableMaskValues.LT_MASK_STRUCT_LEVELColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Integer with no wrapper. One mask level can therefore carry several value
        ''' rows that differ in LCID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LCID() As Integer
            Get
                Return CType(Me(Me.tableLookupTableMaskValues.LCIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLookupTableMaskValues.LCIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Parent suffix sets this name apart from the row type it returns. Like the other
        ''' parent accessors, it does no Nothing check on the relation and returns Nothing when no
        ''' parent row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LookupTableMaskStructuresRowParent() As LookupTableMaskStructuresRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTableMaskStructuresLookupTableMaskValues")),LookupTableMaskStructuresRow)
            End Get
            Set
                ' Assigning a parent copies its key values into this row through SetParentRow. If
                ' those columns include LT_UID or LT_MASK_STRUCT_LEVEL, their values are
                ' overwritten.
                Me.SetParentRow(value, Me.Table.ParentRelations("LookupTableMaskStructuresLookupTableMaskValues"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_MASK_VALUE_SEPARATORNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableMaskValues.LT_MASK_VALUE_SEPARATORColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, after which IsLT_MASK_VALUE_SEPARATORNull returns True and the getter
        ''' throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_MASK_VALUE_SEPARATORNull()
            Me(Me.tableLookupTableMaskValues.LT_MASK_VALUE_SEPARATORColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTableStructuresRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table for the structure rows, set in the constructor.
        ''' </summary>
        Private tableLookupTableStructures As LookupTableStructuresDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLookupTableStructures = CType(Me.Table,LookupTableStructuresDataTable)
        End Sub
        
        ''' <summary>
        ''' Non-nullable Guid for the structure, read with no wrapper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_STRUCT_UID() As System.Guid
            Get
                Return CType(Me(Me.tableLookupTableStructures.LT_STRUCT_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableLookupTableStructures.LT_STRUCT_UIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_UID() As System.Guid
            Get
                Return CType(Me(Me.tableLookupTableStructures.LT_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableLookupTableStructures.LT_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable, unlike LT_STRUCT_UID. Reading it when IsLT_PARENT_STRUCT_UIDNull is True
        ''' throws StrongTypingException, so check that first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_PARENT_STRUCT_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableStructures.LT_PARENT_STRUCT_UIDColumn),System.Guid)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_PARENT_STRUCT_UID' in table 'LookupTableStructures' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableStructures.LT_PARENT_STRUCT_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String column, guarded the same way as the other nullable strings: any
        ''' InvalidCastException on read becomes a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_STRUCT_COOKIE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableStructures.LT_STRUCT_COOKIEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_STRUCT_COOKIE' in table 'LookupTableStructures' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableStructures.LT_STRUCT_COOKIEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses a relation from the structures table back to itself, so the parent is another
        ''' LookupTableStructuresRow in the same table. It returns Nothing when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LookupTableStructuresRowParent() As LookupTableStructuresRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTableStructuresLookupTableStructures")),LookupTableStructuresRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LookupTableStructuresLookupTableStructures"))
            End Set
        End Property
        
        ''' <summary>
        ''' The second parent link of a structure row, this one to the owning lookup table, through
        ''' a separate named relation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LookupTablesRow() As LookupTablesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTablesLookupTableStructures")),LookupTablesRow)
            End Get
            Set
                ' Copies the LookupTables row's key values into this structure row. Changing this
                ' does not change LookupTableStructuresRowParent.
                Me.SetParentRow(value, Me.Table.ParentRelations("LookupTablesLookupTableStructures"))
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers tell whether a structure has no parent id stored before they read
        ''' LT_PARENT_STRUCT_UID or walk up the tree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_PARENT_STRUCT_UIDNull() As Boolean
            Return Me.IsNull(Me.tableLookupTableStructures.LT_PARENT_STRUCT_UIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_PARENT_STRUCT_UIDNull()
            Me(Me.tableLookupTableStructures.LT_PARENT_STRUCT_UIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLT_STRUCT_COOKIENull() As Boolean
            Return Me.IsNull(Me.tableLookupTableStructures.LT_STRUCT_COOKIEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLT_STRUCT_COOKIENull()
            Me(Me.tableLookupTableStructures.LT_STRUCT_COOKIEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the value rows that belong to this structure, or an empty array when the named
        ''' relation is missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLookupTableValuesRows() As LookupTableValuesRow()
            If (Me.Table.ChildRelations("LookupTableStructuresLookupTableValues") Is Nothing) Then
                Return New LookupTableValuesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTableStructuresLookupTableValues")),LookupTableValuesRow())
            End If
        End Function
        
        ''' <summary>
        ''' Returns this structure's direct children in the same table. A recursive walk down this
        ''' relation ends only if the stored data has no cycle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLookupTableStructuresRows() As LookupTableStructuresRow()
            If (Me.Table.ChildRelations("LookupTableStructuresLookupTableStructures") Is Nothing) Then
                Return New LookupTableStructuresRow(-1) {}
            Else
                ' The relation name matches the one used by LookupTableStructuresRowParent, so
                ' parent and child lookups stay consistent as long as that one relation is
                ' registered.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTableStructuresLookupTableStructures")),LookupTableStructuresRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LookupTableValuesRow
        Inherits System.Data.DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLookupTableValues = CType(Me.Table,LookupTableValuesDataTable)
        End Sub
        
        ''' <summary>
        ''' Non-nullable Guid and unwrapped. It ties the value row to its structure row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_STRUCT_UID() As System.Guid
            Get
                Return CType(Me(Me.tableLookupTableValues.LT_STRUCT_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_STRUCT_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Integer and unwrapped, stored per value row alongside LT_STRUCT_UID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LCID() As Integer
            Get
                Return CType(Me(Me.tableLookupTableValues.LCIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLookupTableValues.LCIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here LT_UID is wrapped, unlike in the other row classes. A DBNull in this table's LT_UID
        ''' produces StrongTypingException rather than a bare InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_UIDColumn),System.Guid)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_UID' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value columns hold different kinds (Integer, Decimal, Byte, Date, String), each
        ''' nullable and read with the same wrapper. Nothing in this class makes sure only one of
        ''' them is filled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_DURColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_DUR' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_DURColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read through the runtime conversion helper. DBNull throws and is rewrapped,
        ''' while a stored Decimal comes back unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_NUMColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_NUM' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_NUMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte column next to LT_VALUE_DUR. The two are separate columns, and setting one does not
        ''' change the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_DUR_FMT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_DUR_FMTColumn),Byte)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_DUR_FMT' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_DUR_FMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Date. Reading an empty cell throws, so test the null state before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_DATEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_DATE' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The text, phonetic, full and description columns below are independent nullable Strings,
        ''' each reading DBNull as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_TEXTColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_TEXT' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_TEXTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_PHONETIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_PHONETICColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_PHONETIC' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_PHONETICColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set on its own. Nothing here derives LT_VALUE_FULL from LT_VALUE_TEXT or any other
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_FULL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_FULLColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_FULL' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_FULLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_DESCColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_DESC' in table 'LookupTableValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_DESCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal sort index. A caller that orders value rows by it has to handle DBNull rows
        ''' separately, because reading them throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LT_VALUE_SORT_INDEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLookupTableValues.LT_VALUE_SORT_INDEXColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' The trailing empty string adds nothing to the message text. The inner
                    ' exception is kept as in every other wrapped getter.
                    Throw New System.Data.StrongTypingException("The value for column 'LT_VALUE_SORT_INDEX' in table 'LookupTableValues' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTableValues.LT_VALUE_SORT_INDEXColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
