Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ResourceWS
    
    ''' <summary>
    ''' Typed DataSet holding two tables, ResourceAssignment and ResourceAssignmentCustomFields,
    ''' with no DataRelation between them. It can be built fresh, cloned, deserialized from binary
    ''' or XML, or filled through the IXmlSerializable read path. Each of those routes ends by
    ''' pointing the two cached table fields at the tables actually present.
    ''' XmlSchemaProviderAttribute makes XmlSerializer call GetTypedDataSetSchema instead of
    ''' reflecting over the class, and the Serializable attribute together with the protected
    ''' constructor supports runtime serialization.
    ''' </summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlRootAttribute("ResourceAssignmentDataSet"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class ResourceAssignmentDataSet
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached table references, kept in step with Tables by InitVars and SchemaChanged. Nothing
        ''' when the table is absent or has been removed.
        ''' </summary>
        Private tableResourceAssignment As ResourceAssignmentDataTable
        
        ''' <summary>
        ''' Assigned only in InitClass and InitVars, as tableResourceAssignment is. The
        ''' ResourceAssignmentCustomFields property hands out this reference directly, so a caller
        ''' that kept it across a Reset or a table removal still holds the old, detached table
        ''' object.
        ''' </summary>
        Private tableResourceAssignmentCustomFields As ResourceAssignmentCustomFieldsDataTable
        
        ''' <summary>
        ''' Default for every construction path, including the deserialization constructor, which
        ''' never runs InitClass.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Default constructor. It builds the typed schema through InitClass and then starts
        ''' watching for schema changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The parameterless base constructor yields an empty set. Its name, namespace and both
            ' tables come from InitClass two steps later.
            MyBase.New
            ' BeginInit and EndInit bracket the schema build, so tables and constraints are
            ' finalised together at EndInit.
            Me.BeginInit
            ' InitClass creates both typed tables and assigns the cached fields from the same
            ' objects it adds, so this construction path needs no InitVars call.
            Me.InitClass
            ' The handler is attached after InitClass, so adding the two tables there never calls
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' The same handler watches both Tables and Relations; only removals cause it to do
            ' anything.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' Ends the bracket opened before InitClass. From here on, a table or relation removal
            ' reaches SchemaChanged and the cached fields follow it.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base is called with constructSchema False, so this
        ''' constructor rebuilds the typed schema itself instead of relying on InitClass. For the
        ''' same reason, the field initializer on _schemaSerializationMode supplies its default on
        ''' this path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The third argument stops the base from building the schema. That leaves three routes
            ' below: a binary payload, XML with the schema included, or XML with the schema
            ' excluded.
            MyBase.New(info, context, false)
            ' Binary form. The base has already restored both tables through their own
            ' serialization constructors, and those constructors bind their column fields. Only
            ' this set's table fields still need binding, so InitVars(False) is called and the
            ' method returns early.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Returning here also skips the handler block at the end of the constructor, so
                ' SchemaChanged is attached once per collection on every route and never twice.
                Return
            End If
            ' The schema travels as the "XmlSchema" entry of the serialization info. Both
            ' remaining branches read it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' IncludeSchema: the schema is first parsed into a plain DataSet. Each known table is
            ' then wrapped in its typed class and merged in, so the rows that GetSerializationData
            ' loads later are created as typed rows.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Every table this untyped set receives is a plain DataTable. The typed wrappers
                ' created below take their name and table-level settings from these tables.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' The reader works over the string taken from info, so nothing outside memory is
                ' opened. ReadXmlSchema fills ds with tables, columns and constraints, but never
                ' with rows.
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' A table absent from the serialized schema is skipped. Its field stays Nothing
                ' after InitVars, and the matching typed property then returns Nothing.
                If (Not (ds.Tables("ResourceAssignment")) Is Nothing) Then
                    ' The wrapper copies only the table name and table-level settings. Its columns
                    ' and constraints arrive with the Merge below.
                    MyBase.Tables.Add(New ResourceAssignmentDataTable(ds.Tables("ResourceAssignment")))
                End If
                ' The two presence checks are independent, so the serialized schema may bring
                ' either table, both, or neither. Each absent one leaves its field Nothing after
                ' InitVars.
                If (Not (ds.Tables("ResourceAssignmentCustomFields")) Is Nothing) Then
                    ' The wrappers are added in a fixed order, so when both tables are present
                    ' ResourceAssignment comes first in Tables, as it does after InitClass.
                    MyBase.Tables.Add(New ResourceAssignmentCustomFieldsDataTable(ds.Tables("ResourceAssignmentCustomFields")))
                End If
                ' On this path the set-level settings come from the parsed schema, not from
                ' InitClass.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' This is copied before Merge and before GetSerializationData. Whether the key
                ' constraints are enforced on the incoming rows therefore follows the parsed
                ' schema, not the default from InitClass.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' With preserveChanges False and MissingSchemaAction.Add, Merge adds every column
                ' and constraint that the wrapped tables lack. The plain set holds no rows at this
                ' point, so only schema moves here.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Binds the table fields and their column fields to what Merge created. Without
                ' this call the typed column properties would return Nothing.
                Me.InitVars
            Else
                ' ExcludeSchema: the schema string is read straight into this instance.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema is in place, so every value lands in an
            ' existing column.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last, so tables added while the schema was rebuilt never
            ' reach SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field. This is Nothing after the table is removed, or when a
        ''' deserialized schema lacked it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property ResourceAssignment() As ResourceAssignmentDataTable
            Get
                ' Returns the reference bound at the last InitClass or InitVars call. The property
                ' does not look the name up in Tables on each call.
                Return Me.tableResourceAssignment
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached field, with the same Nothing cases as ResourceAssignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property ResourceAssignmentCustomFields() As ResourceAssignmentCustomFieldsDataTable
            Get
                ' Because the field is cached, a table added to Tables under this name by other
                ' code shows up here only after some InitVars call binds it.
                Return Me.tableResourceAssignmentCustomFields
            End Get
        End Property
        
        ''' <summary>
        ''' With IncludeSchema, the schema is embedded whenever the set is serialized. With
        ''' ExcludeSchema, only data is sent, and the receiver is expected to rebuild the schema
        ''' from this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' Serialization reads the mode through this property, so the value kept in the
                ' private field is the one that decides whether the schema is embedded.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any enum value is stored without a check. Clone copies it to the clone, and
                ' InitClass sets it back to IncludeSchema.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to hide it from designer serialization; it returns the
        ''' same collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                ' Code that holds the set as a plain DataSet reaches the base property directly.
                ' Both routes return one and the same collection.
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same for Relations.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                ' This is the same collection as the base Relations. InitClass adds no relations,
                ' so the collection stays empty unless callers add some.
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' The base class calls this when it has to build the typed schema itself during
        ''' deserialization, instead of reading one from the stream.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Unlike the public constructor, this method attaches no SchemaChanged handler; only
            ' the constructors do that.
            Me.BeginInit
            ' InitClass here also assigns both cached table fields and resets the schema mode to
            ' IncludeSchema, exactly as on the public constructor path.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Clone copies the schema without rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base Clone yields an instance of this class with the schema copied.
            Dim cln As ResourceAssignmentDataSet = CType(MyBase.Clone,ResourceAssignmentDataSet)
            ' The clone's table and column fields are bound to its own copied tables; without this
            ' they would stay Nothing.
            cln.InitVars
            ' The mode lives in a private field of this class, so it is copied here explicitly.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps designer serialization from writing out the Tables collection; InitClass recreates
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same for Relations; InitClass defines none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Fills this set from XML on the base class's IXmlSerializable read path. The schema mode
        ''' is inferred from the reader's content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' The branch is chosen from the incoming XML alone. This instance's own
            ' SchemaSerializationMode setting plays no part in the choice.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops all tables, relations and rows. Its Remove notifications run
                ' SchemaChanged, which sets the table fields to Nothing until InitVars at the end
                ' binds them again.
                Me.Reset
                ' A separate untyped set receives the whole document. This lets typed table
                ' classes be put in place in this instance before any row arrives here.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' The plain DataSet takes both the inline schema and the rows, so the Merge below
                ' brings in data as well as columns.
                ds.ReadXml(reader)
                ' A table named in the XML but unknown to this class is not wrapped. Merge with
                ' MissingSchemaAction.Add still adds it as a plain DataTable, and InitVars ignores
                ' it.
                If (Not (ds.Tables("ResourceAssignment")) Is Nothing) Then
                    ' Each wrapper brings only the table name and settings; its columns arrive
                    ' through the Merge.
                    MyBase.Tables.Add(New ResourceAssignmentDataTable(ds.Tables("ResourceAssignment")))
                End If
                ' Wrapping before Merge is what makes Merge pair each incoming table with a typed
                ' table of the same name, instead of creating a plain table under that name.
                If (Not (ds.Tables("ResourceAssignmentCustomFields")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourceAssignmentCustomFieldsDataTable(ds.Tables("ResourceAssignmentCustomFields")))
                End If
                ' Set name, prefix, namespace, locale, case rule and constraint enforcement are
                ' taken from the XML, overriding what InitClass had set.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merged rows are created in this set's tables, which are the typed wrappers, so
                ' each row comes through NewRowFromBuilder as a typed row.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Binds the table and column fields to the merged schema.
                Me.InitVars
            Else
                ' ExcludeSchema: the XML is read into the schema that InitClass already built, and
                ' InitVars then refreshes the cached fields.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Writes this set's schema to memory and parses it back as an XmlSchema object for the
        ''' schema providers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' Holds the whole schema text in memory. Nothing closes it, and a MemoryStream holds
            ' no unmanaged resource.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' With a Nothing encoding, the XmlTextWriter writes UTF-8 and leaves out the encoding
            ' declaration.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream is rewound after writing; otherwise the reader starts at the end and
            ' finds no schema.
            stream.Position = 0
            ' With a Nothing validation handler, XmlSchema.Read throws XmlSchemaException on an
            ' error in the text instead of reporting it to a callback.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Default overload: binds both tables and their column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' Called by SchemaChanged, Clone, ReadXmlSerializable and the IncludeSchema
            ' deserialization route. Only the binary deserialization route calls the False form
            ' directly.
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Binds the cached table fields by table name. initTable False skips each table's own
        ''' column binding and is used where the tables have already bound their columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' A missing table yields Nothing. A table with this name that is not a
            ' ResourceAssignmentDataTable makes the CType throw InvalidCastException.
            Me.tableResourceAssignment = CType(MyBase.Tables("ResourceAssignment"),ResourceAssignmentDataTable)
            ' The table field above is bound whatever initTable is. The flag decides only whether
            ' each table also rebinds its own column fields.
            If (initTable = true) Then
                ' Column binding is attempted only when the table exists.
                If (Not (Me.tableResourceAssignment) Is Nothing) Then
                    ' Rebinds the 58 column fields of ResourceAssignment by name, so the typed row
                    ' properties use the columns that now exist.
                    Me.tableResourceAssignment.InitVars
                End If
            End If
            ' Same rule for the custom fields table: Nothing when absent, InvalidCastException
            ' when it has the wrong class.
            Me.tableResourceAssignmentCustomFields = CType(MyBase.Tables("ResourceAssignmentCustomFields"),ResourceAssignmentCustomFieldsDataTable)
            If (initTable = true) Then
                If (Not (Me.tableResourceAssignmentCustomFields) Is Nothing) Then
                    ' Rebinds the 13 column fields of ResourceAssignmentCustomFields. When that
                    ' table is absent, its field is Nothing and this call is skipped.
                    Me.tableResourceAssignmentCustomFields.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Builds the fixed schema: set name, namespace, constraint enforcement and both tables.
        ''' The public constructor and InitializeDerivedDataSet call it; the deserialization
        ''' constructor does not.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' This is also the root element name when the set is written as XML.
            ' ReadXmlSerializable and the IncludeSchema deserialization route overwrite it with
            ' the name found in their input.
            Me.DataSetName = "ResourceAssignmentDataSet"
            Me.Prefix = ""
            ' The schema providers write this namespace into their xs:any and their fixed
            ' namespace attribute. All three must therefore stay identical.
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ResourceAssignmentDataS"& _ 
                "et/"
            ' With EnforceConstraints True, the primary key of each table is checked on every add
            ' and on every key change; a duplicate raises ConstraintException.
            Me.EnforceConstraints = true
            ' Repeats the field default so that a schema built by InitClass always starts with the
            ' schema embedded.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Both tables are created empty with their full column set before they join the set.
            Me.tableResourceAssignment = New ResourceAssignmentDataTable()
            ' This table is added before the custom fields table, so after construction
            ' ResourceAssignment is Tables(0) and ResourceAssignmentCustomFields is Tables(1).
            MyBase.Tables.Add(Me.tableResourceAssignment)
            Me.tableResourceAssignmentCustomFields = New ResourceAssignmentCustomFieldsDataTable()
            ' Both cached fields already point at the very objects added, so InitClass never needs
            ' InitVars afterwards.
            MyBase.Tables.Add(Me.tableResourceAssignmentCustomFields)
        End Sub
        
        ''' <summary>
        ''' Component-model serialization looks for this name for the ResourceAssignment property.
        ''' False keeps the table's contents out of designer output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeResourceAssignment() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same rule for the ResourceAssignmentCustomFields property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeResourceAssignmentCustomFields() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals are handled. After a table is removed its cached field would still point
        ''' to it, so InitVars clears it to Nothing. Additions are bound by the explicit InitVars
        ''' calls after each merge or read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Removals from Tables and from Relations both land here, because one handler serves
            ' both collections. Add and Refresh actions pass through with no effect.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' The parameterless form also reruns column binding on each table still present.
                ' That binding sets each field to the same DataColumn it already held.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named by XmlSchemaProviderAttribute on this class. XmlSerializer and web
        ''' service description code call it to describe this type. It returns a complex type
        ''' holding one xs:any in the set's namespace, and it makes sure the full data set schema is
        ''' present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throw-away instance supplies the namespace and the schema. Every call builds a
            ' fresh set, including InitClass.
            Dim ds As ResourceAssignmentDataSet = New ResourceAssignmentDataSet()
            ' The complex type returned is only a wrapper holding one xs:any. The full schema of
            ' the set goes into xs instead.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The xs:any accepts elements only from this namespace, which comes from the fresh
            ' instance built above.
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            ' The sequence and its xs:any keep their default occurrence of 1, so exactly one
            ' element from the set's namespace is expected.
            type.Particle = sequence
            ' The schema comes from the fresh instance, so it reflects InitClass alone. It never
            ' reflects schema changes that callers made to any other instance.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each one is serialized and
            ' compared with this set's schema. If one matches, the type is returned without adding
            ' a second copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 will hold this set's schema bytes, written once. s2 is refilled for each
                ' candidate found in xs.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' This set's schema is written once, and every candidate is compared against
                    ' it.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are candidates.
                    ' Schemas for other namespaces are never compared.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        ' Each candidate is written through the same XmlSchema.Write call as
                        ' dsSchema, so equal bytes mean the two serialize identically.
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate, so bytes left over from a
                        ' longer earlier schema cannot take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths must be equal first; a schema of a different length never counts
                        ' as a match.
                        If (s1.Length = s2.Length) Then
                            ' Example: s1 holds 500 bytes, and a candidate also writes 500 bytes
                            ' but differs at index 120. The loop below reads that byte, sees the
                            ' mismatch and stops with s1.Position at 121. The test after the loop
                            ' then fails, and the next candidate is tried.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step. The loop ends on the first read where
                            ' the two bytes differ, or when s1 has been read to its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 read to its end is taken as "already present", and nothing is
                            ' added.
                            If (s1.Position = s1.Length) Then
                                ' xs is left as it was on this path; the schema already registered
                                ' stands for dsSchema.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the comparison returns early, finishes or
                    ' throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched, including when xs had nothing for this
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
        
        ''' <summary>
        ''' Handler signature for the typed row events of ResourceAssignmentDataTable. e carries the
        ''' typed row and the DataRowAction.
        ''' </summary>
        Public Delegate Sub ResourceAssignmentRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourceAssignmentRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the typed row events of ResourceAssignmentCustomFieldsDataTable.
        ''' </summary>
        Public Delegate Sub ResourceAssignmentCustomFieldsRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourceAssignmentCustomFieldsRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ResourceAssignmentDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Typed table "ResourceAssignment" with 58 columns and the primary key (ASSN_UID,
            ''' PROJ_UID, RES_UID). Each field caches one DataColumn; InitVars binds them again by
            ''' column name whenever the schema came from elsewhere.
            ''' </summary>
            Private columnPROJ_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' PROJ_NAME, ordinal 1: a String column that accepts DBNull, so its row getter reports
            ''' a null value as StrongTypingException rather than returning Nothing.
            ''' </summary>
            Private columnPROJ_NAME As System.Data.DataColumn
            
            ''' <summary>
            ''' TASK_UID, ordinal 2: a Guid column that rejects DBNull but lies outside the key, so
            ''' several assignment rows may share one TASK_UID value.
            ''' </summary>
            Private columnTASK_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_UID, ordinal 3: the first column of the key constraint and therefore the first
            ''' argument of FindByASSN_UIDPROJ_UIDRES_UID, even though PROJ_UID comes earlier in
            ''' column order.
            ''' </summary>
            Private columnASSN_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' RES_UID, ordinal 4: the third and last key column, so it is the last argument of the
            ''' Find method.
            ''' </summary>
            Private columnRES_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_PARENT_UID, ordinal 5: a nullable Guid and the first of the read-only columns.
            ''' It can be written only while a row is detached.
            ''' </summary>
            Private columnASSN_PARENT_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ACT_START, ordinal 6: a nullable DateTime. The Add overload takes a Date for
            ''' it, so that route never leaves it at DBNull.
            ''' </summary>
            Private columnASSN_ACT_START As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ACT_FINISH, ordinal 7: a nullable DateTime. No rule in the schema ties it to
            ''' ASSN_ACT_START.
            ''' </summary>
            Private columnASSN_ACT_FINISH As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_WORK_CONTOUR, ordinal 8: a nullable Int32 and the first of four Int32 columns
            ''' at ordinals 8 to 11.
            ''' </summary>
            Private columnASSN_WORK_CONTOUR As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_DELAY, ordinal 9: a nullable Int32. No range or sign check is applied to it.
            ''' </summary>
            Private columnASSN_DELAY As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_LEVELING_DELAY, ordinal 10: a nullable Int32, set independently of ASSN_DELAY.
            ''' </summary>
            Private columnASSN_LEVELING_DELAY As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_COST_RATE_TABLE, ordinal 11: a nullable Int32 and the last of that run of four.
            ''' </summary>
            Private columnASSN_COST_RATE_TABLE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_UNITS, ordinal 12: a nullable Double and the first of nine Double columns at
            ''' ordinals 12 to 20. The Add overload takes a Double for each of them.
            ''' </summary>
            Private columnASSN_UNITS As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_WORK, ordinal 13: a nullable Double.
            ''' </summary>
            Private columnASSN_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ACT_WORK, ordinal 14: a nullable Double, not derived from any other column.
            ''' </summary>
            Private columnASSN_ACT_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BASE_WORK, ordinal 15: a nullable Double.
            ''' </summary>
            Private columnASSN_BASE_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_REG_WORK, ordinal 16: a nullable Double.
            ''' </summary>
            Private columnASSN_REG_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_OVT_WORK, ordinal 17: a nullable Double.
            ''' </summary>
            Private columnASSN_OVT_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_REM_WORK, ordinal 18: a nullable Double.
            ''' </summary>
            Private columnASSN_REM_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ACT_OVT_WORK, ordinal 19: a nullable Double.
            ''' </summary>
            Private columnASSN_ACT_OVT_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_REM_OVT_WORK, ordinal 20: a nullable Double and the last of the nine.
            ''' </summary>
            Private columnASSN_REM_OVT_WORK As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_START_DATE, ordinal 21: a nullable DateTime and the first of six DateTime
            ''' columns at ordinals 21 to 26.
            ''' </summary>
            Private columnASSN_START_DATE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_FINISH_DATE, ordinal 22: a nullable DateTime, with no ordering against
            ''' ASSN_START_DATE enforced.
            ''' </summary>
            Private columnASSN_FINISH_DATE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BASE_START, ordinal 23: a nullable DateTime.
            ''' </summary>
            Private columnASSN_BASE_START As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BASE_FINISH, ordinal 24: a nullable DateTime.
            ''' </summary>
            Private columnASSN_BASE_FINISH As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_RESUME_DATE, ordinal 25: a nullable DateTime that is read-only once a row is
            ''' attached.
            ''' </summary>
            Private columnASSN_RESUME_DATE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_STOP_DATE, ordinal 26: a nullable DateTime, also read-only.
            ''' </summary>
            Private columnASSN_STOP_DATE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BASE_COST_PER_USE, ordinal 27: a nullable Double and read-only, although it
            ''' sits beside writable columns.
            ''' </summary>
            Private columnASSN_BASE_COST_PER_USE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ENTSUMPROJID, ordinal 28: a nullable Int32 and read-only.
            ''' </summary>
            Private columnASSN_ENTSUMPROJID As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_COST, ordinal 29: a nullable Double and the first of seven Double columns at
            ''' ordinals 29 to 35.
            ''' </summary>
            Private columnASSN_COST As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ACT_COST, ordinal 30: a nullable Double and writable.
            ''' </summary>
            Private columnASSN_ACT_COST As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ACT_OVT_COST, ordinal 31: a nullable Double and writable.
            ''' </summary>
            Private columnASSN_ACT_OVT_COST As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BASE_COST, ordinal 32: a nullable Double and writable.
            ''' </summary>
            Private columnASSN_BASE_COST As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_REM_COST, ordinal 33: a nullable Double and writable.
            ''' </summary>
            Private columnASSN_REM_COST As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_REM_OVT_COST, ordinal 34: a nullable Double and writable.
            ''' </summary>
            Private columnASSN_REM_OVT_COST As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_OVT_COST, ordinal 35: a nullable Double and the only read-only column in that
            ''' run of seven.
            ''' </summary>
            Private columnASSN_OVT_COST As System.Data.DataColumn
            
            ''' <summary>
            ''' TASK_NAME, ordinal 36: a nullable String with no length limit.
            ''' </summary>
            Private columnTASK_NAME As System.Data.DataColumn
            
            ''' <summary>
            ''' RES_NAME, ordinal 37: a nullable String with no length limit.
            ''' </summary>
            Private columnRES_NAME As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_PCT_WORK_COMPLETE, ordinal 38: a nullable Int32 with no range check, so any
            ''' Integer is stored as given.
            ''' </summary>
            Private columnASSN_PCT_WORK_COMPLETE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_ACWP, ordinal 39: a nullable Double and read-only.
            ''' </summary>
            Private columnASSN_ACWP As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BCWP, ordinal 40: a nullable Double and read-only.
            ''' </summary>
            Private columnASSN_BCWP As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BCWS, ordinal 41: a nullable Double and read-only, the third read-only column
            ''' in a row.
            ''' </summary>
            Private columnASSN_BCWS As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_BOOKING_TYPE, ordinal 42: a nullable Int16, so its values must fit in a Short.
            ''' </summary>
            Private columnASSN_BOOKING_TYPE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_DEMAND_REQ, ordinal 43: a nullable Byte, so only 0 to 255 can be stored.
            ''' </summary>
            Private columnASSN_DEMAND_REQ As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_MATERIAL_RATE_FMT, ordinal 44: a nullable Int16 and writable.
            ''' </summary>
            Private columnASSN_MATERIAL_RATE_FMT As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_DELAY_FMT, ordinal 45: a nullable Int16 and read-only, unlike the Int16 column
            ''' just before it.
            ''' </summary>
            Private columnASSN_DELAY_FMT As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_START_VAR, ordinal 46: a nullable Int32 that accepts negative values as given.
            ''' </summary>
            Private columnASSN_START_VAR As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_FINISH_VAR, ordinal 47: a nullable Int32 that accepts negative values as given.
            ''' </summary>
            Private columnASSN_FINISH_VAR As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_HAS_LINKED_FIELDS, ordinal 48: a nullable Boolean and the first of five Boolean
            ''' columns at ordinals 48 to 52.
            ''' </summary>
            Private columnASSN_HAS_LINKED_FIELDS As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_IS_CONFIRMED, ordinal 49: a nullable Boolean and read-only.
            ''' </summary>
            Private columnASSN_IS_CONFIRMED As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_IS_OVERALLOCATED, ordinal 50: a nullable Boolean and writable.
            ''' </summary>
            Private columnASSN_IS_OVERALLOCATED As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_RES_TYPE, ordinal 51: a nullable Boolean and writable.
            ''' </summary>
            Private columnASSN_RES_TYPE As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_RESPONSE_PENDING, ordinal 52: a nullable Boolean and the last of the five.
            ''' </summary>
            Private columnASSN_RESPONSE_PENDING As System.Data.DataColumn
            
            ''' <summary>
            ''' WASSN_SEND_UPDATE_DATE, ordinal 53: a nullable DateTime and writable.
            ''' </summary>
            Private columnWASSN_SEND_UPDATE_DATE As System.Data.DataColumn
            
            ''' <summary>
            ''' WASSN_NOTE_STATUS, ordinal 54: a nullable Int32 and writable.
            ''' </summary>
            Private columnWASSN_NOTE_STATUS As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_UPDATE_NEEDED, ordinal 55: a nullable Boolean and read-only.
            ''' </summary>
            Private columnASSN_UPDATE_NEEDED As System.Data.DataColumn
            
            ''' <summary>
            ''' CREATED_DATE, ordinal 56: a nullable DateTime and read-only, so it is filled only
            ''' before a row is attached or while rows are loaded.
            ''' </summary>
            Private columnCREATED_DATE As System.Data.DataColumn
            
            ''' <summary>
            ''' WASSN_COMMENTS, ordinal 57: a nullable String and the last column, so it is the last
            ''' value in the Add overload's array.
            ''' </summary>
            Private columnWASSN_COMMENTS As System.Data.DataColumn
            
            ''' <summary>
            ''' Public constructor used by the set's InitClass and by CreateInstance. It yields the
            ''' full 58-column schema with its key constraint and its non-null and read-only flags.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The table is named before InitClass, so every column and the key constraint are
                ' created on a table already called ResourceAssignment, the name that the set's
                ' InitVars looks up.
                Me.TableName = "ResourceAssignment"
                Me.BeginInit
                ' InitClass both creates the columns and assigns the column fields, so this
                ' constructor needs no InitVars call.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wrapper constructor for a plain table taken from parsed XML. Neither InitClass nor
            ''' InitVars runs, so the table starts with no columns and all 58 fields stay Nothing
            ''' until the set binds them after Merge. The source's DataSet property is read without
            ''' a check, so the source table must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' Copying the name lets Merge later pair this wrapper with its source table.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrode its set. Otherwise this table keeps inheriting them from the set it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied as they are, even when they equal the
                ' defaults.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only presizes row storage; it changes no results.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor for a table serialized on its own. The base restores its
            ''' columns, constraints and rows from info before the body runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Without this call every column field would be Nothing, and each typed row
                ' accessor would pass Nothing to the row indexer and throw.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the cached field. A field is Nothing if the column was
            ''' missing from a loaded schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_UIDColumn() As System.Data.DataColumn
                Get
                    ' The row class calls this accessor on every read and write of PROJ_UID, so a
                    ' Nothing field fails in the row indexer, not here.
                    Return Me.columnPROJ_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPROJ_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TASK_UIDColumn() As System.Data.DataColumn
                Get
                    ' This is the DataColumn that carries TASK_UID's non-null rule. Callers may
                    ' pass it to a row's indexer or to IsNull directly.
                    Return Me.columnTASK_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_UIDColumn() As System.Data.DataColumn
                Get
                    ' Key column accessor. The key constraint built in InitClass holds this same
                    ' column object unless a later schema replaced the columns.
                    Return Me.columnASSN_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_PARENT_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_PARENT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_STARTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ACT_START
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_FINISHColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ACT_FINISH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_WORK_CONTOURColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_WORK_CONTOUR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_DELAYColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_DELAY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_LEVELING_DELAYColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_LEVELING_DELAY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_COST_RATE_TABLEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_COST_RATE_TABLE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_UNITSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_UNITS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ACT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BASE_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BASE_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REG_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_REG_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_OVT_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_OVT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_REM_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_OVT_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ACT_OVT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_OVT_WORKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_REM_OVT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_START_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_START_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_FINISH_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_FINISH_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BASE_STARTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BASE_START
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BASE_FINISHColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BASE_FINISH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_RESUME_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_RESUME_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_STOP_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_STOP_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BASE_COST_PER_USEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BASE_COST_PER_USE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ENTSUMPROJIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ENTSUMPROJID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_COSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_COSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ACT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_OVT_COSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ACT_OVT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BASE_COSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BASE_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_COSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_REM_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_OVT_COSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_REM_OVT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_OVT_COSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_OVT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TASK_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTASK_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_PCT_WORK_COMPLETEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_PCT_WORK_COMPLETE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACWPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_ACWP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BCWPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BCWP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BCWSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BCWS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BOOKING_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_BOOKING_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_DEMAND_REQColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_DEMAND_REQ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_MATERIAL_RATE_FMTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_MATERIAL_RATE_FMT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_DELAY_FMTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_DELAY_FMT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_START_VARColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_START_VAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_FINISH_VARColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_FINISH_VAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_HAS_LINKED_FIELDSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_HAS_LINKED_FIELDS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_IS_CONFIRMEDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_IS_CONFIRMED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_IS_OVERALLOCATEDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_IS_OVERALLOCATED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_RES_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_RES_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_RESPONSE_PENDINGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_RESPONSE_PENDING
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WASSN_SEND_UPDATE_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWASSN_SEND_UPDATE_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WASSN_NOTE_STATUSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWASSN_NOTE_STATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_UPDATE_NEEDEDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_UPDATE_NEEDED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CREATED_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCREATED_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WASSN_COMMENTSColumn() As System.Data.DataColumn
                Get
                    ' The last of 58 accessors. Each one is a plain read of its cached field, with
                    ' no lookup in Columns.
                    Return Me.columnWASSN_COMMENTS
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; hidden from property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows also holds rows in Deleted state until changes are accepted, so this
                    ' count can exceed the number of rows whose typed getters can be read.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes follow Rows order, and an index outside 0 to Count - 1 throws from the Rows
            ''' collection. The cast holds because every row is created through NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ResourceAssignmentRow
                Get
                    ' A Deleted row is returned like any other row, and its typed getters then
                    ' throw DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),ResourceAssignmentRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events are raised after the base DataTable events of the same kind; see
            ''' the On... overrides below.
            ''' </summary>
            Public Event ResourceAssignmentRowChanging As ResourceAssignmentRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged, for example with Action Add after a row is added through
            ''' either Add overload.
            ''' </summary>
            Public Event ResourceAssignmentRowChanged As ResourceAssignmentRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting with Action Delete, before the row's state changes.
            ''' </summary>
            Public Event ResourceAssignmentRowDeleting As ResourceAssignmentRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted. See that method for how to read the values of a deleted
            ''' row.
            ''' </summary>
            Public Event ResourceAssignmentRowDeleted As ResourceAssignmentRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewResourceAssignmentRow and must not already belong to a
            ''' table. Its key columns and TASK_UID must be set, or Rows.Add throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddResourceAssignmentRow(ByVal row As ResourceAssignmentRow)
                ' A row that already belongs to this table or to another one makes Rows.Add throw
                ' ArgumentException. A key triple that is already present throws
                ' ConstraintException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. Value-typed arguments are stored as
            ''' passed, so an unset Date is stored as Date.MinValue and an unset number as 0, never
            ''' as DBNull. To leave such a column null, use NewResourceAssignmentRow and the
            ''' SetXNull methods before adding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddResourceAssignmentRow( _
                        ByVal PROJ_UID As System.Guid,  _
                        ByVal PROJ_NAME As String,  _
                        ByVal TASK_UID As System.Guid,  _
                        ByVal ASSN_UID As System.Guid,  _
                        ByVal RES_UID As System.Guid,  _
                        ByVal ASSN_PARENT_UID As System.Guid,  _
                        ByVal ASSN_ACT_START As Date,  _
                        ByVal ASSN_ACT_FINISH As Date,  _
                        ByVal ASSN_WORK_CONTOUR As Integer,  _
                        ByVal ASSN_DELAY As Integer,  _
                        ByVal ASSN_LEVELING_DELAY As Integer,  _
                        ByVal ASSN_COST_RATE_TABLE As Integer,  _
                        ByVal ASSN_UNITS As Double,  _
                        ByVal ASSN_WORK As Double,  _
                        ByVal ASSN_ACT_WORK As Double,  _
                        ByVal ASSN_BASE_WORK As Double,  _
                        ByVal ASSN_REG_WORK As Double,  _
                        ByVal ASSN_OVT_WORK As Double,  _
                        ByVal ASSN_REM_WORK As Double,  _
                        ByVal ASSN_ACT_OVT_WORK As Double,  _
                        ByVal ASSN_REM_OVT_WORK As Double,  _
                        ByVal ASSN_START_DATE As Date,  _
                        ByVal ASSN_FINISH_DATE As Date,  _
                        ByVal ASSN_BASE_START As Date,  _
                        ByVal ASSN_BASE_FINISH As Date,  _
                        ByVal ASSN_RESUME_DATE As Date,  _
                        ByVal ASSN_STOP_DATE As Date,  _
                        ByVal ASSN_BASE_COST_PER_USE As Double,  _
                        ByVal ASSN_ENTSUMPROJID As Integer,  _
                        ByVal ASSN_COST As Double,  _
                        ByVal ASSN_ACT_COST As Double,  _
                        ByVal ASSN_ACT_OVT_COST As Double,  _
                        ByVal ASSN_BASE_COST As Double,  _
                        ByVal ASSN_REM_COST As Double,  _
                        ByVal ASSN_REM_OVT_COST As Double,  _
                        ByVal ASSN_OVT_COST As Double,  _
                        ByVal TASK_NAME As String,  _
                        ByVal RES_NAME As String,  _
                        ByVal ASSN_PCT_WORK_COMPLETE As Integer,  _
                        ByVal ASSN_ACWP As Double,  _
                        ByVal ASSN_BCWP As Double,  _
                        ByVal ASSN_BCWS As Double,  _
                        ByVal ASSN_BOOKING_TYPE As Short,  _
                        ByVal ASSN_DEMAND_REQ As Byte,  _
                        ByVal ASSN_MATERIAL_RATE_FMT As Short,  _
                        ByVal ASSN_DELAY_FMT As Short,  _
                        ByVal ASSN_START_VAR As Integer,  _
                        ByVal ASSN_FINISH_VAR As Integer,  _
                        ByVal ASSN_HAS_LINKED_FIELDS As Boolean,  _
                        ByVal ASSN_IS_CONFIRMED As Boolean,  _
                        ByVal ASSN_IS_OVERALLOCATED As Boolean,  _
                        ByVal ASSN_RES_TYPE As Boolean,  _
                        ByVal ASSN_RESPONSE_PENDING As Boolean,  _
                        ByVal WASSN_SEND_UPDATE_DATE As Date,  _
                        ByVal WASSN_NOTE_STATUS As Integer,  _
                        ByVal ASSN_UPDATE_NEEDED As Boolean,  _
                        ByVal CREATED_DATE As Date,  _
                        ByVal WASSN_COMMENTS As String) As ResourceAssignmentRow
                ' NewRow routes through NewRowFromBuilder, so the cast to the typed row never
                ' fails.
                Dim rowResourceAssignmentRow As ResourceAssignmentRow = CType(Me.NewRow,ResourceAssignmentRow)
                ' Positions must follow the column order of InitClass: 0 PROJ_UID, 1 PROJ_NAME, 3
                ' ASSN_UID, 4 RES_UID, 36 TASK_NAME, 57 WASSN_COMMENTS, 58 values in all. Adding
                ' or reordering a column means changing this array, the parameter list and
                ' InitClass together.
                Dim columnValuesArray() As Object = New Object() {PROJ_UID, PROJ_NAME, TASK_UID, ASSN_UID, RES_UID, ASSN_PARENT_UID, ASSN_ACT_START, ASSN_ACT_FINISH, ASSN_WORK_CONTOUR, ASSN_DELAY, ASSN_LEVELING_DELAY, ASSN_COST_RATE_TABLE, ASSN_UNITS, ASSN_WORK, ASSN_ACT_WORK, ASSN_BASE_WORK, ASSN_REG_WORK, ASSN_OVT_WORK, ASSN_REM_WORK, ASSN_ACT_OVT_WORK, ASSN_REM_OVT_WORK, ASSN_START_DATE, ASSN_FINISH_DATE, ASSN_BASE_START, ASSN_BASE_FINISH, ASSN_RESUME_DATE, ASSN_STOP_DATE, ASSN_BASE_COST_PER_USE, ASSN_ENTSUMPROJID, ASSN_COST, ASSN_ACT_COST, ASSN_ACT_OVT_COST, ASSN_BASE_COST, ASSN_REM_COST, ASSN_REM_OVT_COST, ASSN_OVT_COST, TASK_NAME, RES_NAME, ASSN_PCT_WORK_COMPLETE, ASSN_ACWP, ASSN_BCWP, ASSN_BCWS, ASSN_BOOKING_TYPE, ASSN_DEMAND_REQ, ASSN_MATERIAL_RATE_FMT, ASSN_DELAY_FMT, ASSN_START_VAR, ASSN_FINISH_VAR, ASSN_HAS_LINKED_FIELDS, ASSN_IS_CONFIRMED, ASSN_IS_OVERALLOCATED, ASSN_RES_TYPE, ASSN_RESPONSE_PENDING, WASSN_SEND_UPDATE_DATE, WASSN_NOTE_STATUS, ASSN_UPDATE_NEEDED, CREATED_DATE, WASSN_COMMENTS}
                ' The row is still detached, so the read-only columns (for example CREATED_DATE at
                ' position 56) accept values here. A Nothing string leaves its column at DBNull.
                rowResourceAssignmentRow.ItemArray = columnValuesArray
                ' Rows.Add validates the row. A DBNull key column or TASK_UID throws
                ' NoNullAllowedException, and a key triple already present throws
                ' ConstraintException. On failure the row is not added.
                Me.Rows.Add(rowResourceAssignmentRow)
                ' The row is attached once it is returned. Its read-only columns now reject
                ' writes, and its typed events fire on later changes.
                Return rowResourceAssignmentRow
            End Function
            
            ''' <summary>
            ''' Arguments follow the key constraint order (ASSN_UID, PROJ_UID, RES_UID), not the
            ''' column order, and passing them swapped finds nothing. Returns Nothing when no row
            ''' matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByASSN_UIDPROJ_UIDRES_UID( _
                        ByVal ASSN_UID As System.Guid,  _
                        ByVal PROJ_UID As System.Guid,  _
                        ByVal RES_UID As System.Guid) As ResourceAssignmentRow
                ' Rows.Find depends on the PrimaryKey set by the key constraint in InitClass. On a
                ' table whose schema arrived without a primary key, it throws
                ' MissingPrimaryKeyException.
                Return CType(Me.Rows.Find(New Object() {ASSN_UID, PROJ_UID, RES_UID}),ResourceAssignmentRow)
            End Function
            
            ''' <summary>
            ''' Enumerates Rows; each item is a ResourceAssignmentRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Rows.GetEnumerator also yields Deleted rows that have not yet been accepted.
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows. InitVars then binds the clone's own
            ''' column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As ResourceAssignmentDataTable = CType(MyBase.Clone,ResourceAssignmentDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed class rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New ResourceAssignmentDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column fields by name after the schema came from deserialization, Merge or
            ''' Clone. A missing column leaves its field Nothing; extra columns are ignored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Name lookup returns Nothing for an absent name. An exact-case match wins, with a
                ' case-insensitive match as the fallback.
                Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
                Me.columnPROJ_NAME = MyBase.Columns("PROJ_NAME")
                ' InitVars only binds fields. The non-null and read-only flags come with the
                ' schema itself and are not reapplied here.
                Me.columnTASK_UID = MyBase.Columns("TASK_UID")
                ' The key columns are rebound like all the others, while the primary key itself
                ' lives in the table's constraints.
                Me.columnASSN_UID = MyBase.Columns("ASSN_UID")
                Me.columnRES_UID = MyBase.Columns("RES_UID")
                Me.columnASSN_PARENT_UID = MyBase.Columns("ASSN_PARENT_UID")
                Me.columnASSN_ACT_START = MyBase.Columns("ASSN_ACT_START")
                Me.columnASSN_ACT_FINISH = MyBase.Columns("ASSN_ACT_FINISH")
                Me.columnASSN_WORK_CONTOUR = MyBase.Columns("ASSN_WORK_CONTOUR")
                Me.columnASSN_DELAY = MyBase.Columns("ASSN_DELAY")
                Me.columnASSN_LEVELING_DELAY = MyBase.Columns("ASSN_LEVELING_DELAY")
                Me.columnASSN_COST_RATE_TABLE = MyBase.Columns("ASSN_COST_RATE_TABLE")
                Me.columnASSN_UNITS = MyBase.Columns("ASSN_UNITS")
                Me.columnASSN_WORK = MyBase.Columns("ASSN_WORK")
                Me.columnASSN_ACT_WORK = MyBase.Columns("ASSN_ACT_WORK")
                Me.columnASSN_BASE_WORK = MyBase.Columns("ASSN_BASE_WORK")
                Me.columnASSN_REG_WORK = MyBase.Columns("ASSN_REG_WORK")
                Me.columnASSN_OVT_WORK = MyBase.Columns("ASSN_OVT_WORK")
                Me.columnASSN_REM_WORK = MyBase.Columns("ASSN_REM_WORK")
                Me.columnASSN_ACT_OVT_WORK = MyBase.Columns("ASSN_ACT_OVT_WORK")
                Me.columnASSN_REM_OVT_WORK = MyBase.Columns("ASSN_REM_OVT_WORK")
                Me.columnASSN_START_DATE = MyBase.Columns("ASSN_START_DATE")
                Me.columnASSN_FINISH_DATE = MyBase.Columns("ASSN_FINISH_DATE")
                Me.columnASSN_BASE_START = MyBase.Columns("ASSN_BASE_START")
                Me.columnASSN_BASE_FINISH = MyBase.Columns("ASSN_BASE_FINISH")
                Me.columnASSN_RESUME_DATE = MyBase.Columns("ASSN_RESUME_DATE")
                Me.columnASSN_STOP_DATE = MyBase.Columns("ASSN_STOP_DATE")
                Me.columnASSN_BASE_COST_PER_USE = MyBase.Columns("ASSN_BASE_COST_PER_USE")
                Me.columnASSN_ENTSUMPROJID = MyBase.Columns("ASSN_ENTSUMPROJID")
                Me.columnASSN_COST = MyBase.Columns("ASSN_COST")
                Me.columnASSN_ACT_COST = MyBase.Columns("ASSN_ACT_COST")
                Me.columnASSN_ACT_OVT_COST = MyBase.Columns("ASSN_ACT_OVT_COST")
                Me.columnASSN_BASE_COST = MyBase.Columns("ASSN_BASE_COST")
                Me.columnASSN_REM_COST = MyBase.Columns("ASSN_REM_COST")
                Me.columnASSN_REM_OVT_COST = MyBase.Columns("ASSN_REM_OVT_COST")
                Me.columnASSN_OVT_COST = MyBase.Columns("ASSN_OVT_COST")
                Me.columnTASK_NAME = MyBase.Columns("TASK_NAME")
                Me.columnRES_NAME = MyBase.Columns("RES_NAME")
                Me.columnASSN_PCT_WORK_COMPLETE = MyBase.Columns("ASSN_PCT_WORK_COMPLETE")
                Me.columnASSN_ACWP = MyBase.Columns("ASSN_ACWP")
                Me.columnASSN_BCWP = MyBase.Columns("ASSN_BCWP")
                Me.columnASSN_BCWS = MyBase.Columns("ASSN_BCWS")
                Me.columnASSN_BOOKING_TYPE = MyBase.Columns("ASSN_BOOKING_TYPE")
                Me.columnASSN_DEMAND_REQ = MyBase.Columns("ASSN_DEMAND_REQ")
                Me.columnASSN_MATERIAL_RATE_FMT = MyBase.Columns("ASSN_MATERIAL_RATE_FMT")
                Me.columnASSN_DELAY_FMT = MyBase.Columns("ASSN_DELAY_FMT")
                Me.columnASSN_START_VAR = MyBase.Columns("ASSN_START_VAR")
                Me.columnASSN_FINISH_VAR = MyBase.Columns("ASSN_FINISH_VAR")
                Me.columnASSN_HAS_LINKED_FIELDS = MyBase.Columns("ASSN_HAS_LINKED_FIELDS")
                Me.columnASSN_IS_CONFIRMED = MyBase.Columns("ASSN_IS_CONFIRMED")
                Me.columnASSN_IS_OVERALLOCATED = MyBase.Columns("ASSN_IS_OVERALLOCATED")
                Me.columnASSN_RES_TYPE = MyBase.Columns("ASSN_RES_TYPE")
                Me.columnASSN_RESPONSE_PENDING = MyBase.Columns("ASSN_RESPONSE_PENDING")
                Me.columnWASSN_SEND_UPDATE_DATE = MyBase.Columns("WASSN_SEND_UPDATE_DATE")
                Me.columnWASSN_NOTE_STATUS = MyBase.Columns("WASSN_NOTE_STATUS")
                Me.columnASSN_UPDATE_NEEDED = MyBase.Columns("ASSN_UPDATE_NEEDED")
                Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
                ' The last of 58 bindings. A column present in the table under any other name
                ' stays reachable only through Columns.
                Me.columnWASSN_COMMENTS = MyBase.Columns("WASSN_COMMENTS")
            End Sub
            
            ''' <summary>
            ''' Builds the 58 columns in a fixed order; this order defines ItemArray positions for
            ''' the Add overload. Every column is element-mapped, so each value is written as a
            ''' child element in XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' Passing Nothing as the expression argument makes each column store its values
                ' rather than compute them.
                Me.columnPROJ_UID = New System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                ' Columns.Add appends, so this first Add fixes PROJ_UID at ordinal 0 and each
                ' later Add takes the next ordinal.
                MyBase.Columns.Add(Me.columnPROJ_UID)
                ' No MaxLength is set on PROJ_NAME or on any other String column, so strings of
                ' any length are accepted.
                Me.columnPROJ_NAME = New System.Data.DataColumn("PROJ_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJ_NAME)
                ' TASK_UID takes ordinal 2. Its non-null rule is applied further down, after the
                ' key constraint.
                Me.columnTASK_UID = New System.Data.DataColumn("TASK_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTASK_UID)
                Me.columnASSN_UID = New System.Data.DataColumn("ASSN_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_UID)
                Me.columnRES_UID = New System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_UID)
                Me.columnASSN_PARENT_UID = New System.Data.DataColumn("ASSN_PARENT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_PARENT_UID)
                ' DateTime columns get no DateTimeMode here, so each keeps the DataColumn default.
                Me.columnASSN_ACT_START = New System.Data.DataColumn("ASSN_ACT_START", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ACT_START)
                Me.columnASSN_ACT_FINISH = New System.Data.DataColumn("ASSN_ACT_FINISH", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ACT_FINISH)
                ' No column gets a DefaultValue, so every value in a fresh row starts as DBNull.
                Me.columnASSN_WORK_CONTOUR = New System.Data.DataColumn("ASSN_WORK_CONTOUR", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_WORK_CONTOUR)
                Me.columnASSN_DELAY = New System.Data.DataColumn("ASSN_DELAY", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_DELAY)
                Me.columnASSN_LEVELING_DELAY = New System.Data.DataColumn("ASSN_LEVELING_DELAY", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_LEVELING_DELAY)
                Me.columnASSN_COST_RATE_TABLE = New System.Data.DataColumn("ASSN_COST_RATE_TABLE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_COST_RATE_TABLE)
                ' Double stores binary fractions, so a value such as 0.1 is held approximately.
                Me.columnASSN_UNITS = New System.Data.DataColumn("ASSN_UNITS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_UNITS)
                Me.columnASSN_WORK = New System.Data.DataColumn("ASSN_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_WORK)
                Me.columnASSN_ACT_WORK = New System.Data.DataColumn("ASSN_ACT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ACT_WORK)
                Me.columnASSN_BASE_WORK = New System.Data.DataColumn("ASSN_BASE_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BASE_WORK)
                Me.columnASSN_REG_WORK = New System.Data.DataColumn("ASSN_REG_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_REG_WORK)
                Me.columnASSN_OVT_WORK = New System.Data.DataColumn("ASSN_OVT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_OVT_WORK)
                Me.columnASSN_REM_WORK = New System.Data.DataColumn("ASSN_REM_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_REM_WORK)
                Me.columnASSN_ACT_OVT_WORK = New System.Data.DataColumn("ASSN_ACT_OVT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ACT_OVT_WORK)
                Me.columnASSN_REM_OVT_WORK = New System.Data.DataColumn("ASSN_REM_OVT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_REM_OVT_WORK)
                Me.columnASSN_START_DATE = New System.Data.DataColumn("ASSN_START_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_START_DATE)
                Me.columnASSN_FINISH_DATE = New System.Data.DataColumn("ASSN_FINISH_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_FINISH_DATE)
                Me.columnASSN_BASE_START = New System.Data.DataColumn("ASSN_BASE_START", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BASE_START)
                Me.columnASSN_BASE_FINISH = New System.Data.DataColumn("ASSN_BASE_FINISH", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BASE_FINISH)
                Me.columnASSN_RESUME_DATE = New System.Data.DataColumn("ASSN_RESUME_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_RESUME_DATE)
                Me.columnASSN_STOP_DATE = New System.Data.DataColumn("ASSN_STOP_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_STOP_DATE)
                Me.columnASSN_BASE_COST_PER_USE = New System.Data.DataColumn("ASSN_BASE_COST_PER_USE", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BASE_COST_PER_USE)
                ' An Int32 column placed between Double columns at ordinal 28, so its Add
                ' parameter is an Integer.
                Me.columnASSN_ENTSUMPROJID = New System.Data.DataColumn("ASSN_ENTSUMPROJID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ENTSUMPROJID)
                Me.columnASSN_COST = New System.Data.DataColumn("ASSN_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_COST)
                Me.columnASSN_ACT_COST = New System.Data.DataColumn("ASSN_ACT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ACT_COST)
                Me.columnASSN_ACT_OVT_COST = New System.Data.DataColumn("ASSN_ACT_OVT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ACT_OVT_COST)
                Me.columnASSN_BASE_COST = New System.Data.DataColumn("ASSN_BASE_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BASE_COST)
                Me.columnASSN_REM_COST = New System.Data.DataColumn("ASSN_REM_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_REM_COST)
                Me.columnASSN_REM_OVT_COST = New System.Data.DataColumn("ASSN_REM_OVT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_REM_OVT_COST)
                Me.columnASSN_OVT_COST = New System.Data.DataColumn("ASSN_OVT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_OVT_COST)
                ' TASK_NAME at ordinal 36 and RES_NAME at ordinal 37 are String columns between
                ' the numeric runs, and both accept DBNull.
                Me.columnTASK_NAME = New System.Data.DataColumn("TASK_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTASK_NAME)
                Me.columnRES_NAME = New System.Data.DataColumn("RES_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_NAME)
                Me.columnASSN_PCT_WORK_COMPLETE = New System.Data.DataColumn("ASSN_PCT_WORK_COMPLETE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_PCT_WORK_COMPLETE)
                Me.columnASSN_ACWP = New System.Data.DataColumn("ASSN_ACWP", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_ACWP)
                Me.columnASSN_BCWP = New System.Data.DataColumn("ASSN_BCWP", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BCWP)
                Me.columnASSN_BCWS = New System.Data.DataColumn("ASSN_BCWS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BCWS)
                ' The Int16 columns sit at ordinals 42, 44 and 45, and their Add parameters are
                ' Short.
                Me.columnASSN_BOOKING_TYPE = New System.Data.DataColumn("ASSN_BOOKING_TYPE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_BOOKING_TYPE)
                ' ASSN_DEMAND_REQ is the only Byte column in this table, at ordinal 43.
                Me.columnASSN_DEMAND_REQ = New System.Data.DataColumn("ASSN_DEMAND_REQ", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_DEMAND_REQ)
                Me.columnASSN_MATERIAL_RATE_FMT = New System.Data.DataColumn("ASSN_MATERIAL_RATE_FMT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_MATERIAL_RATE_FMT)
                Me.columnASSN_DELAY_FMT = New System.Data.DataColumn("ASSN_DELAY_FMT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_DELAY_FMT)
                Me.columnASSN_START_VAR = New System.Data.DataColumn("ASSN_START_VAR", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_START_VAR)
                Me.columnASSN_FINISH_VAR = New System.Data.DataColumn("ASSN_FINISH_VAR", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_FINISH_VAR)
                ' Boolean columns sit at ordinals 48 to 52 and at 55. In each of them, DBNull is a
                ' separate state from False.
                Me.columnASSN_HAS_LINKED_FIELDS = New System.Data.DataColumn("ASSN_HAS_LINKED_FIELDS", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_HAS_LINKED_FIELDS)
                Me.columnASSN_IS_CONFIRMED = New System.Data.DataColumn("ASSN_IS_CONFIRMED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_IS_CONFIRMED)
                Me.columnASSN_IS_OVERALLOCATED = New System.Data.DataColumn("ASSN_IS_OVERALLOCATED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_IS_OVERALLOCATED)
                Me.columnASSN_RES_TYPE = New System.Data.DataColumn("ASSN_RES_TYPE", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_RES_TYPE)
                Me.columnASSN_RESPONSE_PENDING = New System.Data.DataColumn("ASSN_RESPONSE_PENDING", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_RESPONSE_PENDING)
                Me.columnWASSN_SEND_UPDATE_DATE = New System.Data.DataColumn("WASSN_SEND_UPDATE_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWASSN_SEND_UPDATE_DATE)
                Me.columnWASSN_NOTE_STATUS = New System.Data.DataColumn("WASSN_NOTE_STATUS", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWASSN_NOTE_STATUS)
                Me.columnASSN_UPDATE_NEEDED = New System.Data.DataColumn("ASSN_UPDATE_NEEDED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_UPDATE_NEEDED)
                Me.columnCREATED_DATE = New System.Data.DataColumn("CREATED_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCREATED_DATE)
                ' Ordinal 57 is the last one. A column added after it would take ordinal 58, and
                ' the Add overload's array would have to grow to 59 values with it.
                Me.columnWASSN_COMMENTS = New System.Data.DataColumn("WASSN_COMMENTS", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWASSN_COMMENTS)
                ' True makes this constraint the primary key and sets PrimaryKey, which Rows.Find
                ' needs. The column order here is the argument order of
                ' FindByASSN_UIDPROJ_UIDRES_UID. Two rows may share any one or two of these GUIDs,
                ' but not all three.
                Me.Constraints.Add(New System.Data.UniqueConstraint("ResourceAssignmentKey", New System.Data.DataColumn() {Me.columnASSN_UID, Me.columnPROJ_UID, Me.columnRES_UID}, true))
                ' The key columns and TASK_UID reject DBNull. This is checked when the row is
                ' added or changed, not while it is detached.
                Me.columnPROJ_UID.AllowDBNull = false
                Me.columnTASK_UID.AllowDBNull = false
                Me.columnASSN_UID.AllowDBNull = false
                Me.columnRES_UID.AllowDBNull = false
                ' Read-only columns are filled while a row is detached or while rows are loaded.
                ' Once a row belongs to the table, writing any of them, including through its
                ' SetXNull method, throws ReadOnlyException.
                Me.columnASSN_PARENT_UID.ReadOnly = true
                ' Counting ASSN_PARENT_UID above, 13 columns end up read-only, at ordinals 5, 25,
                ' 26, 27, 28, 35, 39, 40, 41, 45, 49, 55 and 56.
                Me.columnASSN_RESUME_DATE.ReadOnly = true
                Me.columnASSN_STOP_DATE.ReadOnly = true
                Me.columnASSN_BASE_COST_PER_USE.ReadOnly = true
                Me.columnASSN_ENTSUMPROJID.ReadOnly = true
                Me.columnASSN_OVT_COST.ReadOnly = true
                Me.columnASSN_ACWP.ReadOnly = true
                Me.columnASSN_BCWP.ReadOnly = true
                Me.columnASSN_BCWS.ReadOnly = true
                Me.columnASSN_DELAY_FMT.ReadOnly = true
                Me.columnASSN_IS_CONFIRMED.ReadOnly = true
                Me.columnASSN_UPDATE_NEEDED.ReadOnly = true
                Me.columnCREATED_DATE.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with every column at DBNull. Fill the key columns and
            ''' TASK_UID before adding it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewResourceAssignmentRow() As ResourceAssignmentRow
                ' The row is detached: it is in neither Rows nor Count until an Add call attaches
                ' it.
                Return CType(Me.NewRow,ResourceAssignmentRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow and row loading call this, so every row in the table is a
            ''' ResourceAssignmentRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The builder carries this table, which the row constructor casts back to
                ' ResourceAssignmentDataTable and caches.
                Return New ResourceAssignmentRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base which row type this table holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Base code that asks for the row class of this table receives
                ' ResourceAssignmentRow, which matches what NewRowFromBuilder creates.
                Return GetType(ResourceAssignmentRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so generic RowChanged handlers run before the typed
            ''' event. e.Action reports the kind of change, such as Add, Change or Commit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' e.Action is passed through from the base arguments, and the e.Row cast holds
                ' because every row here is typed.
                RaiseEvent ResourceAssignmentRowChanged(Me, New ResourceAssignmentRowChangeEvent(CType(e.Row,ResourceAssignmentRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied. An exception thrown by a handler propagates to
            ''' the code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent ResourceAssignmentRowChanging(Me, New ResourceAssignmentRowChangeEvent(CType(e.Row,ResourceAssignmentRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row is already in Deleted state. The typed getters read the current version and
            ''' throw DeletedRowInaccessibleException, so read DataRowVersion.Original instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' e.Action is Delete here.
                RaiseEvent ResourceAssignmentRowDeleted(Me, New ResourceAssignmentRowChangeEvent(CType(e.Row,ResourceAssignmentRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised while the deleted row still holds its current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' e.Action is Delete here as well.
                RaiseEvent ResourceAssignmentRowDeleting(Me, New ResourceAssignmentRowChangeEvent(CType(e.Row,ResourceAssignmentRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once, leaving no Deleted row for GetChanges. Use
            ''' the row's Delete method to keep the deletion as a pending change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveResourceAssignmentRow(ByVal row As ResourceAssignmentRow)
                ' A row that is not in this table's Rows makes Rows.Remove throw.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Table schema provider. It describes the wire form of this table as an inline XML
            ''' Schema followed by exactly one diffgram element. Fixed attributes name the data set
            ''' namespace and this table class. It also makes sure the data set schema is present in
            ''' xs, using the same duplicate check as GetTypedDataSetSchema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The type describes a table payload. Unlike GetTypedDataSetSchema, it names this
                ' table class through a fixed attribute.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                ' The sequence fixes the order of the two xs:any particles: the inline schema
                ' elements come first, then the diffgram.
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throw-away data set supplies the namespace and the full schema. The table's
                ' schema is part of the set's schema.
                Dim ds As ResourceAssignmentDataSet = New ResourceAssignmentDataSet()
                ' First particle: zero or more elements from the XML Schema namespace, which carry
                ' the inline schema.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses maxOccurs="unbounded".
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax: elements are validated when a schema for them is known and skipped
                ' otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Added first, so the schema elements must come before the diffgram element.
                sequence.Items.Add(any1)
                ' Second particle: the diffgram element that carries the rows and their change
                ' state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Added second and last, so no element may follow the diffgram.
                sequence.Items.Add(any2)
                ' Neither attribute sets Use, so both stay optional in the described type.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the data set's namespace, so it must stay equal to the namespace set in
                ' the data set's InitClass.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixed to this class's name; renaming the class requires changing this value.
                attribute2.FixedValue = "ResourceAssignmentDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema covers the whole data set with both tables, not this table alone.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same serialize-and-compare check as GetTypedDataSetSchema, so an identical
                ' schema is never added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' The streams are created only when xs already holds a schema for this
                    ' namespace.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Written once before the loop. Each comparison rewinds s1 rather than
                        ' writing it again.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                ' s1 needs rewinding for every candidate, because Write or the
                                ' previous comparison left it at a later position.
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The lengths are already equal, so reaching the end of s1 means
                                ' every byte matched.
                                If (s1.Position = s1.Length) Then
                                    ' xs keeps the schema it already had, and dsSchema is dropped.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, so the data set schema is added here.
                xs.Add(dsSchema)
                ' The same type object is returned whether or not dsSchema was added.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ResourceAssignmentCustomFieldsDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Typed table "ResourceAssignmentCustomFields" with 13 columns and the single-column
            ''' primary key CUSTOM_FIELD_UID. No relation links PROJ_UID or ASSN_UID to
            ''' ResourceAssignment rows, so nothing checks that a matching assignment exists in this
            ''' set.
            ''' </summary>
            Private columnCUSTOM_FIELD_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' PROJ_UID, ordinal 1: a non-null Guid outside the key, so many custom field rows may
            ''' share one value.
            ''' </summary>
            Private columnPROJ_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' ASSN_UID, ordinal 2: a non-null Guid that is neither unique nor covered by any
            ''' relation.
            ''' </summary>
            Private columnASSN_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' MD_PROP_UID, ordinal 3: a nullable Guid. Its typed getter reports DBNull as
            ''' StrongTypingException.
            ''' </summary>
            Private columnMD_PROP_UID As System.Data.DataColumn
            
            ''' <summary>
            ''' MD_PROP_ID, ordinal 4: a nullable Int32.
            ''' </summary>
            Private columnMD_PROP_ID As System.Data.DataColumn
            
            ''' <summary>
            ''' FIELD_TYPE_ENUM, ordinal 5: a nullable Byte, so only 0 to 255 can be stored.
            ''' </summary>
            Private columnFIELD_TYPE_ENUM As System.Data.DataColumn
            
            ''' <summary>
            ''' FLAG_VALUE, ordinal 6: a nullable Boolean, in which DBNull and False are different
            ''' states.
            ''' </summary>
            Private columnFLAG_VALUE As System.Data.DataColumn
            
            ''' <summary>
            ''' TEXT_VALUE, ordinal 7: a nullable String with no length limit.
            ''' </summary>
            Private columnTEXT_VALUE As System.Data.DataColumn
            
            ''' <summary>
            ''' DATE_VALUE, ordinal 8: a nullable DateTime.
            ''' </summary>
            Private columnDATE_VALUE As System.Data.DataColumn
            
            ''' <summary>
            ''' CODE_VALUE, ordinal 9: a nullable Guid.
            ''' </summary>
            Private columnCODE_VALUE As System.Data.DataColumn
            
            ''' <summary>
            ''' DUR_VALUE, ordinal 10: a nullable Int32.
            ''' </summary>
            Private columnDUR_VALUE As System.Data.DataColumn
            
            ''' <summary>
            ''' NUM_VALUE, ordinal 11: a nullable Decimal and the only Decimal column in the set.
            ''' </summary>
            Private columnNUM_VALUE As System.Data.DataColumn
            
            ''' <summary>
            ''' DUR_FMT, ordinal 12: a nullable Byte and the last column.
            ''' </summary>
            Private columnDUR_FMT As System.Data.DataColumn
            
            ''' <summary>
            ''' Public constructor used by the set's InitClass and by CreateInstance. It builds the
            ''' 13 columns and the single-column key, and it marks no column read-only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The set's InitVars finds this table by exactly this name.
                Me.TableName = "ResourceAssignmentCustomFields"
                Me.BeginInit
                ' InitClass assigns the column fields itself, so no InitVars call follows.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wrapper constructor for a plain table of this name taken from parsed XML. It runs no
            ''' InitClass, so the columns arrive through Merge and the fields stay Nothing until the
            ''' set's InitVars. The source's DataSet property is read unchecked, so the source must
            ''' belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' Matching names let Merge pair this wrapper with its source table.
                Me.TableName = table.TableName
                ' Only settings that differ from the source set are copied, so the others keep
                ' following this table's set.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' CultureInfo.ToString gives the culture name, so two locale objects for the same
                ' culture compare equal here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Presizes row storage only; results do not change.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor for this table when it is serialized on its own. The
            ''' base restores its schema and rows first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Binds by name, so a column absent from the stream leaves its field Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the cached field, which is Nothing if the column was missing
            ''' from a loaded schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CUSTOM_FIELD_UIDColumn() As System.Data.DataColumn
                Get
                    ' The key constraint holds this same column object, as long as no later schema
                    ' replaced it.
                    Return Me.columnCUSTOM_FIELD_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPROJ_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnASSN_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MD_PROP_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMD_PROP_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MD_PROP_IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMD_PROP_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FIELD_TYPE_ENUMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFIELD_TYPE_ENUM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FLAG_VALUEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFLAG_VALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TEXT_VALUEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTEXT_VALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_VALUEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_VALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CODE_VALUEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCODE_VALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DUR_VALUEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDUR_VALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NUM_VALUEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNUM_VALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DUR_FMTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDUR_FMT
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; hidden from property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Includes Deleted rows that have not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Out-of-range indexes throw from Rows. The cast holds because rows come through
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ResourceAssignmentCustomFieldsRow
                Get
                    ' A Deleted row is returned too, and its typed getters then throw
                    ' DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),ResourceAssignmentCustomFieldsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events, raised after the matching base events.
            ''' </summary>
            Public Event ResourceAssignmentCustomFieldsRowChanging As ResourceAssignmentCustomFieldsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base RowChanged handlers, for example with Action
            ''' Add.
            ''' </summary>
            Public Event ResourceAssignmentCustomFieldsRowChanged As ResourceAssignmentCustomFieldsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting with Action Delete.
            ''' </summary>
            Public Event ResourceAssignmentCustomFieldsRowDeleting As ResourceAssignmentCustomFieldsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted. By then the row's current values can no longer be read
            ''' through the typed getters.
            ''' </summary>
            Public Event ResourceAssignmentCustomFieldsRowDeleted As ResourceAssignmentCustomFieldsRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewResourceAssignmentCustomFieldsRow, belong to no table, and
            ''' have CUSTOM_FIELD_UID, PROJ_UID and ASSN_UID set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddResourceAssignmentCustomFieldsRow(ByVal row As ResourceAssignmentCustomFieldsRow)
                ' Rows.Add throws ArgumentException for a row already in a table, and
                ' ConstraintException for a CUSTOM_FIELD_UID that is already present.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row. Every value column is set as passed, for example
            ''' DATE_VALUE is Date.MinValue when left unset. To keep a value column at DBNull, build
            ''' the row with NewResourceAssignmentCustomFieldsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddResourceAssignmentCustomFieldsRow( _
                        ByVal CUSTOM_FIELD_UID As System.Guid,  _
                        ByVal PROJ_UID As System.Guid,  _
                        ByVal ASSN_UID As System.Guid,  _
                        ByVal MD_PROP_UID As System.Guid,  _
                        ByVal MD_PROP_ID As Integer,  _
                        ByVal FIELD_TYPE_ENUM As Byte,  _
                        ByVal FLAG_VALUE As Boolean,  _
                        ByVal TEXT_VALUE As String,  _
                        ByVal DATE_VALUE As Date,  _
                        ByVal CODE_VALUE As System.Guid,  _
                        ByVal DUR_VALUE As Integer,  _
                        ByVal NUM_VALUE As Decimal,  _
                        ByVal DUR_FMT As Byte) As ResourceAssignmentCustomFieldsRow
                ' NewRow routes through NewRowFromBuilder, so the cast never fails.
                Dim rowResourceAssignmentCustomFieldsRow As ResourceAssignmentCustomFieldsRow = CType(Me.NewRow,ResourceAssignmentCustomFieldsRow)
                ' Positions follow InitClass: 0 CUSTOM_FIELD_UID, 1 PROJ_UID, 2 ASSN_UID, 4
                ' MD_PROP_ID, 11 NUM_VALUE, 12 DUR_FMT, 13 values in all. Change this array, the
                ' parameters and InitClass together.
                Dim columnValuesArray() As Object = New Object() {CUSTOM_FIELD_UID, PROJ_UID, ASSN_UID, MD_PROP_UID, MD_PROP_ID, FIELD_TYPE_ENUM, FLAG_VALUE, TEXT_VALUE, DATE_VALUE, CODE_VALUE, DUR_VALUE, NUM_VALUE, DUR_FMT}
                ' Detached row: a Nothing TEXT_VALUE leaves that column at DBNull.
                rowResourceAssignmentCustomFieldsRow.ItemArray = columnValuesArray
                ' A CUSTOM_FIELD_UID already present throws ConstraintException. DBNull in
                ' CUSTOM_FIELD_UID, PROJ_UID or ASSN_UID throws NoNullAllowedException.
                Me.Rows.Add(rowResourceAssignmentCustomFieldsRow)
                ' No column here is read-only, so every property of the returned row stays
                ' writable after it is attached.
                Return rowResourceAssignmentCustomFieldsRow
            End Function
            
            ''' <summary>
            ''' Single-value key lookup; returns Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByCUSTOM_FIELD_UID(ByVal CUSTOM_FIELD_UID As System.Guid) As ResourceAssignmentCustomFieldsRow
                ' Rows.Find needs the PrimaryKey set by the key constraint; without one it throws
                ' MissingPrimaryKeyException.
                Return CType(Me.Rows.Find(New Object() {CUSTOM_FIELD_UID}),ResourceAssignmentCustomFieldsRow)
            End Function
            
            ''' <summary>
            ''' Enumerates Rows; each item is a ResourceAssignmentCustomFieldsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Also yields Deleted rows that have not yet been accepted.
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Schema-only copy; InitVars binds the clone's column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As ResourceAssignmentCustomFieldsDataTable = CType(MyBase.Clone,ResourceAssignmentCustomFieldsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes the base Clone and Copy produce this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New ResourceAssignmentCustomFieldsDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column fields by name; a missing column leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Name lookup returns Nothing for an absent column, and an exact-case match is
                ' preferred.
                Me.columnCUSTOM_FIELD_UID = MyBase.Columns("CUSTOM_FIELD_UID")
                Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
                Me.columnASSN_UID = MyBase.Columns("ASSN_UID")
                Me.columnMD_PROP_UID = MyBase.Columns("MD_PROP_UID")
                Me.columnMD_PROP_ID = MyBase.Columns("MD_PROP_ID")
                Me.columnFIELD_TYPE_ENUM = MyBase.Columns("FIELD_TYPE_ENUM")
                Me.columnFLAG_VALUE = MyBase.Columns("FLAG_VALUE")
                Me.columnTEXT_VALUE = MyBase.Columns("TEXT_VALUE")
                Me.columnDATE_VALUE = MyBase.Columns("DATE_VALUE")
                Me.columnCODE_VALUE = MyBase.Columns("CODE_VALUE")
                Me.columnDUR_VALUE = MyBase.Columns("DUR_VALUE")
                Me.columnNUM_VALUE = MyBase.Columns("NUM_VALUE")
                ' The last of 13 bindings, which match the 13 columns built by InitClass.
                Me.columnDUR_FMT = MyBase.Columns("DUR_FMT")
            End Sub
            
            ''' <summary>
            ''' Builds the 13 columns in ItemArray order. Every column except the three identifiers
            ''' accepts DBNull, so a row can carry any subset of the value columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' Each column stores its values, because the expression is Nothing. Guid columns
                ' take ordinals 0 to 3, and CODE_VALUE later takes ordinal 9.
                Me.columnCUSTOM_FIELD_UID = New System.Data.DataColumn("CUSTOM_FIELD_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCUSTOM_FIELD_UID)
                Me.columnPROJ_UID = New System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJ_UID)
                Me.columnASSN_UID = New System.Data.DataColumn("ASSN_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnASSN_UID)
                Me.columnMD_PROP_UID = New System.Data.DataColumn("MD_PROP_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMD_PROP_UID)
                ' MD_PROP_ID at ordinal 4 is the first Int32 column; DUR_VALUE at ordinal 10 is
                ' the other one.
                Me.columnMD_PROP_ID = New System.Data.DataColumn("MD_PROP_ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMD_PROP_ID)
                ' FIELD_TYPE_ENUM at ordinal 5 is one of two Byte columns; DUR_FMT at ordinal 12
                ' is the other one.
                Me.columnFIELD_TYPE_ENUM = New System.Data.DataColumn("FIELD_TYPE_ENUM", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIELD_TYPE_ENUM)
                Me.columnFLAG_VALUE = New System.Data.DataColumn("FLAG_VALUE", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFLAG_VALUE)
                ' TEXT_VALUE gets no MaxLength, so strings of any length are accepted.
                Me.columnTEXT_VALUE = New System.Data.DataColumn("TEXT_VALUE", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT_VALUE)
                ' DATE_VALUE keeps the default DateTimeMode.
                Me.columnDATE_VALUE = New System.Data.DataColumn("DATE_VALUE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_VALUE)
                Me.columnCODE_VALUE = New System.Data.DataColumn("CODE_VALUE", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCODE_VALUE)
                Me.columnDUR_VALUE = New System.Data.DataColumn("DUR_VALUE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDUR_VALUE)
                ' NUM_VALUE is Decimal, unlike the Double columns of ResourceAssignment, so the
                ' values it holds keep exact base-10 digits.
                Me.columnNUM_VALUE = New System.Data.DataColumn("NUM_VALUE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNUM_VALUE)
                ' DUR_FMT takes the last ordinal, 12, so the Add overload's array holds 13 values.
                Me.columnDUR_FMT = New System.Data.DataColumn("DUR_FMT", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDUR_FMT)
                ' True makes CUSTOM_FIELD_UID the primary key, which FindByCUSTOM_FIELD_UID needs.
                Me.Constraints.Add(New System.Data.UniqueConstraint("ResourceAssignmentCustomFieldsKey", New System.Data.DataColumn() {Me.columnCUSTOM_FIELD_UID}, true))
                ' Every row needs a distinct, non-null CUSTOM_FIELD_UID.
                Me.columnCUSTOM_FIELD_UID.AllowDBNull = false
                ' The key constraint above already makes this single column unique, so this line
                ' restates that rule.
                Me.columnCUSTOM_FIELD_UID.Unique = true
                ' PROJ_UID and ASSN_UID must be set, but their values are not checked against any
                ' other table.
                Me.columnPROJ_UID.AllowDBNull = false
                ' The three non-null columns are at ordinals 0, 1 and 2; ordinals 3 to 12 all
                ' accept DBNull.
                Me.columnASSN_UID.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with every column at DBNull. Set the three identifiers
            ''' before adding it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewResourceAssignmentCustomFieldsRow() As ResourceAssignmentCustomFieldsRow
                ' The row is detached until an Add call attaches it.
                Return CType(Me.NewRow,ResourceAssignmentCustomFieldsRow)
            End Function
            
            ''' <summary>
            ''' Row creation for NewRow and loading, so every row here is typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The builder carries this table, which the row constructor casts and caches.
                Return New ResourceAssignmentCustomFieldsRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Matches the class that NewRowFromBuilder creates.
                Return GetType(ResourceAssignmentCustomFieldsRow)
            End Function
            
            ''' <summary>
            ''' Base handlers run first, then the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' e.Action is passed through, and the cast holds because every row here is typed.
                RaiseEvent ResourceAssignmentCustomFieldsRowChanged(Me, New ResourceAssignmentCustomFieldsRowChangeEvent(CType(e.Row,ResourceAssignmentCustomFieldsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' A handler's exception propagates to the code making the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent ResourceAssignmentCustomFieldsRowChanging(Me, New ResourceAssignmentCustomFieldsRowChangeEvent(CType(e.Row,ResourceAssignmentCustomFieldsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleted rows throw DeletedRowInaccessibleException from the typed getters; read the
            ''' Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' e.Action is Delete here.
                RaiseEvent ResourceAssignmentCustomFieldsRowDeleted(Me, New ResourceAssignmentCustomFieldsRowChangeEvent(CType(e.Row,ResourceAssignmentCustomFieldsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row still has its current values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' e.Action is Delete here as well.
                RaiseEvent ResourceAssignmentCustomFieldsRowDeleting(Me, New ResourceAssignmentCustomFieldsRowChangeEvent(CType(e.Row,ResourceAssignmentCustomFieldsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row outright, with no Deleted state kept for GetChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveResourceAssignmentCustomFieldsRow(ByVal row As ResourceAssignmentCustomFieldsRow)
                ' A row that is not in this table's Rows makes Rows.Remove throw.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for this table, with the same shape as
            ''' ResourceAssignmentDataTable.GetTypedTableSchema. Only the tableTypeName value
            ''' differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the same two particles and two fixed attributes as the other table's
                ' provider.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' Each call builds a whole new data set, both tables included, just to read its
                ' namespace and its schema.
                Dim ds As ResourceAssignmentDataSet = New ResourceAssignmentDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Inline schema elements: zero or more of them, processed laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for maxOccurs="unbounded" in XmlSchemaAny.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' The inline schema elements come first in the sequence.
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element must follow.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' The diffgram element closes the sequence.
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Must match the data set's namespace from its InitClass.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixed to this class's name; keep it in step with the class name.
                attribute2.FixedValue = "ResourceAssignmentCustomFieldsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Covers the whole data set, both tables included.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' An identical schema already in xs is not added again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Written once; each candidate comparison rewinds it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                ' Rewound for every candidate, because the previous comparison
                                ' left s1 part way through.
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Equal length and a full read of s1 mean every byte matched.
                                If (s1.Position = s1.Length) Then
                                    ' xs keeps its matching schema, and dsSchema is dropped.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was present, so the data set schema is added.
                xs.Add(dsSchema)
                ' The same type is returned whether or not dsSchema was added.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ResourceAssignmentRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table, set once in the constructor. Every typed property reads and
            ''' writes through its column fields.
            ''' </summary>
            Private tableResourceAssignment As ResourceAssignmentDataTable
            
            ''' <summary>
            ''' Friend constructor reached only through the table's NewRowFromBuilder. A DataRow's
            ''' table never changes, so the field cached here stays valid for the row's whole life.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast holds because the builder comes from a ResourceAssignmentDataTable.
                ' Caching the typed table saves a cast on every property access.
                Me.tableResourceAssignment = CType(Me.Table,ResourceAssignmentDataTable)
            End Sub
            
            ''' <summary>
            ''' Key column without a Try block, because AllowDBNull is False. A row fresh from
            ''' NewResourceAssignmentRow still holds DBNull here until set, and reading it then
            ''' throws InvalidCastException rather than StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_UID() As System.Guid
                Get
                    ' There is no Try here. DBNull surfaces as a raw InvalidCastException, and a
                    ' Nothing column field makes the row indexer throw ArgumentNullException.
                    Return CType(Me(Me.tableResourceAssignment.PROJ_UIDColumn),System.Guid)
                End Get
                Set
                    ' Changing a key column re-checks the key constraint once the row is attached.
                    ' Colliding with another row's triple throws ConstraintException.
                    Me(Me.tableResourceAssignment.PROJ_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable column: DBNull fails the cast, and the failure is reported as
            ''' StrongTypingException. Check IsPROJ_NAMENull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_NAME() As String
                Get
                    ' Only InvalidCastException is translated. Any other exception from the
                    ' indexer, such as DeletedRowInaccessibleException, passes through unchanged.
                    Try 
                        ' The column converts every stored value to String, so DBNull is the only
                        ' value this conversion rejects.
                        Return CType(Me(Me.tableResourceAssignment.PROJ_NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        ' The caught exception is kept as the InnerException of the new one.
                        Throw New System.Data.StrongTypingException("The value for column 'PROJ_NAME' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' On an attached row outside BeginEdit, each assignment raises
                    ' ResourceAssignmentRowChanging and then ResourceAssignmentRowChanged, both
                    ' with Action Change.
                    Me(Me.tableResourceAssignment.PROJ_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Non-null but not part of the key: an unset TASK_UID makes Rows.Add fail, yet
            ''' changing it never affects FindByASSN_UIDPROJ_UIDRES_UID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property TASK_UID() As System.Guid
                Get
                    ' Same failure rules as the key getters: DBNull gives a raw
                    ' InvalidCastException.
                    Return CType(Me(Me.tableResourceAssignment.TASK_UIDColumn),System.Guid)
                End Get
                Set
                    ' A Guid can never be DBNull, so this setter always satisfies TASK_UID's
                    ' non-null rule. Only a column left unset fails that rule.
                    Me(Me.tableResourceAssignment.TASK_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Part of the key triple. Reading it on a fresh, unset row throws
            ''' InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_UID() As System.Guid
                Get
                    ' A fresh row holds DBNull here until the value is set.
                    Return CType(Me(Me.tableResourceAssignment.ASSN_UIDColumn),System.Guid)
                End Get
                Set
                    ' Changing ASSN_UID re-checks the key. For example, two rows that share
                    ' PROJ_UID and RES_UID collide once their ASSN_UID values are made equal.
                    Me(Me.tableResourceAssignment.ASSN_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last member of the key triple. Changing it to match another row's ASSN_UID and
            ''' PROJ_UID pair throws ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_UID() As System.Guid
                Get
                    ' Reads the current version, so on a deleted row this throws
                    ' DeletedRowInaccessibleException.
                    Return CType(Me(Me.tableResourceAssignment.RES_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableResourceAssignment.RES_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only column: the setter throws ReadOnlyException once the row is in the table.
            ''' The getter throws StrongTypingException on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_PARENT_UID() As System.Guid
                Get
                    ' Reading a read-only column is always allowed; only writes are blocked.
                    Try 
                        ' The column holds only Guid values or DBNull, so DBNull is the one value
                        ' the unboxing rejects.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_PARENT_UIDColumn),System.Guid)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_PARENT_UID' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_PARENT_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable Date. DBNull surfaces as StrongTypingException, so test
            ''' IsASSN_ACT_STARTNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ACT_START() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ACT_STARTColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ACT_START' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Date is stored as given, Date.MinValue included; no range is checked.
                    Me(Me.tableResourceAssignment.ASSN_ACT_STARTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_ACT_FINISH is a nullable Date at ordinal 7. No rule ties it to ASSN_ACT_START.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ACT_FINISH() As Date
                Get
                    Try 
                        ' The column holds only DateTime values or DBNull, so DBNull is the only
                        ' failing case.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ACT_FINISHColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ACT_FINISH' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing to an attached Unchanged row turns its RowState to Modified.
                    Me(Me.tableResourceAssignment.ASSN_ACT_FINISHColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable Integer; DBNull is reported as StrongTypingException, not as 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_WORK_CONTOUR() As Integer
                Get
                    Try 
                        ' The column converts stored values to Int32, so only DBNull fails this
                        ' conversion.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_WORK_CONTOURColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_WORK_CONTOUR' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer argument is boxed into the row, and the column keeps it as
                    ' Int32.
                    Me(Me.tableResourceAssignment.ASSN_WORK_CONTOURColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_DELAY is a nullable Integer at ordinal 9. Guard reads with IsASSN_DELAYNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_DELAY() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_DELAYColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_DELAY' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stored as an Int32 with no range or sign check.
                    Me(Me.tableResourceAssignment.ASSN_DELAYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_LEVELING_DELAY is a nullable Integer at ordinal 10, independent of ASSN_DELAY.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_LEVELING_DELAY() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_LEVELING_DELAYColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_LEVELING_DELAY' in table 'ResourceAssignment' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Stored as given, with no range check.
                    Me(Me.tableResourceAssignment.ASSN_LEVELING_DELAYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_COST_RATE_TABLE is a nullable Integer at ordinal 11.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_COST_RATE_TABLE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_COST_RATE_TABLEColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_COST_RATE_TABLE' in table 'ResourceAssignment' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Any Integer is accepted; the column enforces no set of allowed values.
                    Me(Me.tableResourceAssignment.ASSN_COST_RATE_TABLEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable Double; DBNull is reported as StrongTypingException, not as 0.0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_UNITS() As Double
                Get
                    Try 
                        ' The column converts stored values to Double, so only DBNull fails this
                        ' conversion.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_UNITSColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_UNITS' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stored as given; nothing rounds or scales the value.
                    Me(Me.tableResourceAssignment.ASSN_UNITSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_WORK is a nullable Double at ordinal 13.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_ACT_WORK is a nullable Double at ordinal 14.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ACT_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ACT_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ACT_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_ACT_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_BASE_WORK is a nullable Double at ordinal 15.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BASE_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BASE_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BASE_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BASE_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_REG_WORK is a nullable Double at ordinal 16.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_REG_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_REG_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_REG_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_REG_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_OVT_WORK is a nullable Double at ordinal 17.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_OVT_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_OVT_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_OVT_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_OVT_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_REM_WORK is a nullable Double at ordinal 18.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_REM_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_REM_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_REM_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing recomputes this value when another work column changes; each column
                    ' is set independently.
                    Me(Me.tableResourceAssignment.ASSN_REM_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_ACT_OVT_WORK is a nullable Double at ordinal 19.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ACT_OVT_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ACT_OVT_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ACT_OVT_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_ACT_OVT_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_REM_OVT_WORK is a nullable Double at ordinal 20, the last of the nine Double
            ''' columns in that run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_REM_OVT_WORK() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_REM_OVT_WORKColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_REM_OVT_WORK' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_REM_OVT_WORKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_START_DATE is a nullable Date at ordinal 21.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_START_DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_START_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_START_DATE' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_START_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_FINISH_DATE is a nullable Date at ordinal 22. No ordering against
            ''' ASSN_START_DATE is enforced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_FINISH_DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_FINISH_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_FINISH_DATE' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_FINISH_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_BASE_START is a nullable Date at ordinal 23.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BASE_START() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BASE_STARTColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BASE_START' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BASE_STARTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_BASE_FINISH is a nullable Date at ordinal 24.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BASE_FINISH() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BASE_FINISHColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BASE_FINISH' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BASE_FINISHColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only column. Its setter and SetASSN_RESUME_DATENull throw once the row is
            ''' attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_RESUME_DATE() As Date
                Get
                    Try 
                        ' Reading works on attached rows too; the read-only flag does not affect
                        ' getters.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_RESUME_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_RESUME_DATE' in table 'ResourceAssignment' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_RESUME_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only column; writable only while the row is detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_STOP_DATE() As Date
                Get
                    Try 
                        ' Same DBNull rule as the other getters; read-only status does not matter
                        ' for reads.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_STOP_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_STOP_DATE' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_STOP_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Double; writable only while the row is detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BASE_COST_PER_USE() As Double
                Get
                    Try 
                        ' Being read-only never makes a read fail; only DBNull makes this throw.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BASE_COST_PER_USEColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BASE_COST_PER_USE' in table 'ResourceAssignment' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BASE_COST_PER_USEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Integer; writable only while the row is detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ENTSUMPROJID() As Integer
                Get
                    Try 
                        ' The stored value is an Int32, so only DBNull fails the conversion.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ENTSUMPROJIDColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ENTSUMPROJID' in table 'ResourceAssignment' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_ENTSUMPROJIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_COST is a nullable Double at ordinal 29. Unlike ASSN_OVT_COST, it stays
            ''' writable on attached rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_COST() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_COSTColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_COST' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_COSTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_ACT_COST is a nullable Double at ordinal 30 and stays writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ACT_COST() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ACT_COSTColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ACT_COST' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_ACT_COSTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_ACT_OVT_COST is a nullable Double at ordinal 31 and stays writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ACT_OVT_COST() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ACT_OVT_COSTColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ACT_OVT_COST' in table 'ResourceAssignment' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_ACT_OVT_COSTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_BASE_COST is a nullable Double at ordinal 32 and stays writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BASE_COST() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BASE_COSTColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BASE_COST' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BASE_COSTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_REM_COST is a nullable Double at ordinal 33 and stays writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_REM_COST() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_REM_COSTColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_REM_COST' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_REM_COSTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_REM_OVT_COST is a nullable Double at ordinal 34 and stays writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_REM_OVT_COST() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_REM_OVT_COSTColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_REM_OVT_COST' in table 'ResourceAssignment' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_REM_OVT_COSTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Double, unlike the other cost columns; writable only while the row is
            ''' detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_OVT_COST() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_OVT_COSTColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_OVT_COST' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_OVT_COSTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable String; DBNull is reported as StrongTypingException, not as Nothing or an
            ''' empty string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property TASK_NAME() As String
                Get
                    Try 
                        ' The column converts stored values to String, so only DBNull fails.
                        Return CType(Me(Me.tableResourceAssignment.TASK_NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TASK_NAME' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Outside BeginEdit, each assignment is a separate change and raises the typed
                    ' changing and changed events once.
                    Me(Me.tableResourceAssignment.TASK_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RES_NAME is a nullable String at ordinal 37. Guard reads with IsRES_NAMENull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.RES_NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RES_NAME' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.RES_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_PCT_WORK_COMPLETE is a nullable Integer at ordinal 38, stored as given with no
            ''' range check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_PCT_WORK_COMPLETE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_PCT_WORK_COMPLETEColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_PCT_WORK_COMPLETE' in table 'ResourceAssignment' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_PCT_WORK_COMPLETEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Double; the setter throws once the row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_ACWP() As Double
                Get
                    Try 
                        ' The column holds only Double values or DBNull, so DBNull is the one
                        ' failing case.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_ACWPColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_ACWP' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_ACWPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Double; the setter throws once the row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BCWP() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BCWPColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BCWP' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BCWPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Double; the setter throws once the row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BCWS() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BCWSColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BCWS' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BCWSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as Int16. Option Strict is Off, so an Integer outside -32768 to 32767
            ''' assigned here compiles but throws OverflowException at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_BOOKING_TYPE() As Short
                Get
                    Try 
                        ' The column stores Int16 values, so converting back to Short never
                        ' narrows; only DBNull fails.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_BOOKING_TYPEColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_BOOKING_TYPE' in table 'ResourceAssignment' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_BOOKING_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as Byte, so only 0 to 255 fit. With Option Strict Off, a larger Integer
            ''' compiles and throws OverflowException at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_DEMAND_REQ() As Byte
                Get
                    Try 
                        ' The column holds only Byte values or DBNull, so only DBNull fails the
                        ' conversion.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_DEMAND_REQColumn),Byte)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_DEMAND_REQ' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_DEMAND_REQColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Int16 column; values outside -32768 to 32767 overflow on assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_MATERIAL_RATE_FMT() As Short
                Get
                    Try 
                        ' The column holds only Int16 values or DBNull, so the conversion to Short
                        ' is exact.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_MATERIAL_RATE_FMTColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_MATERIAL_RATE_FMT' in table 'ResourceAssignment' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_MATERIAL_RATE_FMTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Int16 column; the setter throws once the row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_DELAY_FMT() As Short
                Get
                    Try 
                        ' Read-only Int16. Reads are unaffected by the flag.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_DELAY_FMTColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_DELAY_FMT' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_DELAY_FMTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_START_VAR is a nullable Integer at ordinal 46, and negative values are stored
            ''' as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_START_VAR() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_START_VARColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_START_VAR' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_START_VARColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_FINISH_VAR is a nullable Integer at ordinal 47, and negative values are stored
            ''' as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_FINISH_VAR() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_FINISH_VARColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_FINISH_VAR' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_FINISH_VARColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable Boolean. DBNull is reported as StrongTypingException, not as False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_HAS_LINKED_FIELDS() As Boolean
                Get
                    Try 
                        ' The column holds only Boolean values or DBNull, so DBNull is the failing
                        ' case.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_HAS_LINKED_FIELDSColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_HAS_LINKED_FIELDS' in table 'ResourceAssignment' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_HAS_LINKED_FIELDSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Boolean; the setter throws once the row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_IS_CONFIRMED() As Boolean
                Get
                    Try 
                        ' Read-only Boolean. Reads are unaffected by the flag.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_IS_CONFIRMEDColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_IS_CONFIRMED' in table 'ResourceAssignment' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_IS_CONFIRMEDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_IS_OVERALLOCATED is a nullable Boolean at ordinal 50 and writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_IS_OVERALLOCATED() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_IS_OVERALLOCATEDColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_IS_OVERALLOCATED' in table 'ResourceAssignment' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_IS_OVERALLOCATEDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_RES_TYPE is a nullable Boolean at ordinal 51 and writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_RES_TYPE() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_RES_TYPEColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_RES_TYPE' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_RES_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ASSN_RESPONSE_PENDING is a nullable Boolean at ordinal 52 and writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_RESPONSE_PENDING() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.ASSN_RESPONSE_PENDINGColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_RESPONSE_PENDING' in table 'ResourceAssignment' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_RESPONSE_PENDINGColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WASSN_SEND_UPDATE_DATE is a nullable Date at ordinal 53 and writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WASSN_SEND_UPDATE_DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.WASSN_SEND_UPDATE_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'WASSN_SEND_UPDATE_DATE' in table 'ResourceAssignment' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.WASSN_SEND_UPDATE_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WASSN_NOTE_STATUS is a nullable Integer at ordinal 54 and writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WASSN_NOTE_STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignment.WASSN_NOTE_STATUSColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'WASSN_NOTE_STATUS' in table 'ResourceAssignment' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.WASSN_NOTE_STATUSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Boolean; the setter throws once the row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_UPDATE_NEEDED() As Boolean
                Get
                    Try 
                        ' Read-only Boolean. Reads are unaffected by the flag.
                        Return CType(Me(Me.tableResourceAssignment.ASSN_UPDATE_NEEDEDColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ASSN_UPDATE_NEEDED' in table 'ResourceAssignment' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.ASSN_UPDATE_NEEDEDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read-only Date; it can be set only while the row is detached, for example through
            ''' the Add overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property CREATED_DATE() As Date
                Get
                    Try 
                        ' Reading works on attached rows; only DBNull fails.
                        Return CType(Me(Me.tableResourceAssignment.CREATED_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignment.CREATED_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable String; test IsWASSN_COMMENTSNull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WASSN_COMMENTS() As String
                Get
                    Try 
                        ' The column holds only String values or DBNull.
                        Return CType(Me(Me.tableResourceAssignment.WASSN_COMMENTSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'WASSN_COMMENTS' in table 'ResourceAssignment' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like every typed setter, this writes through the cached column field of the
                    ' table.
                    Me(Me.tableResourceAssignment.WASSN_COMMENTSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the column holds DBNull. Calling this before the getter avoids
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJ_NAMENull() As Boolean
                ' IsNull reads the row's proposed or current values. On a Deleted row it throws
                ' DeletedRowInaccessibleException instead of answering.
                Return Me.IsNull(Me.tableResourceAssignment.PROJ_NAMEColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull. The same pattern on a read-only column throws once the row is
            ''' attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJ_NAMENull()
                ' On an attached Unchanged row this marks the row Modified. Outside BeginEdit it
                ' also raises the typed changing and changed events.
                Me(Me.tableResourceAssignment.PROJ_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The read-only flag blocks only writes, not this check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_PARENT_UIDNull() As Boolean
                ' Answers for read-only columns the same way as for any other column.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_PARENT_UIDColumn)
            End Function
            
            ''' <summary>
            ''' ASSN_PARENT_UID is read-only, so this throws ReadOnlyException on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_PARENT_UIDNull()
                Me(Me.tableResourceAssignment.ASSN_PARENT_UIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Call this before reading ASSN_ACT_START; a True result means the getter would throw
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ACT_STARTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ACT_STARTColumn)
            End Function
            
            ''' <summary>
            ''' Writable column, so clearing it works on attached and detached rows alike.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ACT_STARTNull()
                Me(Me.tableResourceAssignment.ASSN_ACT_STARTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ACT_FINISHNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ACT_FINISHColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ACT_FINISHNull()
                Me(Me.tableResourceAssignment.ASSN_ACT_FINISHColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tells DBNull apart from a stored 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_WORK_CONTOURNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_WORK_CONTOURColumn)
            End Function
            
            ''' <summary>
            ''' Afterwards the Integer getter throws StrongTypingException rather than returning 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_WORK_CONTOURNull()
                Me(Me.tableResourceAssignment.ASSN_WORK_CONTOURColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_DELAYNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_DELAYColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_DELAYNull()
                Me(Me.tableResourceAssignment.ASSN_DELAYColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_LEVELING_DELAYNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_LEVELING_DELAYColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_LEVELING_DELAYNull()
                Me(Me.tableResourceAssignment.ASSN_LEVELING_DELAYColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_COST_RATE_TABLENull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_COST_RATE_TABLEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_COST_RATE_TABLENull()
                Me(Me.tableResourceAssignment.ASSN_COST_RATE_TABLEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tells DBNull apart from a stored 0.0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_UNITSNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_UNITSColumn)
            End Function
            
            ''' <summary>
            ''' Afterwards, reads of ASSN_UNITS throw until a value is assigned again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_UNITSNull()
                Me(Me.tableResourceAssignment.ASSN_UNITSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_WORKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ACT_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ACT_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ACT_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_ACT_WORKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BASE_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BASE_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BASE_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_BASE_WORKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_REG_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_REG_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_REG_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_REG_WORKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_OVT_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_OVT_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_OVT_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_OVT_WORKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_REM_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_REM_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_REM_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_REM_WORKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ACT_OVT_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ACT_OVT_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ACT_OVT_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_ACT_OVT_WORKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_REM_OVT_WORKNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_REM_OVT_WORKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_REM_OVT_WORKNull()
                Me(Me.tableResourceAssignment.ASSN_REM_OVT_WORKColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tells DBNull apart from a stored Date.MinValue, which is what the Add overload
            ''' writes when given a default Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_START_DATENull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_START_DATEColumn)
            End Function
            
            ''' <summary>
            ''' Writable column, so clearing it works on attached rows as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_START_DATENull()
                Me(Me.tableResourceAssignment.ASSN_START_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_FINISH_DATENull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_FINISH_DATEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_FINISH_DATENull()
                Me(Me.tableResourceAssignment.ASSN_FINISH_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BASE_STARTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BASE_STARTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BASE_STARTNull()
                Me(Me.tableResourceAssignment.ASSN_BASE_STARTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BASE_FINISHNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BASE_FINISHColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BASE_FINISHNull()
                Me(Me.tableResourceAssignment.ASSN_BASE_FINISHColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_RESUME_DATENull() As Boolean
                ' The check works on attached rows even though the column is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_RESUME_DATEColumn)
            End Function
            
            ''' <summary>
            ''' ASSN_RESUME_DATE is read-only, so this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_RESUME_DATENull()
                Me(Me.tableResourceAssignment.ASSN_RESUME_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_STOP_DATENull() As Boolean
                ' The check works on attached rows even though the column is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_STOP_DATEColumn)
            End Function
            
            ''' <summary>
            ''' ASSN_STOP_DATE is read-only, so this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_STOP_DATENull()
                Me(Me.tableResourceAssignment.ASSN_STOP_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BASE_COST_PER_USENull() As Boolean
                ' The check works on attached rows even though the column is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BASE_COST_PER_USEColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BASE_COST_PER_USENull()
                Me(Me.tableResourceAssignment.ASSN_BASE_COST_PER_USEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ENTSUMPROJIDNull() As Boolean
                ' The check works on attached rows even though the column is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ENTSUMPROJIDColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ENTSUMPROJIDNull()
                Me(Me.tableResourceAssignment.ASSN_ENTSUMPROJIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_COSTNull() As Boolean
                ' Tells DBNull apart from a stored 0.0.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_COSTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_COSTNull()
                ' Writable column, so clearing it works on attached rows.
                Me(Me.tableResourceAssignment.ASSN_COSTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ACT_COSTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ACT_COSTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ACT_COSTNull()
                Me(Me.tableResourceAssignment.ASSN_ACT_COSTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ACT_OVT_COSTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ACT_OVT_COSTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ACT_OVT_COSTNull()
                Me(Me.tableResourceAssignment.ASSN_ACT_OVT_COSTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BASE_COSTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BASE_COSTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BASE_COSTNull()
                Me(Me.tableResourceAssignment.ASSN_BASE_COSTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_REM_COSTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_REM_COSTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_REM_COSTNull()
                Me(Me.tableResourceAssignment.ASSN_REM_COSTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_REM_OVT_COSTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_REM_OVT_COSTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_REM_OVT_COSTNull()
                Me(Me.tableResourceAssignment.ASSN_REM_OVT_COSTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_OVT_COSTNull() As Boolean
                ' The check works even though ASSN_OVT_COST is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_OVT_COSTColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_OVT_COSTNull()
                Me(Me.tableResourceAssignment.ASSN_OVT_COSTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsTASK_NAMENull() As Boolean
                ' True only for DBNull in TASK_NAME.
                Return Me.IsNull(Me.tableResourceAssignment.TASK_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTASK_NAMENull()
                ' Clears only TASK_NAME; TASK_UID is unaffected.
                Me(Me.tableResourceAssignment.TASK_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRES_NAMENull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.RES_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRES_NAMENull()
                Me(Me.tableResourceAssignment.RES_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_PCT_WORK_COMPLETENull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_PCT_WORK_COMPLETEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_PCT_WORK_COMPLETENull()
                ' Writable column, so clearing it works on attached rows.
                Me(Me.tableResourceAssignment.ASSN_PCT_WORK_COMPLETEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_ACWPNull() As Boolean
                ' The check works even though ASSN_ACWP is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_ACWPColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_ACWPNull()
                Me(Me.tableResourceAssignment.ASSN_ACWPColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BCWPNull() As Boolean
                ' The check works even though ASSN_BCWP is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BCWPColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BCWPNull()
                Me(Me.tableResourceAssignment.ASSN_BCWPColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BCWSNull() As Boolean
                ' The check works even though ASSN_BCWS is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BCWSColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BCWSNull()
                Me(Me.tableResourceAssignment.ASSN_BCWSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_BOOKING_TYPENull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_BOOKING_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_BOOKING_TYPENull()
                ' Writable column, so clearing it works on attached rows.
                Me(Me.tableResourceAssignment.ASSN_BOOKING_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_DEMAND_REQNull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_DEMAND_REQColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_DEMAND_REQNull()
                ' Writable column, so clearing it works on attached rows.
                Me(Me.tableResourceAssignment.ASSN_DEMAND_REQColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_MATERIAL_RATE_FMTNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_MATERIAL_RATE_FMTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_MATERIAL_RATE_FMTNull()
                Me(Me.tableResourceAssignment.ASSN_MATERIAL_RATE_FMTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_DELAY_FMTNull() As Boolean
                ' The check works even though ASSN_DELAY_FMT is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_DELAY_FMTColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_DELAY_FMTNull()
                Me(Me.tableResourceAssignment.ASSN_DELAY_FMTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_START_VARNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_START_VARColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_START_VARNull()
                Me(Me.tableResourceAssignment.ASSN_START_VARColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_FINISH_VARNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_FINISH_VARColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_FINISH_VARNull()
                Me(Me.tableResourceAssignment.ASSN_FINISH_VARColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_HAS_LINKED_FIELDSNull() As Boolean
                ' Tells DBNull apart from a stored False.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_HAS_LINKED_FIELDSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_HAS_LINKED_FIELDSNull()
                ' Writable column, so clearing it works on attached rows.
                Me(Me.tableResourceAssignment.ASSN_HAS_LINKED_FIELDSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_IS_CONFIRMEDNull() As Boolean
                ' The check works even though ASSN_IS_CONFIRMED is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_IS_CONFIRMEDColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_IS_CONFIRMEDNull()
                Me(Me.tableResourceAssignment.ASSN_IS_CONFIRMEDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_IS_OVERALLOCATEDNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_IS_OVERALLOCATEDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_IS_OVERALLOCATEDNull()
                Me(Me.tableResourceAssignment.ASSN_IS_OVERALLOCATEDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_RES_TYPENull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_RES_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_RES_TYPENull()
                Me(Me.tableResourceAssignment.ASSN_RES_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_RESPONSE_PENDINGNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_RESPONSE_PENDINGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_RESPONSE_PENDINGNull()
                Me(Me.tableResourceAssignment.ASSN_RESPONSE_PENDINGColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWASSN_SEND_UPDATE_DATENull() As Boolean
                ' Tells DBNull apart from any stored Date.
                Return Me.IsNull(Me.tableResourceAssignment.WASSN_SEND_UPDATE_DATEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWASSN_SEND_UPDATE_DATENull()
                ' Writable column, so clearing it works on attached rows.
                Me(Me.tableResourceAssignment.WASSN_SEND_UPDATE_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWASSN_NOTE_STATUSNull() As Boolean
                Return Me.IsNull(Me.tableResourceAssignment.WASSN_NOTE_STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWASSN_NOTE_STATUSNull()
                Me(Me.tableResourceAssignment.WASSN_NOTE_STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsASSN_UPDATE_NEEDEDNull() As Boolean
                ' The check works even though ASSN_UPDATE_NEEDED is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.ASSN_UPDATE_NEEDEDColumn)
            End Function
            
            ''' <summary>
            ''' Read-only column: this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetASSN_UPDATE_NEEDEDNull()
                Me(Me.tableResourceAssignment.ASSN_UPDATE_NEEDEDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCREATED_DATENull() As Boolean
                ' The check works even though CREATED_DATE is read-only.
                Return Me.IsNull(Me.tableResourceAssignment.CREATED_DATEColumn)
            End Function
            
            ''' <summary>
            ''' CREATED_DATE is read-only, so this throws on an attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCREATED_DATENull()
                Me(Me.tableResourceAssignment.CREATED_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWASSN_COMMENTSNull() As Boolean
                ' True only for DBNull in WASSN_COMMENTS.
                Return Me.IsNull(Me.tableResourceAssignment.WASSN_COMMENTSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWASSN_COMMENTSNull()
                ' Every Set method writes Convert.DBNull, which is the DBNull.Value singleton.
                Me(Me.tableResourceAssignment.WASSN_COMMENTSColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ResourceAssignmentCustomFieldsRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table, set once in the constructor and used by every property.
            ''' </summary>
            Private tableResourceAssignmentCustomFields As ResourceAssignmentCustomFieldsDataTable
            
            ''' <summary>
            ''' Friend constructor reached only through the table's NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' Only NewRowFromBuilder supplies the builder, so the table cast below always
                ' holds.
                MyBase.New(rb)
                ' Cached once. A DataRow never moves to another table, so this reference stays
                ' valid for the row's life.
                Me.tableResourceAssignmentCustomFields = CType(Me.Table,ResourceAssignmentCustomFieldsDataTable)
            End Sub
            
            ''' <summary>
            ''' Primary key. It is unset (DBNull) on a fresh row, and reading it then throws
            ''' InvalidCastException. Setting it to another row's value throws ConstraintException
            ''' once the row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property CUSTOM_FIELD_UID() As System.Guid
                Get
                    ' There is no Try here, so DBNull gives a raw InvalidCastException rather than
                    ' StrongTypingException.
                    Return CType(Me(Me.tableResourceAssignmentCustomFields.CUSTOM_FIELD_UIDColumn),System.Guid)
                End Get
                Set
                    ' On an attached row outside BeginEdit, this raises the typed changing and
                    ' changed events with Action Change.
                    Me(Me.tableResourceAssignmentCustomFields.CUSTOM_FIELD_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Required but not unique: many custom field rows may share one PROJ_UID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_UID() As System.Guid
                Get
                    ' A raw InvalidCastException on DBNull, as on a fresh, unset row.
                    Return CType(Me(Me.tableResourceAssignmentCustomFields.PROJ_UIDColumn),System.Guid)
                End Get
                Set
                    ' A Guid can never be DBNull, so this setter always meets the non-null rule.
                    Me(Me.tableResourceAssignmentCustomFields.PROJ_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Required but not checked against ResourceAssignment rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ASSN_UID() As System.Guid
                Get
                    ' Required like PROJ_UID, and it gives the same raw InvalidCastException on a
                    ' fresh, unset row.
                    Return CType(Me(Me.tableResourceAssignmentCustomFields.ASSN_UIDColumn),System.Guid)
                End Get
                Set
                    ' Many rows may share one ASSN_UID; only CUSTOM_FIELD_UID is unique.
                    Me(Me.tableResourceAssignmentCustomFields.ASSN_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable GUID; DBNull is reported as StrongTypingException. Test IsMD_PROP_UIDNull
            ''' first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MD_PROP_UID() As System.Guid
                Get
                    Try 
                        ' The column holds only Guid values or DBNull.
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.MD_PROP_UIDColumn),System.Guid)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MD_PROP_UID' in table 'ResourceAssignmentCustomFields' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.MD_PROP_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MD_PROP_ID is a nullable Integer at ordinal 4.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MD_PROP_ID() As Integer
                Get
                    Try 
                        ' The column holds only Int32 values or DBNull.
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.MD_PROP_IDColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MD_PROP_ID' in table 'ResourceAssignmentCustomFields' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.MD_PROP_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Byte column, so only 0 to 255 fit. With Option Strict Off, a larger Integer compiles
            ''' and overflows at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FIELD_TYPE_ENUM() As Byte
                Get
                    Try 
                        ' The column holds only Byte values or DBNull.
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.FIELD_TYPE_ENUMColumn),Byte)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FIELD_TYPE_ENUM' in table 'ResourceAssignmentCustomFields'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.FIELD_TYPE_ENUMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FLAG_VALUE is a nullable Boolean at ordinal 6, in which DBNull and False are
            ''' different states.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FLAG_VALUE() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.FLAG_VALUEColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FLAG_VALUE' in table 'ResourceAssignmentCustomFields' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.FLAG_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TEXT_VALUE is a nullable String at ordinal 7.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property TEXT_VALUE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.TEXT_VALUEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TEXT_VALUE' in table 'ResourceAssignmentCustomFields' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.TEXT_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DATE_VALUE is a nullable Date at ordinal 8.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_VALUE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.DATE_VALUEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_VALUE' in table 'ResourceAssignmentCustomFields' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.DATE_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CODE_VALUE is a nullable Guid at ordinal 9. The typed setter can never store DBNull;
            ''' only SetCODE_VALUENull can.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property CODE_VALUE() As System.Guid
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.CODE_VALUEColumn),System.Guid)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CODE_VALUE' in table 'ResourceAssignmentCustomFields' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.CODE_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DUR_VALUE is a nullable Integer at ordinal 10.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DUR_VALUE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.DUR_VALUEColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DUR_VALUE' in table 'ResourceAssignmentCustomFields' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.DUR_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal value; DBNull is reported as StrongTypingException, not as 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NUM_VALUE() As Decimal
                Get
                    Try 
                        ' The column holds only Decimal values or DBNull.
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.NUM_VALUEColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NUM_VALUE' in table 'ResourceAssignmentCustomFields' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Stored as given; nothing rounds or scales the value.
                    Me(Me.tableResourceAssignmentCustomFields.NUM_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Byte column (0 to 255); DBNull is reported as StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DUR_FMT() As Byte
                Get
                    Try 
                        ' The column holds only Byte values or DBNull.
                        Return CType(Me(Me.tableResourceAssignmentCustomFields.DUR_FMTColumn),Byte)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DUR_FMT' in table 'ResourceAssignmentCustomFields' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableResourceAssignmentCustomFields.DUR_FMTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when MD_PROP_UID holds DBNull; check before reading the property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMD_PROP_UIDNull() As Boolean
                ' IsNull on a Deleted row throws rather than answering.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.MD_PROP_UIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMD_PROP_UIDNull()
                ' Marks an attached Unchanged row Modified. Any value column may be cleared this
                ' way, since none is read-only.
                Me(Me.tableResourceAssignmentCustomFields.MD_PROP_UIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMD_PROP_IDNull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.MD_PROP_IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMD_PROP_IDNull()
                Me(Me.tableResourceAssignmentCustomFields.MD_PROP_IDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFIELD_TYPE_ENUMNull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.FIELD_TYPE_ENUMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFIELD_TYPE_ENUMNull()
                Me(Me.tableResourceAssignmentCustomFields.FIELD_TYPE_ENUMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFLAG_VALUENull() As Boolean
                ' Tells DBNull apart from a stored False.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.FLAG_VALUEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFLAG_VALUENull()
                Me(Me.tableResourceAssignmentCustomFields.FLAG_VALUEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsTEXT_VALUENull() As Boolean
                ' True only for DBNull in TEXT_VALUE.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.TEXT_VALUEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTEXT_VALUENull()
                Me(Me.tableResourceAssignmentCustomFields.TEXT_VALUEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_VALUENull() As Boolean
                ' Tells DBNull apart from any stored Date.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.DATE_VALUEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_VALUENull()
                Me(Me.tableResourceAssignmentCustomFields.DATE_VALUEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCODE_VALUENull() As Boolean
                ' True only for DBNull in CODE_VALUE.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.CODE_VALUEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCODE_VALUENull()
                Me(Me.tableResourceAssignmentCustomFields.CODE_VALUEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDUR_VALUENull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.DUR_VALUEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDUR_VALUENull()
                Me(Me.tableResourceAssignmentCustomFields.DUR_VALUEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNUM_VALUENull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.NUM_VALUEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNUM_VALUENull()
                Me(Me.tableResourceAssignmentCustomFields.NUM_VALUEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDUR_FMTNull() As Boolean
                ' Tells DBNull apart from a stored 0.
                Return Me.IsNull(Me.tableResourceAssignmentCustomFields.DUR_FMTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDUR_FMTNull()
                ' The last Set method. Like the others, it writes DBNull through the cached column
                ' field.
                Me(Me.tableResourceAssignmentCustomFields.DUR_FMTColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ResourceAssignmentRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Immutable pair of the typed row and the DataRowAction, handed to typed row event
            ''' handlers.
            ''' </summary>
            Private eventRow As ResourceAssignmentRow
            
            ''' <summary>
            ''' Holds the action as the table passed it, copied from the base
            ''' DataRowChangeEventArgs.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Public constructor. The table builds a new instance for each raise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ResourceAssignmentRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                ' Stored as given, with no Nothing check.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ResourceAssignmentRow
                Get
                    ' Returns the live row, so changes made through it affect the table.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' The same DataRowAction value that the base event carried.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ResourceAssignmentCustomFieldsRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Same pairing for custom field rows.
            ''' </summary>
            Private eventRow As ResourceAssignmentCustomFieldsRow
            
            ''' <summary>
            ''' Holds the action as the custom fields table passed it.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Public constructor. The custom fields table builds a new instance for each raise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ResourceAssignmentCustomFieldsRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                ' Stored as given, with no Nothing check.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ResourceAssignmentCustomFieldsRow
                Get
                    ' Returns the live row, so changes made through it affect the table.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' The same DataRowAction value that the base event carried.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
