' Defines typed in-memory tables that sit inside the MSP_ASSN DataSet.
' MSP_ASSIGNMENTS_SQLDataTable holds five columns keyed on the PROJ_ID, TASK_UID and RES_UID
' triple. Its column fields are filled either by InitClass, which creates the columns, or by
' InitVars, which looks up columns that already exist. Row events from the base table are passed
' on as typed events carrying MSP_ASSIGNMENTS_SQLRow objects, and GetTypedTableSchema describes
' the table for XML serialization, adding the dataset's schema to the caller's set unless a
' byte-identical copy is already there. MSP_ASSIGNMENTSDataTable exposes one read-only DataColumn
' accessor per column and can be built fresh, from another table's settings, or from serialized
' data.
Option Strict Off
Option Explicit On

Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_ASSIGNMENTS_SQLDataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_ASSIGNMENTS_SQLRow)
        
        ''' <summary>
        ''' Binds each column field to the column of the same name already in Columns; it suits
        ''' tables whose columns were restored rather than created by InitClass. The name lookup
        ''' yields Nothing for an absent name, so a missing column leaves its field Nothing here
        ''' instead of failing, and the failure only shows later where the field is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The names looked up here must match those given to the DataColumn constructors in
            ' InitClass, or the field will not be bound.
            Me.columnPROJ_ID = MyBase.Columns("PROJ_ID")
            Me.columnTASK_UID = MyBase.Columns("TASK_UID")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnASSN_UNITS = MyBase.Columns("ASSN_UNITS")
            Me.columnASSN_WORK = MyBase.Columns("ASSN_WORK")
        End Sub
        
        ''' <summary>
        ''' Creates the schema from nothing: three Integer columns, two Decimal columns, all mapped
        ''' as XML elements, then a unique key over the three Integer columns. Calling it on a table
        ''' that already has these columns would fail on the duplicate names, which is why restored
        ''' tables use InitVars instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPROJ_ID = New Global.System.Data.DataColumn("PROJ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_ID)
            Me.columnTASK_UID = New Global.System.Data.DataColumn("TASK_UID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_UID)
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnASSN_UNITS = New Global.System.Data.DataColumn("ASSN_UNITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_UNITS)
            Me.columnASSN_WORK = New Global.System.Data.DataColumn("ASSN_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_WORK)
            ' The final True marks this constraint as the primary key. Adding a row whose PROJ_ID,
            ' TASK_UID, RES_UID triple is (1, 5, 7) when a row with (1, 5, 7) already exists
            ' raises a ConstraintException, while (1, 5, 8) is accepted because one part differs;
            ' ASSN_UNITS and ASSN_WORK play no part in uniqueness and may repeat freely.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("MSP_ASSIGNMENTS_pk", New Global.System.Data.DataColumn() {Me.columnPROJ_ID, Me.columnTASK_UID, Me.columnRES_UID}, true))
            ' The three key columns refuse DBNull, so each must be set before the row is added;
            ' ASSN_UNITS and ASSN_WORK are left at the default and accept DBNull.
            Me.columnPROJ_ID.AllowDBNull = false
            Me.columnTASK_UID.AllowDBNull = false
            Me.columnRES_UID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' NewRow creates the row through the NewRowFromBuilder override below, so the cast holds.
        ''' The returned row is detached: the key and null rules are checked only when it is added
        ''' to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMSP_ASSIGNMENTS_SQLRow() As MSP_ASSIGNMENTS_SQLRow
            Return CType(Me.NewRow,MSP_ASSIGNMENTS_SQLRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table whenever it creates a row, which makes every row of this table
        ''' an MSP_ASSIGNMENTS_SQLRow and lets the event handlers below cast e.Row without a type
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_ASSIGNMENTS_SQLRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it where it needs the row
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_ASSIGNMENTS_SQLRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so that untyped RowChanged subscribers are notified before
        ''' typed ones. The typed event is raised only when its backing delegate is not Nothing,
        ''' i.e. when at least one handler is attached, so no event-args object is built otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_ASSIGNMENTS_SQLRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_ASSIGNMENTS_SQLRowChanged(Me, New MSP_ASSIGNMENTS_SQLRowChangeEvent(CType(e.Row,MSP_ASSIGNMENTS_SQLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, but before the change is applied; an exception thrown by a
        ''' typed handler propagates out of this method and out of the operation that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_ASSIGNMENTS_SQLRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_ASSIGNMENTS_SQLRowChanging(Me, New MSP_ASSIGNMENTS_SQLRowChangeEvent(CType(e.Row,MSP_ASSIGNMENTS_SQLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after deletion, when e.Row is in the Deleted state; reading its current column
        ''' values there raises an exception, so handlers can only read original versions or the row
        ''' reference itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_ASSIGNMENTS_SQLRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_ASSIGNMENTS_SQLRowDeleted(Me, New MSP_ASSIGNMENTS_SQLRowChangeEvent(CType(e.Row,MSP_ASSIGNMENTS_SQLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_ASSIGNMENTS_SQLRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_ASSIGNMENTS_SQLRowDeleting(Me, New MSP_ASSIGNMENTS_SQLRowChangeEvent(CType(e.Row,MSP_ASSIGNMENTS_SQLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it in the
        ''' Deleted state, so there is no pending deletion left for later change tracking to pick
        ''' up. Use Delete on the row when that tracking is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveMSP_ASSIGNMENTS_SQLRow(ByVal row As MSP_ASSIGNMENTS_SQLRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized on its own: a sequence of
        ''' any elements from the XML Schema namespace followed by one diffgram element, plus two
        ''' fixed attributes naming the dataset namespace and the table type name. As a side effect
        ''' it ensures xs contains the dataset's schema exactly once per distinct content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new MSP_ASSN is created only to read its Namespace and its serializable schema; it
            ' is not returned.
            Dim ds As MSP_ASSN = New MSP_ASSN()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more inline schema
            ' elements; Decimal.MaxValue is how XmlSchemaParticle expresses unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 makes the diffgram element required
            ' exactly once, and Lax processing validates its content only where a matching schema
            ' is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MSP_ASSIGNMENTS_SQLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When xs already holds schemas for the dataset's target namespace, each one is
            ' compared byte for byte with dsSchema so that an identical schema is not added a
            ' second time.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1, while each candidate is
                    ' rewritten into s2 after SetLength(0) clears what the previous candidate left
                    ' there.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length test is a cheap filter; only candidates whose serialized size
                        ' equals that of dsSchema go on to the byte comparison, and both positions
                        ' are reset to 0 before it.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step while bytes agree. For s1 = A B C and s2
                            ' = A X C, A matches, then B against X fails with s1.Position at 2,
                            ' which is not the length 3, so the candidate is skipped; if all three
                            ' bytes agree the loop stops with Position equal to 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means the loop ran to the end of s1, so the
                            ' type is returned without adding dsSchema to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every path out of the Try: after a match returns
                    ' early, after the loop ends without a match, or when writing a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the target namespace was in the set or none compared
            ' equal; the dataset schema is added and the type returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MSP_ASSIGNMENTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_ASSIGNMENTSRow)
        
        ''' <summary>
        ''' Sets TableName before building the columns; wrapping InitClass in BeginInit and EndInit
        ''' treats the column and constraint setup as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_ASSIGNMENTS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but none of its columns or rows.
        ''' table.DataSet is read without a check, so the source table must belong to a DataSet or a
        ''' NullReferenceException is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet; when it matches, the new table keeps inheriting these values from
            ' whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so a table using fr-FR inside a set using en-US
            ' gets fr-FR copied, while equal names copy nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data, so InitVars
        ''' only binds the column fields to them by name; InitClass is not called here, since the
        ''' columns already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the field bound during construction, giving callers a
        ''' DataColumn they can pass where a column object is needed instead of a string name. The
        ''' properties are read-only, so the binding can only change through the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROJ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_UID
            End Get
        End Property
        
        ''' <summary>
        ''' TASK_GUID, RES_GUID and ASSN_GUID are exposed the same way as the integer key columns
        ''' above; nothing in these accessors enforces uniqueness or nullability, which depends on
        ''' how the columns were defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_GUID
            End Get
        End Property
        
        ''' <summary>
        ''' ASSN_START_DATE through ASSN_REM_WORK follow the same pattern; each returns the
        ''' DataColumn held in its own field, with no conversion or checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_START_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_START_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FINISH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FINISH_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_WBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_WBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_TASK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TASK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_SUMTASK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_SUMTASK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_RES_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_OUTLINE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_OUTLINE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_PCT_WORK_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_PCT_WORK_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_ACT_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_ACT_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_ACT_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_ACT_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_ACT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_ACT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_REM_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_REM_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST
            End Get
        End Property
        
        ''' <summary>
        ''' ASSN_COST1 through ASSN_COST10 are ten separate columns, each with its own field and
        ''' accessor, distinct from ASSN_COST above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST10
            End Get
        End Property
        
        ''' <summary>
        ''' ASSN_FLAG1 is exposed in the same read-only way, returning Nothing if its field was
        ''' never bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG1
            End Get
        End Property
        
    End Class
    
End Class
