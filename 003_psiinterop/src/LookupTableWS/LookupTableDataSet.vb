Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Namespace LookupTableWS
    
    ''' <summary>
    ''' Typed data set with three tables. LookupTables is the parent of both LookupTableMasks and
    ''' LookupTableTrees, and LookupTableTrees is also its own parent. Table, column and relation
    ''' names are looked up as strings in many places, so renaming one must be done everywhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("LookupTableDataSet"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Serializable(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class LookupTableDataSet
        Inherits DataSet
        
        ''' <summary>
        ''' The cached table and relation fields are set by InitClass and refreshed by InitVars. Any
        ''' of them can be Nothing after deserializing a payload that lacks the object, or after a
        ''' removal.
        ''' </summary>
        Private tableLookupTables As LookupTablesDataTable
        
        ''' <summary>
        ''' Cached masks table, the child side of the LookupTablesLookupTableMasks relation. The
        ''' LookupTableMasks property returns this field directly and never looks the table up by
        ''' name.
        ''' </summary>
        Private tableLookupTableMasks As LookupTableMasksDataTable
        
        ''' <summary>
        ''' Cached tree table. Two of the three relations touch it: it is the child of LookupTables
        ''' and both the parent and the child of itself.
        ''' </summary>
        Private tableLookupTableTrees As LookupTableTreesDataTable
        
        ''' <summary>
        ''' Navigation relation from a lookup table row to its mask rows. InitVars refills it by
        ''' name, so it is Nothing whenever the Relations collection has no relation with that exact
        ''' name.
        ''' </summary>
        Private relationLookupTablesLookupTableMasks As DataRelation

        ''' <summary>
        ''' Self-relation that links a node's LT_STRUCT_UID to the LT_PARENT_STRUCT_UID of its
        ''' direct children.
        ''' </summary>
        Private relationLookupTableTreesLookupTableTrees As DataRelation
        
        ''' <summary>
        ''' Relation from a lookup table's LT_UID to every tree node carrying that LT_UID, at any
        ''' depth of the hierarchy, because it links on LT_UID alone.
        ''' </summary>
        Private relationLookupTablesLookupTableTrees As DataRelation
        
        ''' <summary>
        ''' This private field holds the mode, IncludeSchema by default. Clone copies it explicitly
        ''' because the base class cannot see it.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds an empty data set with the fixed schema. InitClass runs between BeginInit and
        ''' EndInit, so the tables, constraints and relations are put in place as one initialization
        ''' step before any handler is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            ' InitClass creates the three typed tables, three foreign keys and three relations,
            ' and sets every cached table and relation field directly, so no InitVars call is
            ' needed on this path.
            Me.InitClass
            ' The handlers are attached after InitClass, so later removals of a table or relation
            ' refresh the cached fields.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' One delegate serves both collections, so a removal from either one ends in the same
            ' InitVars refresh.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' EndInit closes the initialization that BeginInit opened above.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Runtime deserialization entry point. It has two paths: a binary payload restores its own
        ''' tables, while any other payload carries an XML schema string that is rebuilt here before
        ''' the rows are read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The False argument tells the base constructor not to build the schema itself, which
            ' leaves this constructor to choose between the binary path and the XML schema path
            ' below.
            MyBase.New(info, context, false)
            ' A binary payload already carries the tables. InitVars(false) rebinds the table and
            ' relation fields and leaves each table's column fields as they are.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                ' The handlers are attached only after the fields are rebound, in the same order
                ' as the parameterless constructor.
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' The binary path ends here and skips the XML schema handling below.
                Return
            End If
            ' Payloads that are not binary store the schema as an XML string under the "XmlSchema"
            ' key. It is read here, before any rows are loaded.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With the schema included, it is first read into a plain scratch DataSet. That way
            ' the typed tables can be put in place before any columns are merged into them.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Scratch set that only parses the schema string. It gets tables, columns,
                ' constraints and relations but no rows, and nothing refers to it after Merge.
                Dim ds As DataSet = New DataSet()
                ' ReadXmlSchema builds in the scratch set every table, column, key and relation
                ' that the schema string describes, including any tables this class does not know.
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("LookupTables")) Is Nothing) Then
                    ' A table missing from the payload is simply not added, and its cached field
                    ' stays Nothing after InitVars.
                    MyBase.Tables.Add(New LookupTablesDataTable(ds.Tables("LookupTables")))
                End If
                ' Same pattern for the masks table: a typed wrapper is added only if the payload's
                ' schema named this table.
                If (Not (ds.Tables("LookupTableMasks")) Is Nothing) Then
                    MyBase.Tables.Add(New LookupTableMasksDataTable(ds.Tables("LookupTableMasks")))
                End If
                ' Same pattern for the tree table. The three checks are independent, so a payload
                ' may bring any subset of the tables.
                If (Not (ds.Tables("LookupTableTrees")) Is Nothing) Then
                    MyBase.Tables.Add(New LookupTableTreesDataTable(ds.Tables("LookupTableTrees")))
                End If
                ' Set-wide settings are copied before Merge, so the merged tables follow the
                ' sender's name, namespace, culture and case rules.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' Constraint enforcement follows the sender's setting. The foreign keys from
                ' InitClass are therefore only checked if the payload had them switched on.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add fills the typed tables by name and brings in
                ' their columns, constraints and relations, plus any extra tables the payload
                ' carries. The typed tables must be added first. Otherwise Merge would create
                ' plain DataTables under these names, and the casts in InitVars would fail.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars rebinds every cached table, column and relation field to the objects
                ' the merge produced.
                Me.InitVars
            Else
                ' Without an included schema, the sender's schema string is read straight into
                ' this instance.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Rows are loaded only now, after the schema exists, so every value lands in a known
            ' column.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last. SchemaChanged only acts on removals, refreshing the
            ' cached fields when a table or relation is taken out.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Me.Relations is the shadowing property, which returns MyBase.Relations, so this is
            ' the same collection the other constructors hook.
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached table. It is Nothing when a deserialized payload had no LookupTables
        ''' table or the table was removed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LookupTables() As LookupTablesDataTable
            Get
                ' Reads only the field and does no lookup in Tables. A table added later under
                ' this name is not returned until InitVars runs again.
                Return Me.tableLookupTables
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached masks table. It is Nothing under the same conditions as LookupTables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LookupTableMasks() As LookupTableMasksDataTable
            Get
                ' Same field-only read as LookupTables. A plain DataTable added under this name by
                ' other means would not be seen here.
                Return Me.tableLookupTableMasks
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached tree table. It is Nothing under the same conditions as LookupTables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LookupTableTrees() As LookupTableTreesDataTable
            Get
                ' Same field-only read. Code walking the tree should check this for Nothing after
                ' deserializing a partial payload.
                Return Me.tableLookupTableTrees
            End Get
        End Property
        
        ''' <summary>
        ''' The mode is kept in this class's own field. The deserializing paths branch on the mode
        ''' recorded with the incoming data, not on this value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' The getter never consults the mode stored by the base class. Only this field
                ' counts.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Setting the mode only changes this field. Clone copies it, and each
                ' deserializing path still follows the mode recorded with the incoming data.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden from designer serialization, because InitClass rebuilds every table. Code should
        ''' use the typed table properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' Returns the same collection that InitVars searches by name. Tables added or
                ' replaced through it are not reflected in the typed properties until InitVars
                ' runs, and a removal triggers that refresh through SchemaChanged.
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden for the same reason as Tables: InitClass rebuilds the relations.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' Returns the collection that holds the three named relations. The row classes
                ' find them in it through ParentRelations and ChildRelations by name.
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' The base DataSet calls this when it needs this type's fixed schema built on an existing
        ''' instance. It runs the same InitClass as the parameterless constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            ' InitClass adds tables and relations under fixed names, so it expects the collections
            ' not to hold objects with those names yet. Otherwise the Add calls raise a
            ' duplicate-name error.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone creates a new instance of this type and copies the schema. The cached
        ''' fields must then be rebound to the copy's own tables. The mode is copied by hand because
        ''' it lives in a field of this class that the base does not know.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            ' The cast holds because the base Clone builds its copy as an instance of the runtime
            ' type, LookupTableDataSet, and copies structure but not rows.
            Dim cln As LookupTableDataSet = CType(MyBase.Clone,LookupTableDataSet)
            cln.InitVars
            ' Example: if this set was switched to ExcludeSchema, the copy would otherwise report
            ' IncludeSchema, the value its own InitClass assigned.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer serialization from writing out tables that InitClass
        ''' always recreates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer serialization from writing out relations that InitClass
        ''' always recreates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Called by XML serialization to load this data set from a reader.
        ''' DetermineSchemaSerializationMode looks at the incoming XML to decide whether it carries
        ''' its own schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            ' The two branches differ in where the table shapes come from: from the document's
            ' inline schema, or from the schema this instance already has.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the existing tables and relations first. Adding new tables under the
                ' same names would otherwise fail with a duplicate name.
                Me.Reset
                ' Scratch set that receives both the document's inline schema and its rows.
                Dim ds As DataSet = New DataSet()
                ' The whole document, schema and data, is read into a scratch DataSet. The typed
                ' tables are then wrapped around it and filled by Merge, as in the deserializing
                ' constructor.
                ds.ReadXml(reader)
                ' The wrapping constructor copies only the name and table-level settings and adds
                ' no columns. The columns, keys and rows all arrive later through Merge.
                If (Not (ds.Tables("LookupTables")) Is Nothing) Then
                    MyBase.Tables.Add(New LookupTablesDataTable(ds.Tables("LookupTables")))
                End If
                If (Not (ds.Tables("LookupTableMasks")) Is Nothing) Then
                    MyBase.Tables.Add(New LookupTableMasksDataTable(ds.Tables("LookupTableMasks")))
                End If
                If (Not (ds.Tables("LookupTableTrees")) Is Nothing) Then
                    MyBase.Tables.Add(New LookupTableTreesDataTable(ds.Tables("LookupTableTrees")))
                End If
                ' Set-wide settings are copied before Merge, as in the deserializing constructor,
                ' so the merged tables follow the document's case and culture rules.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' The typed tables were added above, so Merge fills them instead of creating plain
                ' tables that InitVars could not cast.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Rebinds the table, column and relation fields to the objects now in the
                ' collections. The tables added above are bare until Merge fills them, so their
                ' column fields are set only here.
                Me.InitVars
            Else
                ' Without a schema in the document, the data is read into the existing typed
                ' tables. Elements matching no column are not turned into new columns here.
                Me.ReadXml(reader)
                ' InitVars refreshes the cached fields in case the read changed the table or
                ' relation collections.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the schema as an XmlSchema object by writing it to memory and parsing it back.
        ''' The schema providers below compare and register this result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' In-memory buffer that carries the schema text from the writer to the parser. Nothing
            ' outside this method sees it.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' With a Nothing encoding, XmlTextWriter writes UTF-8 and omits the encoding
            ' declaration. The reader below parses the same bytes back.
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' Rewinds the stream; otherwise the parser would start at the end and find no schema.
            stream.Position = 0
            ' With a Nothing validation handler, XmlSchema.Read throws on a schema error instead
            ' of reporting it to a callback, so a malformed schema fails here.
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Full rebind. It also makes each present table refresh its own column fields. Merge,
        ''' Clone, ReadXml and SchemaChanged all use this form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' Passing True is what separates this overload from the binary-deserialization call,
            ' which passes False.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' CType throws if a table named "LookupTables" exists but is not the typed class. If
            ' no such table exists, the field becomes Nothing.
            Me.tableLookupTables = CType(MyBase.Tables("LookupTables"),LookupTablesDataTable)
            ' With initTable False, the tables keep their current column fields. This is used when
            ' each table has already rebound its own columns.
            If (initTable = true) Then
                ' A table absent from the collection is skipped, so no column rebind is attempted
                ' on Nothing.
                If (Not (Me.tableLookupTables) Is Nothing) Then
                    Me.tableLookupTables.InitVars
                End If
            End If
            ' CType throws if a table named LookupTableMasks exists but is a plain DataTable, for
            ' example one created by Merge with no typed wrapper added first.
            Me.tableLookupTableMasks = CType(MyBase.Tables("LookupTableMasks"),LookupTableMasksDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLookupTableMasks) Is Nothing) Then
                    Me.tableLookupTableMasks.InitVars
                End If
            End If
            ' Same lookup and cast for the tree table. Its column rebind below also covers
            ' LT_PARENT_STRUCT_UID, on which the self-relation depends.
            Me.tableLookupTableTrees = CType(MyBase.Tables("LookupTableTrees"),LookupTableTreesDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLookupTableTrees) Is Nothing) Then
                    Me.tableLookupTableTrees.InitVars
                End If
            End If
            ' Relations are looked up by name. A missing relation leaves its field Nothing rather
            ' than throwing.
            Me.relationLookupTablesLookupTableMasks = Me.Relations("LookupTablesLookupTableMasks")
            Me.relationLookupTableTreesLookupTableTrees = Me.Relations("LookupTableTreesLookupTableTrees")
            Me.relationLookupTablesLookupTableTrees = Me.Relations("LookupTablesLookupTableTrees")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The DataSetName is the name of the root element when the set is written as XML, and
            ' it must match the XmlRootAttribute on this class.
            Me.DataSetName = "LookupTableDataSet"
            ' An empty prefix writes elements in the set's namespace without a prefix.
            Me.Prefix = ""
            ' The XML namespace ties this data set to the web service contract. Both schema
            ' providers read it back from here.
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/LookupTableDataSet/"
            ' With constraints enforced, adding a row that breaks a key or foreign key raises
            ' immediately instead of when constraints are switched back on.
            Me.EnforceConstraints = true
            ' Assigns through the overriding property, so it sets this class's own field and not
            ' the base's.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is created and cached before it is added, so the constraints and
            ' relations below can read its column properties directly.
            Me.tableLookupTables = New LookupTablesDataTable()
            MyBase.Tables.Add(Me.tableLookupTables)
            Me.tableLookupTableMasks = New LookupTableMasksDataTable()
            MyBase.Tables.Add(Me.tableLookupTableMasks)
            Me.tableLookupTableTrees = New LookupTableTreesDataTable()
            MyBase.Tables.Add(Me.tableLookupTableTrees)
            ' One variable is reused for all three foreign keys. Each constraint is added to its
            ' child table before its rules are set.
            Dim fkc As ForeignKeyConstraint

            ' Masks refer to their lookup table by LT_UID. While constraints are enforced, a mask
            ' row whose LT_UID matches no LookupTables row is rejected.
            fkc = New ForeignKeyConstraint("LookupTablesLookupTableMasks", New DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New DataColumn() {Me.tableLookupTableMasks.LT_UIDColumn})

            ' A foreign key constraint belongs to the child table's collection. The tables are
            ' still empty here, so adding it finds no existing rows to check.
            Me.tableLookupTableMasks.Constraints.Add(fkc)
            ' AcceptRejectRule.None means AcceptChanges or RejectChanges on a lookup table row
            ' does not cascade to its mask rows.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            ' Cascade rules: deleting a lookup table row deletes its masks, and changing its
            ' LT_UID rewrites theirs. For example, changing LT_UID from A to B moves every mask
            ' level that pointed at A to B.
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade

            ' Self-reference: LT_PARENT_STRUCT_UID must name an existing LT_STRUCT_UID in the same
            ' table, or be DBNull for a root node. Parents must therefore be added before their
            ' children.
            fkc = New ForeignKeyConstraint("LookupTableTreesLookupTableTrees", New DataColumn() {Me.tableLookupTableTrees.LT_STRUCT_UIDColumn}, New DataColumn() {Me.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn})

            Me.tableLookupTableTrees.Constraints.Add(fkc)
            ' As with the masks, AcceptChanges or RejectChanges on a parent node does not spread
            ' to its child nodes.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            ' Deleting a node deletes its children, and through them every node of its subtree.
            ' Changing a node's LT_STRUCT_UID rewrites its children's parent references.
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade

            ' Every tree node must name an existing lookup table by LT_UID. Lookup tables have to
            ' be added before their nodes.
            fkc = New ForeignKeyConstraint("LookupTablesLookupTableTrees", New DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New DataColumn() {Me.tableLookupTableTrees.LT_UIDColumn})

            Me.tableLookupTableTrees.Constraints.Add(fkc)
            ' As with the other two keys, accepting or rejecting a lookup table row leaves its
            ' tree nodes' row states alone.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            ' Deleting a lookup table row removes all its tree nodes at every level, not just the
            ' roots.
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade

            ' createConstraints is False because the matching foreign keys were added above, so
            ' this relation only provides navigation. Its name must equal the constraint name and
            ' the strings used in InitVars and in the row classes' parent and child lookups.
            Me.relationLookupTablesLookupTableMasks = New DataRelation("LookupTablesLookupTableMasks", New DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New DataColumn() {Me.tableLookupTableMasks.LT_UIDColumn}, false)

            ' The relation is added to the set's collection, where the row classes'
            ' ParentRelations and ChildRelations lookups find it by name.
            Me.Relations.Add(Me.relationLookupTablesLookupTableMasks)

            ' This relation is used by LookupTableTreesRowParent and the node's
            ' GetLookupTableTreesRows. Both look it up by this exact name.
            Me.relationLookupTableTreesLookupTableTrees = New DataRelation("LookupTableTreesLookupTableTrees", New DataColumn() {Me.tableLookupTableTrees.LT_STRUCT_UIDColumn}, New DataColumn() {Me.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn}, false)

            ' A self-relation on a single table. GetChildRows through it returns only the direct
            ' children of a node, not deeper descendants.
            Me.Relations.Add(Me.relationLookupTableTreesLookupTableTrees)

            ' This relation is used by GetLookupTableTreesRows on a lookup table row and by
            ' LookupTablesRow on a node, each looked up by this exact name.
            Me.relationLookupTablesLookupTableTrees = New DataRelation("LookupTablesLookupTableTrees", New DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New DataColumn() {Me.tableLookupTableTrees.LT_UIDColumn}, false)

            ' This relation and the self-relation both end in LookupTableTrees, so a node has two
            ' parent relations and needs two separate lookups to reach its lookup table and its
            ' parent node.
            Me.Relations.Add(Me.relationLookupTablesLookupTableTrees)

        End Sub
        
        ''' <summary>
        ''' Private members found by name through the ShouldSerialize convention. False keeps each
        ''' table property out of designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeLookupTables() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeLookupTableMasks() As Boolean
            ' Same rule as for LookupTables, applied to the masks property.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeLookupTableTrees() As Boolean
            ' Same rule applied to the tree property.
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals refresh the cached fields. After a table or relation is removed, its field
        ''' becomes Nothing. A replacement added under the same name is not picked up until InitVars
        ''' runs again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' The full InitVars also refreshes the column fields of every table that remains,
                ' not just the field of the removed object.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Named in XmlSchemaProviderAttribute; XML serialization calls it to describe this type.
        ''' It registers the full data set schema in xs and returns a type that accepts any element
        ''' from this data set's namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance supplies the namespace and the schema. Nothing from it is kept.
            Dim ds As LookupTableDataSet = New LookupTableDataSet()
            ' The complex type built here is what XML serialization uses to describe an element of
            ' this data set type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The returned type only names the namespace. The element structure lives in the
            ' schema added to xs.
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' The schema comes from a fresh instance, so it always reflects InitClass and never
            ' the state of a live, modified set.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for this namespace, each is compared byte for byte with
            ' ours. A match means the schema is already there, so it is not added a second time.
            ' Two copies declaring the same global elements would clash when the set is compiled.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Our schema is written to s1 once. Each candidate for the same namespace is
                    ' then written to s2 and compared with it.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are candidates.
                    ' Schemas for other namespaces are never written or compared.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        ' The cast holds because the collection returned by XmlSchemaSet.Schemas
                        ' holds XmlSchema objects.
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cut back to zero length before each candidate is written.
                        ' Otherwise a shorter candidate would leave trailing bytes of the previous
                        ' one in the buffer and spoil the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be equal, so only candidates whose
                        ' written length matches ours are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound, because writing left them at their ends
                            ' and ReadByte would otherwise return -1 at once.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. Each ReadByte call advances both
                            ' streams, and the loop stops at the end of s1 or just after the first
                            ' pair of differing bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. The type is returned
                            ' without adding our schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' memory buffers are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No stored schema compared equal, so ours is added. This happens even when other
            ' schemas already share its target namespace.
            xs.Add(dsSchema)
            ' Both paths return the same type object. They differ only in whether xs gained a
            ' schema.
            Return type
        End Function
        
        ''' <summary>
        ''' Handler signatures for the typed row events. The sender is the table that raised the
        ''' event.
        ''' </summary>
        Public Delegate Sub LookupTablesRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTablesRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the masks table's four typed events.
        ''' </summary>
        Public Delegate Sub LookupTableMasksRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTableMasksRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the tree table's four typed events.
        ''' </summary>
        Public Delegate Sub LookupTableTreesRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTableTreesRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LookupTablesDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' LookupTables holds one row per lookup table. LT_UID is its primary key and the
            ''' parent key for both masks and tree nodes, and it must stay the first column because
            ''' child row adders read it as column 0.
            ''' </summary>
            Private columnLT_UID As DataColumn
            
            ''' <summary>
            ''' Required name column: InitClass sets AllowDBNull to False, and the typed adder takes
            ''' it as its only reference-type argument.
            ''' </summary>
            Private columnLT_NAME As DataColumn
            
            ''' <summary>
            ''' Byte column with default 0, so a new row reads 0 until it is set.
            ''' </summary>
            Private columnLT_SORT_ORDER_ENUM As DataColumn
            
            ''' <summary>
            ''' Integer column with no default. A new row holds DBNull here, and the typed getter
            ''' throws until a value is set.
            ''' </summary>
            Private columnLT_PRIMARY_LCID As DataColumn
            
            ''' <summary>
            ''' Boolean column with default False.
            ''' </summary>
            Private columnLT_FILL_ALL_LEVELS As DataColumn
            
            ''' <summary>
            ''' LT_CHECKOUTBY, LT_CHECKOUTDATE and MOD_DATE are read-only in InitClass. They can be
            ''' set only on a detached row or come with loaded data.
            ''' </summary>
            Private columnLT_CHECKOUTBY As DataColumn
            
            Private columnLT_CHECKOUTDATE As DataColumn
            
            ''' <summary>
            ''' MOD_DATE is nullable and has no default. A row built with NewLookupTablesRow reads
            ''' DBNull here.
            ''' </summary>
            Private columnMOD_DATE As DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass. The name is what the relations, the merges and
            ''' the data set's lookups use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LookupTables"
                Me.BeginInit
                ' InitClass builds the eight columns in a fixed order, then the primary key, the
                ' defaults and the read-only flags.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps a table read from a schema or document. It copies the table's name and
            ''' settings but builds no columns, so every column field stays Nothing until a Merge
            ''' fills the table and InitVars runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting equal to the set's is left unset, so the table keeps inheriting it
                ' from whichever data set holds it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal and the table keeps inheriting.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, unlike the three inherited
                ' settings above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base restores columns, constraints and rows from the payload. InitVars then
                ' binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_UIDColumn() As DataColumn
                Get
                    ' Returns Nothing on a table made by the wrapping constructor until InitVars
                    ' has run after the merge.
                    Return Me.columnLT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_NAMEColumn() As DataColumn
                Get
                    ' The row accessors and the data set's foreign keys read columns through these
                    ' properties, so renaming a column needs a matching change in InitVars.
                    Return Me.columnLT_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_SORT_ORDER_ENUMColumn() As DataColumn
                Get
                    Return Me.columnLT_SORT_ORDER_ENUM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_PRIMARY_LCIDColumn() As DataColumn
                Get
                    Return Me.columnLT_PRIMARY_LCID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_FILL_ALL_LEVELSColumn() As DataColumn
                Get
                    Return Me.columnLT_FILL_ALL_LEVELS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_CHECKOUTBYColumn() As DataColumn
                Get
                    Return Me.columnLT_CHECKOUTBY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_CHECKOUTDATEColumn() As DataColumn
                Get
                    Return Me.columnLT_CHECKOUTDATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOD_DATEColumn() As DataColumn
                Get
                    Return Me.columnMOD_DATE
                End Get
            End Property
            
            ''' <summary>
            ''' Count equals Rows.Count. It is hidden from property browsers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Throws IndexOutOfRangeException when index is outside 0 to Count - 1. The cast holds
            ''' because every row is created by NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LookupTablesRow
                Get
                    Return CType(Me.Rows(index),LookupTablesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events are raised after the base DataTable handlers have run, and only
            ''' when a handler is attached.
            ''' </summary>
            Public Event LookupTablesRowChanging As LookupTablesRowChangeEventHandler
            
            Public Event LookupTablesRowChanged As LookupTablesRowChangeEventHandler
            
            Public Event LookupTablesRowDeleting As LookupTablesRowChangeEventHandler
            
            Public Event LookupTablesRowDeleted As LookupTablesRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddLookupTablesRow(ByVal row As LookupTablesRow)
                ' Adds a row already created by this table, for example from NewLookupTablesRow. A
                ' row from another table, or one already added, is refused by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every argument except LT_NAME is a value type, so this overload cannot leave a
            ''' nullable column DBNull. Use the SetXNull methods afterwards. LT_NAME must not be
            ''' Nothing, and a duplicate LT_UID raises ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddLookupTablesRow(ByVal LT_UID As System.Guid, ByVal LT_NAME As String, ByVal LT_SORT_ORDER_ENUM As Byte, ByVal LT_PRIMARY_LCID As Integer, ByVal LT_FILL_ALL_LEVELS As Boolean, ByVal LT_CHECKOUTBY As System.Guid, ByVal LT_CHECKOUTDATE As Date, ByVal MOD_DATE As Date) As LookupTablesRow
                ' NewRow returns a LookupTablesRow because NewRowFromBuilder is overridden below.
                Dim rowLookupTablesRow As LookupTablesRow = CType(Me.NewRow,LookupTablesRow)
                ' Positions follow the column order in InitClass: 0 is LT_UID, 1 LT_NAME, 2
                ' LT_SORT_ORDER_ENUM, and so on up to 7 for MOD_DATE.
                Dim columnValuesArray() As Object = New Object() {LT_UID, LT_NAME, LT_SORT_ORDER_ENUM, LT_PRIMARY_LCID, LT_FILL_ALL_LEVELS, LT_CHECKOUTBY, LT_CHECKOUTDATE, MOD_DATE}
                ' ItemArray is set while the row is still detached, so the three read-only columns
                ' accept their values here.
                rowLookupTablesRow.ItemArray = columnValuesArray
                ' Rows.Add runs the primary key and not-null checks. When it throws, the row stays
                ' detached and is not in the table.
                Me.Rows.Add(rowLookupTablesRow)
                Return rowLookupTablesRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByLT_UID(ByVal LT_UID As System.Guid) As LookupTablesRow
                ' Rows.Find relies on the primary key set in InitClass. It returns Nothing when no
                ' row has this LT_UID.
                Return CType(Me.Rows.Find(New Object() {LT_UID}),LookupTablesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Yields the rows as Object. A For Each over the table can declare its variable as
                ' LookupTablesRow, since every row has that type.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies columns and constraints but no rows, into an instance made
                ' by CreateInstance, so the cast holds.
                Dim cln As LookupTablesDataTable = CType(MyBase.Clone,LookupTablesDataTable)
                ' The copy's column fields are rebound to its own columns, since the clone's
                ' fields would otherwise not match them.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a new instance of the table's own type,
                ' for example during Clone.
                Return New LookupTablesDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing for a missing name, so a column absent from a
                ' loaded schema leaves its field Nothing instead of throwing.
                Me.columnLT_UID = MyBase.Columns("LT_UID")
                Me.columnLT_NAME = MyBase.Columns("LT_NAME")
                Me.columnLT_SORT_ORDER_ENUM = MyBase.Columns("LT_SORT_ORDER_ENUM")
                Me.columnLT_PRIMARY_LCID = MyBase.Columns("LT_PRIMARY_LCID")
                Me.columnLT_FILL_ALL_LEVELS = MyBase.Columns("LT_FILL_ALL_LEVELS")
                Me.columnLT_CHECKOUTBY = MyBase.Columns("LT_CHECKOUTBY")
                Me.columnLT_CHECKOUTDATE = MyBase.Columns("LT_CHECKOUTDATE")
                Me.columnMOD_DATE = MyBase.Columns("MOD_DATE")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' The creation order fixes the column positions that the typed adder's value array
                ' and other tables' child adders rely on.
                Me.columnLT_UID = New DataColumn("LT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_UID)
                Me.columnLT_NAME = New DataColumn("LT_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_NAME)
                Me.columnLT_SORT_ORDER_ENUM = New DataColumn("LT_SORT_ORDER_ENUM", GetType(Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_SORT_ORDER_ENUM)
                Me.columnLT_PRIMARY_LCID = New DataColumn("LT_PRIMARY_LCID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_PRIMARY_LCID)
                Me.columnLT_FILL_ALL_LEVELS = New DataColumn("LT_FILL_ALL_LEVELS", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_FILL_ALL_LEVELS)
                Me.columnLT_CHECKOUTBY = New DataColumn("LT_CHECKOUTBY", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_CHECKOUTBY)
                Me.columnLT_CHECKOUTDATE = New DataColumn("LT_CHECKOUTDATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_CHECKOUTDATE)
                Me.columnMOD_DATE = New DataColumn("MOD_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMOD_DATE)
                ' isPrimaryKey True also makes LT_UID the table's PrimaryKey, which Rows.Find in
                ' FindByLT_UID depends on.
                Me.Constraints.Add(New UniqueConstraint("LookupTableDataSetKey1", New DataColumn() {Me.columnLT_UID}, true))
                Me.columnLT_UID.AllowDBNull = false
                Me.columnLT_UID.Unique = true
                ' Adding a row whose LT_NAME is DBNull raises NoNullAllowedException.
                Me.columnLT_NAME.AllowDBNull = false
                ' The Byte cast keeps the default of the same type as the column. New rows read 0
                ' and False for these two columns unless they are set.
                Me.columnLT_SORT_ORDER_ENUM.DefaultValue = CType(0,Byte)
                Me.columnLT_FILL_ALL_LEVELS.DefaultValue = false
                ' These three columns are read-only. Code cannot change them on a row already in
                ' the table, so their values are expected to arrive with loaded data.
                Me.columnLT_CHECKOUTBY.ReadOnly = true
                Me.columnLT_CHECKOUTDATE.ReadOnly = true
                ' Read-only applies once a row is in the table. The same flag also blocks the
                ' SetXNull methods for these columns on added rows.
                Me.columnMOD_DATE.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewLookupTablesRow() As LookupTablesRow
                ' Creates a detached row. Example: a new row reads 0 for LT_SORT_ORDER_ENUM and
                ' False for LT_FILL_ALL_LEVELS, and holds DBNull in every other column until set.
                Return CType(Me.NewRow,LookupTablesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates, through NewRow, loading or merging, passes through
                ' here, so the typed casts in this class always hold.
                Return New LookupTablesRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base which row type to use when it builds row arrays, such as the
                ' results of Select or GetChildRows.
                Return GetType(LookupTablesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run first, so the untyped RowChanged listeners see the change
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' LookupTablesRowChangedEvent is the hidden field behind the event. Testing it
                ' avoids building event arguments when nobody listens.
                If (Not (Me.LookupTablesRowChangedEvent) Is Nothing) Then
                    RaiseEvent LookupTablesRowChanged(Me, New LookupTablesRowChangeEvent(CType(e.Row,LookupTablesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LookupTablesRowChangingEvent) Is Nothing) Then
                    ' Raised before the change is committed. An exception thrown by a handler here
                    ' stops the change.
                    RaiseEvent LookupTablesRowChanging(Me, New LookupTablesRowChangeEvent(CType(e.Row,LookupTablesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after the delete. The row is now Deleted, so reading its current values
                ' throws. Use the original version if the data is needed.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LookupTablesRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LookupTablesRowDeleted(Me, New LookupTablesRowChangeEvent(CType(e.Row,LookupTablesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the delete, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LookupTablesRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LookupTablesRowDeleting(Me, New LookupTablesRowChangeEvent(CType(e.Row,LookupTablesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveLookupTablesRow(ByVal row As LookupTablesRow)
                ' Rows.Remove takes the row out completely instead of marking it Deleted, so no
                ' record of it remains for change tracking, unlike row.Delete.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway data set supplies the namespace and the schema. Constructing it
                ' builds all three tables even though only one is described.
                Dim ds As LookupTableDataSet = New LookupTableDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first particle accepts elements from the XML Schema namespace, which is
                ' where the inline schema section comes from.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle represents maxOccurs="unbounded". The
                ' inline schema section may therefore repeat or be absent.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates such content only where a matching declaration is
                ' known, and accepts it otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required. MinOccurs is 1 and MaxOccurs keeps its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed attributes carry the data set namespace and this table's class name in
                ' the schema.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value is this class's name. The three tables' providers differ only in
                ' this value.
                attribute2.FixedValue = "LookupTablesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the same duplicate check as in GetTypedDataSetSchema. The full data set
                ' schema is added to xs only when no byte-identical copy is already there.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' This repeats the duplicate check of GetTypedDataSetSchema, comparing the
                ' serialized bytes under the same target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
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
                ' Reached when no stored schema matched, even if other schemas already share the
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LookupTableMasksDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' LookupTableMasks holds one row per level of a lookup table's code mask. Rows are
            ''' keyed by LT_UID and LT_MASK_STRUCT_LEVEL together.
            ''' </summary>
            Private columnLT_UID As DataColumn
            
            ''' <summary>
            ''' Second part of the composite key. Its level numbers are plain integers, and nothing
            ''' here requires them to be consecutive.
            ''' </summary>
            Private columnLT_MASK_STRUCT_LEVEL As DataColumn
            
            ''' <summary>
            ''' Byte column with no default, so a new mask row holds DBNull here until it is set.
            ''' </summary>
            Private columnLT_MASK_STRUCT_TYPE_ENUM As DataColumn
            
            ''' <summary>
            ''' Integer column with default 0.
            ''' </summary>
            Private columnLT_MASK_STRUCT_LENGTH As DataColumn
            
            ''' <summary>
            ''' String column with a default value, so a new row can read it without hitting DBNull.
            ''' </summary>
            Private columnLT_MASK_VALUE_SEPARATOR As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LookupTableMasks"
                Me.BeginInit
                ' InitClass builds the five columns and the composite primary key.
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base restores columns and rows. InitVars binds the five column fields by
                ' name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_UIDColumn() As DataColumn
                Get
                    ' Both the foreign key and the composite key use this column, so it is read by
                    ' the data set's InitClass as well as by the rows.
                    Return Me.columnLT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_MASK_STRUCT_LEVELColumn() As DataColumn
                Get
                    Return Me.columnLT_MASK_STRUCT_LEVEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_MASK_STRUCT_TYPE_ENUMColumn() As DataColumn
                Get
                    Return Me.columnLT_MASK_STRUCT_TYPE_ENUM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_MASK_STRUCT_LENGTHColumn() As DataColumn
                Get
                    Return Me.columnLT_MASK_STRUCT_LENGTH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_MASK_VALUE_SEPARATORColumn() As DataColumn
                Get
                    Return Me.columnLT_MASK_VALUE_SEPARATOR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not been accepted yet.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LookupTableMasksRow
                Get
                    ' The cast holds because every row is created by NewRowFromBuilder. An index
                    ' outside 0 to Count - 1 throws.
                    Return CType(Me.Rows(index),LookupTableMasksRow)
                End Get
            End Property
            
            Public Event LookupTableMasksRowChanging As LookupTableMasksRowChangeEventHandler
            
            Public Event LookupTableMasksRowChanged As LookupTableMasksRowChangeEventHandler
            
            Public Event LookupTableMasksRowDeleting As LookupTableMasksRowChangeEventHandler
            
            Public Event LookupTableMasksRowDeleted As LookupTableMasksRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddLookupTableMasksRow(ByVal row As LookupTableMasksRow)
                ' Adds a row made by this table. Its LT_UID must name an existing lookup table
                ' while constraints are enforced.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddLookupTableMasksRow(ByVal parentLookupTablesRowByLookupTablesLookupTableMasks As LookupTablesRow, ByVal LT_MASK_STRUCT_LEVEL As Integer, ByVal LT_MASK_STRUCT_TYPE_ENUM As Byte, ByVal LT_MASK_STRUCT_LENGTH As Integer, ByVal LT_MASK_VALUE_SEPARATOR As String) As LookupTableMasksRow
                Dim rowLookupTableMasksRow As LookupTableMasksRow = CType(Me.NewRow,LookupTableMasksRow)
                ' A Nothing entry in ItemArray leaves that column at its current value. Without a
                ' parent row, LT_UID stays DBNull, and Rows.Add rejects the row because that
                ' column disallows DBNull.
                Dim columnValuesArray() As Object = New Object() {Nothing, LT_MASK_STRUCT_LEVEL, LT_MASK_STRUCT_TYPE_ENUM, LT_MASK_STRUCT_LENGTH, LT_MASK_VALUE_SEPARATOR}
                If (Not (parentLookupTablesRowByLookupTablesLookupTableMasks) Is Nothing) Then
                    ' parent(0) is the parent's first column, LT_UID, the relation's parent key.
                    ' Example: a parent whose LT_UID is G gives the new mask row LT_UID G.
                    columnValuesArray(0) = parentLookupTablesRowByLookupTablesLookupTableMasks(0)
                End If
                rowLookupTableMasksRow.ItemArray = columnValuesArray
                ' Rows.Add checks the composite key and, while constraints are enforced, that a
                ' LookupTables row with this LT_UID exists.
                Me.Rows.Add(rowLookupTableMasksRow)
                Return rowLookupTableMasksRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByLT_UIDLT_MASK_STRUCT_LEVEL(ByVal LT_UID As System.Guid, ByVal LT_MASK_STRUCT_LEVEL As Integer) As LookupTableMasksRow
                ' Key values go in primary key order, LT_UID first and then the level. Example:
                ' (G, 2) finds level 2 of lookup table G, or returns Nothing.
                Return CType(Me.Rows.Find(New Object() {LT_UID, LT_MASK_STRUCT_LEVEL}),LookupTableMasksRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Yields the rows as Object, in collection order.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the two-column key but no rows. InitVars rebinds the
                ' copy's fields.
                Dim cln As LookupTableMasksDataTable = CType(MyBase.Clone,LookupTableMasksDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base class when it needs a new instance of this type.
                Return New LookupTableMasksDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Missing columns leave their fields Nothing instead of throwing.
                Me.columnLT_UID = MyBase.Columns("LT_UID")
                Me.columnLT_MASK_STRUCT_LEVEL = MyBase.Columns("LT_MASK_STRUCT_LEVEL")
                Me.columnLT_MASK_STRUCT_TYPE_ENUM = MyBase.Columns("LT_MASK_STRUCT_TYPE_ENUM")
                Me.columnLT_MASK_STRUCT_LENGTH = MyBase.Columns("LT_MASK_STRUCT_LENGTH")
                Me.columnLT_MASK_VALUE_SEPARATOR = MyBase.Columns("LT_MASK_VALUE_SEPARATOR")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnLT_UID = New DataColumn("LT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_UID)
                ' LT_MASK_STRUCT_LEVEL is added second, matching index 1 in the typed adder's
                ' value array.
                Me.columnLT_MASK_STRUCT_LEVEL = New DataColumn("LT_MASK_STRUCT_LEVEL", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_MASK_STRUCT_LEVEL)
                Me.columnLT_MASK_STRUCT_TYPE_ENUM = New DataColumn("LT_MASK_STRUCT_TYPE_ENUM", GetType(Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_MASK_STRUCT_TYPE_ENUM)
                Me.columnLT_MASK_STRUCT_LENGTH = New DataColumn("LT_MASK_STRUCT_LENGTH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_MASK_STRUCT_LENGTH)
                Me.columnLT_MASK_VALUE_SEPARATOR = New DataColumn("LT_MASK_VALUE_SEPARATOR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_MASK_VALUE_SEPARATOR)
                ' Composite primary key: each level number may appear once per lookup table. A
                ' second row for level 1 of the same LT_UID raises ConstraintException, while
                ' level 1 of a different LT_UID is allowed.
                Me.Constraints.Add(New UniqueConstraint("LookupTableDataSetKey2", New DataColumn() {Me.columnLT_UID, Me.columnLT_MASK_STRUCT_LEVEL}, true))
                Me.columnLT_UID.AllowDBNull = false
                Me.columnLT_MASK_STRUCT_LEVEL.AllowDBNull = false
                ' The defaults of 0 and an empty string let a new row read these columns without
                ' hitting DBNull. LT_MASK_STRUCT_TYPE_ENUM has no default and stays DBNull until
                ' it is set.
                Me.columnLT_MASK_STRUCT_LENGTH.DefaultValue = 0
                Me.columnLT_MASK_VALUE_SEPARATOR.DefaultValue = ""
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewLookupTableMasksRow() As LookupTableMasksRow
                ' The new row reads 0 for LT_MASK_STRUCT_LENGTH and the default separator. LT_UID,
                ' level and type enum are DBNull until set.
                Return CType(Me.NewRow,LookupTableMasksRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every mask row is created here, so the casts to LookupTableMasksRow throughout
                ' this class hold.
                Return New LookupTableMasksRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Lets the base build typed arrays, such as the result of GetLookupTableMasksRows.
                Return GetType(LookupTableMasksRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LookupTableMasksRowChangedEvent) Is Nothing) Then
                    RaiseEvent LookupTableMasksRowChanged(Me, New LookupTableMasksRowChangeEvent(CType(e.Row,LookupTableMasksRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LookupTableMasksRowChangingEvent) Is Nothing) Then
                    RaiseEvent LookupTableMasksRowChanging(Me, New LookupTableMasksRowChangeEvent(CType(e.Row,LookupTableMasksRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' A cascading delete from a LookupTables row raises this event once for each mask
                ' row it removes.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LookupTableMasksRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LookupTableMasksRowDeleted(Me, New LookupTableMasksRowChangeEvent(CType(e.Row,LookupTableMasksRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Handlers see the mask row while its values are still readable, including during
                ' a cascade from its lookup table.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LookupTableMasksRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LookupTableMasksRowDeleting(Me, New LookupTableMasksRowChangeEvent(CType(e.Row,LookupTableMasksRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveLookupTableMasksRow(ByVal row As LookupTableMasksRow)
                ' Takes the row out completely. Removing every level of a lookup table leaves the
                ' lookup table row in place.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As LookupTableDataSet = New LookupTableDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Only this value differs among the three tables' schema providers.
                attribute2.FixedValue = "LookupTableMasksDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same byte comparison of stored schemas under the same namespace, so repeated
                ' calls for this type add the schema once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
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
                ' Reached when no stored schema matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LookupTableTreesDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' LookupTableTrees holds one row per value of a lookup table. Rows form a hierarchy
            ''' through LT_PARENT_STRUCT_UID, and LT_STRUCT_UID must stay the first column because
            ''' child nodes read their parent's key as column 0.
            ''' </summary>
            Private columnLT_STRUCT_UID As DataColumn
            
            ''' <summary>
            ''' Foreign key to LookupTables. InitClass makes it required, so every node names a
            ''' lookup table.
            ''' </summary>
            Private columnLT_UID As DataColumn
            
            ''' <summary>
            ''' Parent node key. It must equal another node's LT_STRUCT_UID, or be DBNull for a
            ''' root.
            ''' </summary>
            Private columnLT_PARENT_STRUCT_UID As DataColumn
            
            ''' <summary>
            ''' The value columns from here to LT_VALUE_FULL have no defaults, so a new node holds
            ''' DBNull in each until it is set.
            ''' </summary>
            Private columnLT_VALUE_DUR As DataColumn
            
            Private columnLT_VALUE_NUM As DataColumn
            
            Private columnLT_VALUE_DUR_FMT As DataColumn
            
            Private columnLT_VALUE_DATE As DataColumn
            
            Private columnLT_VALUE_TEXT As DataColumn
            
            Private columnLT_VALUE_PHONETIC As DataColumn
            
            Private columnLT_VALUE_DESC As DataColumn
            
            Private columnLT_VALUE_SORT_INDEX As DataColumn
            
            Private columnLT_VALUE_LOCALIZED_COOKIE As DataColumn
            
            Private columnLT_STRUCT_COOKIE As DataColumn
            
            ''' <summary>
            ''' LT_VALUE_FULL is the only read-only column of this table.
            ''' </summary>
            Private columnLT_VALUE_FULL As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LookupTableTrees"
                Me.BeginInit
                ' InitClass builds the fourteen columns, the primary key and the read-only flag.
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base restores columns and rows. InitVars binds the fourteen column fields.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_STRUCT_UIDColumn() As DataColumn
                Get
                    ' The self foreign key, the primary key and child nodes' parent lookups all go
                    ' through this column.
                    Return Me.columnLT_STRUCT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_UIDColumn() As DataColumn
                Get
                    Return Me.columnLT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_PARENT_STRUCT_UIDColumn() As DataColumn
                Get
                    ' The child side of the self-relation. Reading it through this property
                    ' returns Nothing until InitClass or InitVars has run.
                    Return Me.columnLT_PARENT_STRUCT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_DURColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_DUR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_NUMColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_NUM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_DUR_FMTColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_DUR_FMT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_DATEColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_TEXTColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_TEXT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_PHONETICColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_PHONETIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_DESCColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_DESC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_SORT_INDEXColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_SORT_INDEX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_LOCALIZED_COOKIEColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_LOCALIZED_COOKIE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_STRUCT_COOKIEColumn() As DataColumn
                Get
                    Return Me.columnLT_STRUCT_COOKIE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_VALUE_FULLColumn() As DataColumn
                Get
                    Return Me.columnLT_VALUE_FULL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row, including nodes marked Deleted that have not been accepted
                    ' yet.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LookupTableTreesRow
                Get
                    ' The cast holds because every row is created by NewRowFromBuilder.
                    Return CType(Me.Rows(index),LookupTableTreesRow)
                End Get
            End Property
            
            Public Event LookupTableTreesRowChanging As LookupTableTreesRowChangeEventHandler
            
            Public Event LookupTableTreesRowChanged As LookupTableTreesRowChangeEventHandler
            
            Public Event LookupTableTreesRowDeleting As LookupTableTreesRowChangeEventHandler
            
            Public Event LookupTableTreesRowDeleted As LookupTableTreesRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddLookupTableTreesRow(ByVal row As LookupTableTreesRow)
                ' Adds a row made by this table. Both its lookup table and its parent node, if
                ' any, must already be present while constraints are enforced.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddLookupTableTreesRow(ByVal LT_STRUCT_UID As System.Guid, ByVal parentLookupTablesRowByLookupTablesLookupTableTrees As LookupTablesRow, ByVal parentLookupTableTreesRowByLookupTableTreesLookupTableTrees As LookupTableTreesRow, ByVal LT_VALUE_DUR As Integer, ByVal LT_VALUE_NUM As Decimal, ByVal LT_VALUE_DUR_FMT As Byte, ByVal LT_VALUE_DATE As Date, ByVal LT_VALUE_TEXT As String, ByVal LT_VALUE_PHONETIC As String, ByVal LT_VALUE_DESC As String, ByVal LT_VALUE_SORT_INDEX As Decimal, ByVal LT_VALUE_LOCALIZED_COOKIE As String, ByVal LT_STRUCT_COOKIE As String, ByVal LT_VALUE_FULL As String) As LookupTableTreesRow
                ' NewRow returns a typed node through NewRowFromBuilder, and every column starts
                ' at DBNull.
                Dim rowLookupTableTreesRow As LookupTableTreesRow = CType(Me.NewRow,LookupTableTreesRow)
                ' The array order must match the column order in InitClass, because ItemArray
                ' assigns by position. Swapping two same-typed entries would store the values in
                ' the wrong columns without any error.
                Dim columnValuesArray() As Object = New Object() {LT_STRUCT_UID, Nothing, Nothing, LT_VALUE_DUR, LT_VALUE_NUM, LT_VALUE_DUR_FMT, LT_VALUE_DATE, LT_VALUE_TEXT, LT_VALUE_PHONETIC, LT_VALUE_DESC, LT_VALUE_SORT_INDEX, LT_VALUE_LOCALIZED_COOKIE, LT_STRUCT_COOKIE, LT_VALUE_FULL}
                ' Index 1 takes the lookup table's LT_UID, read from column 0 of that parent row.
                If (Not (parentLookupTablesRowByLookupTablesLookupTableTrees) Is Nothing) Then
                    columnValuesArray(1) = parentLookupTablesRowByLookupTablesLookupTableTrees(0)
                End If
                ' Passing Nothing for the parent node leaves LT_PARENT_STRUCT_UID at DBNull, which
                ' makes the new row a root.
                If (Not (parentLookupTableTreesRowByLookupTableTreesLookupTableTrees) Is Nothing) Then
                    ' A parent node's column 0 is its LT_STRUCT_UID. Example: a parent with
                    ' LT_STRUCT_UID P gives the child LT_PARENT_STRUCT_UID P.
                    columnValuesArray(2) = parentLookupTableTreesRowByLookupTableTreesLookupTableTrees(0)
                End If
                ' ItemArray is set on the detached row, so LT_VALUE_FULL still accepts a value
                ' here before it becomes read-only.
                rowLookupTableTreesRow.ItemArray = columnValuesArray
                ' Rows.Add checks key1 and each foreign key on its own. No constraint ties a
                ' node's LT_UID to its parent node's LT_UID.
                Me.Rows.Add(rowLookupTableTreesRow)
                Return rowLookupTableTreesRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByLT_STRUCT_UID(ByVal LT_STRUCT_UID As System.Guid) As LookupTableTreesRow
                ' LT_STRUCT_UID is unique across the whole table, so one key finds a node whatever
                ' its lookup table. Returns Nothing when none matches.
                Return CType(Me.Rows.Find(New Object() {LT_STRUCT_UID}),LookupTableTreesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Yields the nodes as Object in collection order, not in tree order.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the columns and key1 but no rows.
                Dim cln As LookupTableTreesDataTable = CType(MyBase.Clone,LookupTableTreesDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base class when it needs a new instance of this type.
                Return New LookupTableTreesDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Missing columns leave their fields Nothing instead of throwing.
                Me.columnLT_STRUCT_UID = MyBase.Columns("LT_STRUCT_UID")
                Me.columnLT_UID = MyBase.Columns("LT_UID")
                Me.columnLT_PARENT_STRUCT_UID = MyBase.Columns("LT_PARENT_STRUCT_UID")
                Me.columnLT_VALUE_DUR = MyBase.Columns("LT_VALUE_DUR")
                Me.columnLT_VALUE_NUM = MyBase.Columns("LT_VALUE_NUM")
                Me.columnLT_VALUE_DUR_FMT = MyBase.Columns("LT_VALUE_DUR_FMT")
                Me.columnLT_VALUE_DATE = MyBase.Columns("LT_VALUE_DATE")
                Me.columnLT_VALUE_TEXT = MyBase.Columns("LT_VALUE_TEXT")
                Me.columnLT_VALUE_PHONETIC = MyBase.Columns("LT_VALUE_PHONETIC")
                Me.columnLT_VALUE_DESC = MyBase.Columns("LT_VALUE_DESC")
                Me.columnLT_VALUE_SORT_INDEX = MyBase.Columns("LT_VALUE_SORT_INDEX")
                Me.columnLT_VALUE_LOCALIZED_COOKIE = MyBase.Columns("LT_VALUE_LOCALIZED_COOKIE")
                Me.columnLT_STRUCT_COOKIE = MyBase.Columns("LT_STRUCT_COOKIE")
                Me.columnLT_VALUE_FULL = MyBase.Columns("LT_VALUE_FULL")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' LT_STRUCT_UID is created first, so it sits at index 0. That is where the typed
                ' adder reads a parent node's key.
                Me.columnLT_STRUCT_UID = New DataColumn("LT_STRUCT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_STRUCT_UID)
                Me.columnLT_UID = New DataColumn("LT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_UID)
                ' LT_PARENT_STRUCT_UID keeps the default AllowDBNull of True, which lets root
                ' nodes exist.
                Me.columnLT_PARENT_STRUCT_UID = New DataColumn("LT_PARENT_STRUCT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_PARENT_STRUCT_UID)
                Me.columnLT_VALUE_DUR = New DataColumn("LT_VALUE_DUR", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DUR)
                Me.columnLT_VALUE_NUM = New DataColumn("LT_VALUE_NUM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_NUM)
                Me.columnLT_VALUE_DUR_FMT = New DataColumn("LT_VALUE_DUR_FMT", GetType(Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DUR_FMT)
                Me.columnLT_VALUE_DATE = New DataColumn("LT_VALUE_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DATE)
                Me.columnLT_VALUE_TEXT = New DataColumn("LT_VALUE_TEXT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_TEXT)
                Me.columnLT_VALUE_PHONETIC = New DataColumn("LT_VALUE_PHONETIC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_PHONETIC)
                Me.columnLT_VALUE_DESC = New DataColumn("LT_VALUE_DESC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DESC)
                Me.columnLT_VALUE_SORT_INDEX = New DataColumn("LT_VALUE_SORT_INDEX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_SORT_INDEX)
                Me.columnLT_VALUE_LOCALIZED_COOKIE = New DataColumn("LT_VALUE_LOCALIZED_COOKIE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_LOCALIZED_COOKIE)
                Me.columnLT_STRUCT_COOKIE = New DataColumn("LT_STRUCT_COOKIE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_STRUCT_COOKIE)
                Me.columnLT_VALUE_FULL = New DataColumn("LT_VALUE_FULL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_FULL)
                ' key1 is the table's primary key. LT_STRUCT_UID must be unique across every
                ' lookup table in the set, not just within one.
                Me.Constraints.Add(New UniqueConstraint("key1", New DataColumn() {Me.columnLT_STRUCT_UID}, true))
                Me.columnLT_STRUCT_UID.AllowDBNull = false
                Me.columnLT_STRUCT_UID.Unique = true
                ' LT_UID is required, so every node belongs to a lookup table.
                ' LT_PARENT_STRUCT_UID stays nullable so that root nodes can exist.
                Me.columnLT_UID.AllowDBNull = false
                ' LT_VALUE_FULL is read-only. Once a row is in the table, code cannot change it
                ' through the row setter. It is expected to come from loaded data.
                Me.columnLT_VALUE_FULL.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewLookupTableTreesRow() As LookupTableTreesRow
                ' A new node holds DBNull in every column. LT_STRUCT_UID and LT_UID must be set
                ' before it can be added.
                Return CType(Me.NewRow,LookupTableTreesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every node is created here, so the casts to LookupTableTreesRow hold, including
                ' in GetChildRows results.
                Return New LookupTableTreesRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Lets the base build typed arrays, such as the results of both
                ' GetLookupTableTreesRows methods.
                Return GetType(LookupTableTreesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LookupTableTreesRowChangedEvent) Is Nothing) Then
                    RaiseEvent LookupTableTreesRowChanged(Me, New LookupTableTreesRowChangeEvent(CType(e.Row,LookupTableTreesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LookupTableTreesRowChangingEvent) Is Nothing) Then
                    RaiseEvent LookupTableTreesRowChanging(Me, New LookupTableTreesRowChangeEvent(CType(e.Row,LookupTableTreesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' A cascading delete of a subtree raises this event once for each removed node.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LookupTableTreesRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LookupTableTreesRowDeleted(Me, New LookupTableTreesRowChangeEvent(CType(e.Row,LookupTableTreesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Handlers see each node while its values are still readable, including nodes
                ' removed by a cascade.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LookupTableTreesRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LookupTableTreesRowDeleting(Me, New LookupTableTreesRowChangeEvent(CType(e.Row,LookupTableTreesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveLookupTableTreesRow(ByVal row As LookupTableTreesRow)
                ' Takes the node out completely. With constraints enforced, its children go with
                ' it through the delete rule.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As LookupTableDataSet = New LookupTableDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Only this fixed value distinguishes this type from the other two tables' types.
                attribute2.FixedValue = "LookupTableTreesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same byte comparison of stored schemas as in the other two providers.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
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
                ' Reached when no stored schema matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LookupTablesRow
            Inherits DataRow
            
            ''' <summary>
            ''' The typed table is cached once at construction. Every accessor reads its columns
            ''' through it, so the table's column fields must be set.
            ''' </summary>
            Private tableLookupTables As LookupTablesDataTable
            
            ''' <summary>
            ''' Rows are created only through the table's NewRowFromBuilder, so Me.Table is already
            ''' the typed table when the cast below runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableLookupTables = CType(Me.Table,LookupTablesDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_UID() As System.Guid
                Get
                    ' No Try here. On a detached row whose LT_UID is still DBNull, the cast throws
                    ' InvalidCastException and not StrongTypingException.
                    Return CType(Me(Me.tableLookupTables.LT_UIDColumn),System.Guid)
                End Get
                Set
                    ' On a row in the table, a new value cascades to its masks and nodes. A value
                    ' already used by another row raises ConstraintException.
                    Me(Me.tableLookupTables.LT_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_NAME() As String
                Get
                    ' With no Try, reading a DBNull name, possible only on a detached row, throws
                    ' InvalidCastException directly.
                    Return CType(Me(Me.tableLookupTables.LT_NAMEColumn),String)
                End Get
                Set
                    Me(Me.tableLookupTables.LT_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_SORT_ORDER_ENUM() As Byte
                Get
                    Try 
                        ' A DBNull value makes CType throw InvalidCastException, which is rethrown
                        ' as StrongTypingException with the original inside. Check
                        ' IsLT_SORT_ORDER_ENUMNull first.
                        Return CType(Me(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn),Byte)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_SORT_ORDER_ENUM' in table 'LookupTables' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes only a Byte. To store DBNull, call
                    ' SetLT_SORT_ORDER_ENUMNull.
                    Me(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_PRIMARY_LCID() As Integer
                Get
                    Try 
                        ' This column has no default, so a fresh row throws here until a value is
                        ' set.
                        Return CType(Me(Me.tableLookupTables.LT_PRIMARY_LCIDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_PRIMARY_LCID' in table 'LookupTables' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTables.LT_PRIMARY_LCIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_FILL_ALL_LEVELS() As Boolean
                Get
                    Try 
                        ' A fresh row reads False here from the column default, so this getter
                        ' throws only after SetLT_FILL_ALL_LEVELSNull.
                        Return CType(Me(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_FILL_ALL_LEVELS' in table 'LookupTables' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_CHECKOUTBY() As System.Guid
                Get
                    Try 
                        ' The column is read-only, so reading always works, but the setter below
                        ' throws ReadOnlyException once the row is in the table.
                        Return CType(Me(Me.tableLookupTables.LT_CHECKOUTBYColumn),System.Guid)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_CHECKOUTBY' in table 'LookupTables' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Works only on a detached row, because the column is read-only.
                    Me(Me.tableLookupTables.LT_CHECKOUTBYColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_CHECKOUTDATE() As Date
                Get
                    Try 
                        ' Same read-only rule as LT_CHECKOUTBY. DBNull surfaces as
                        ' StrongTypingException.
                        Return CType(Me(Me.tableLookupTables.LT_CHECKOUTDATEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_CHECKOUTDATE' in table 'LookupTables' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTables.LT_CHECKOUTDATEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MOD_DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTables.MOD_DATEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MOD_DATE' in table 'LookupTables' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Works only before the row is added, because MOD_DATE is read-only.
                    Me(Me.tableLookupTables.MOD_DATEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_SORT_ORDER_ENUMNull() As Boolean
                ' Returns True for DBNull. Calling it before the getter avoids the
                ' StrongTypingException path.
                Return Me.IsNull(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_SORT_ORDER_ENUMNull()
                ' System.Convert.DBNull is DBNull.Value, the marker the Is...Null methods test
                ' for.
                Me(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_PRIMARY_LCIDNull() As Boolean
                Return Me.IsNull(Me.tableLookupTables.LT_PRIMARY_LCIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_PRIMARY_LCIDNull()
                Me(Me.tableLookupTables.LT_PRIMARY_LCIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_FILL_ALL_LEVELSNull() As Boolean
                Return Me.IsNull(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_FILL_ALL_LEVELSNull()
                Me(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_CHECKOUTBYNull() As Boolean
                Return Me.IsNull(Me.tableLookupTables.LT_CHECKOUTBYColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_CHECKOUTBYNull()
                ' The read-only rule applies here too, so clearing this column on an added row
                ' throws like the setter.
                Me(Me.tableLookupTables.LT_CHECKOUTBYColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_CHECKOUTDATENull() As Boolean
                Return Me.IsNull(Me.tableLookupTables.LT_CHECKOUTDATEColumn)
            End Function
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function GetLookupTableTreesRows() As LookupTableTreesRow()
                ' The relation is found by name in this table's ChildRelations. If it was removed,
                ' an empty array comes back instead of an error.
                If (Me.Table.ChildRelations("LookupTablesLookupTableTrees") Is Nothing) Then
                    ' New LookupTableTreesRow(-1) {} is a zero-length array.
                    Return New LookupTableTreesRow(-1) {}
                Else
                    ' Since the relation links on LT_UID, this returns every node of the lookup
                    ' table, roots and descendants alike. The cast holds because the base builds
                    ' the array with the child table's row type.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTablesLookupTableTrees")),LookupTableTreesRow())
                End If
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function GetLookupTableMasksRows() As LookupTableMasksRow()
                ' Same by-name lookup for the masks relation, with an empty array when it is
                ' missing.
                If (Me.Table.ChildRelations("LookupTablesLookupTableMasks") Is Nothing) Then
                    Return New LookupTableMasksRow(-1) {}
                Else
                    ' Example: a lookup table with mask levels 1, 2 and 3 returns three
                    ' LookupTableMasksRow objects.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTablesLookupTableMasks")),LookupTableMasksRow())
                End If
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LookupTableMasksRow
            Inherits DataRow
            
            Private tableLookupTableMasks As LookupTableMasksDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast holds because only the masks table's NewRowFromBuilder constructs this
                ' type.
                Me.tableLookupTableMasks = CType(Me.Table,LookupTableMasksDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_UID() As System.Guid
                Get
                    ' No Try. LT_UID is a key column, but a detached row that has not been set yet
                    ' still holds DBNull and throws InvalidCastException.
                    Return CType(Me(Me.tableLookupTableMasks.LT_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableLookupTableMasks.LT_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_MASK_STRUCT_LEVEL() As Integer
                Get
                    ' Second key column. Same behavior as LT_UID on a detached row.
                    Return CType(Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_LEVELColumn),Integer)
                End Get
                Set
                    Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_LEVELColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_MASK_STRUCT_TYPE_ENUM() As Byte
                Get
                    Try 
                        ' The type enum has no default, so a freshly created mask row throws
                        ' StrongTypingException here until it is set.
                        Return CType(Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_TYPE_ENUMColumn),Byte)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_MASK_STRUCT_TYPE_ENUM' in table 'LookupTableMasks' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_TYPE_ENUMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_MASK_STRUCT_LENGTH() As Integer
                Get
                    Try 
                        ' A fresh row reads 0 here from the column default.
                        Return CType(Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_LENGTHColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_MASK_STRUCT_LENGTH' in table 'LookupTableMasks' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_LENGTHColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_MASK_VALUE_SEPARATOR() As String
                Get
                    Try 
                        ' The column has a default, so this throws only after
                        ' SetLT_MASK_VALUE_SEPARATORNull, or after loading data that left it
                        ' DBNull.
                        Return CType(Me(Me.tableLookupTableMasks.LT_MASK_VALUE_SEPARATORColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_MASK_VALUE_SEPARATOR' in table 'LookupTableMasks' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableMasks.LT_MASK_VALUE_SEPARATORColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LookupTablesRow() As LookupTablesRow
                Get
                    ' GetParentRow returns Nothing when no LookupTables row has this LT_UID, for
                    ' example while constraints are not enforced.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTablesLookupTableMasks")),LookupTablesRow)
                End Get
                Set
                    ' SetParentRow copies the parent's LT_UID into this row. Passing Nothing sets
                    ' it to DBNull, which the column's AllowDBNull setting of False rejects.
                    Me.SetParentRow(value, Me.Table.ParentRelations("LookupTablesLookupTableMasks"))
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_MASK_STRUCT_TYPE_ENUMNull() As Boolean
                ' Returns True for DBNull. Call it before the getter to avoid
                ' StrongTypingException.
                Return Me.IsNull(Me.tableLookupTableMasks.LT_MASK_STRUCT_TYPE_ENUMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_MASK_STRUCT_TYPE_ENUMNull()
                Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_TYPE_ENUMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_MASK_STRUCT_LENGTHNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableMasks.LT_MASK_STRUCT_LENGTHColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_MASK_STRUCT_LENGTHNull()
                Me(Me.tableLookupTableMasks.LT_MASK_STRUCT_LENGTHColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_MASK_VALUE_SEPARATORNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableMasks.LT_MASK_VALUE_SEPARATORColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_MASK_VALUE_SEPARATORNull()
                Me(Me.tableLookupTableMasks.LT_MASK_VALUE_SEPARATORColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LookupTableTreesRow
            Inherits DataRow
            
            Private tableLookupTableTrees As LookupTableTreesDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast holds because only the tree table's NewRowFromBuilder constructs this
                ' type.
                Me.tableLookupTableTrees = CType(Me.Table,LookupTableTreesDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_STRUCT_UID() As System.Guid
                Get
                    ' No Try. An unset key on a detached row throws InvalidCastException.
                    Return CType(Me(Me.tableLookupTableTrees.LT_STRUCT_UIDColumn),System.Guid)
                End Get
                Set
                    ' On a node in the table, a new key cascades to its children's
                    ' LT_PARENT_STRUCT_UID. A key already used anywhere in the table raises
                    ' ConstraintException.
                    Me(Me.tableLookupTableTrees.LT_STRUCT_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_UID() As System.Guid
                Get
                    ' Required column. An unset value on a detached row throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tableLookupTableTrees.LT_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_PARENT_STRUCT_UID() As System.Guid
                Get
                    Try 
                        ' Root nodes hold DBNull here, so this getter throws for them. Check
                        ' IsLT_PARENT_STRUCT_UIDNull first.
                        Return CType(Me(Me.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn),System.Guid)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_PARENT_STRUCT_UID' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' While constraints are enforced, a key that no node has is rejected by the
                    ' self foreign key.
                    Me(Me.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_DUR() As Integer
                Get
                    Try 
                        ' Nullable with no default, so a fresh node throws here until a value is
                        ' set.
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_DURColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_DUR' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_DURColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_NUM() As Decimal
                Get
                    Try 
                        ' Decimal column with no default. DBNull surfaces as
                        ' StrongTypingException.
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_NUMColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_NUM' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_NUMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_DUR_FMT() As Byte
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_DUR_FMTColumn),Byte)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_DUR_FMT' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_DUR_FMTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_DATEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_DATE' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_DATEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_TEXT() As String
                Get
                    Try 
                        ' String columns also throw on DBNull, because the cast from DBNull to
                        ' String fails.
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_TEXTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_TEXT' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_TEXTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_PHONETIC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_PHONETICColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_PHONETIC' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_PHONETICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_DESC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_DESCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_DESC' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_DESCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_SORT_INDEX() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_SORT_INDEXColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_SORT_INDEX' in table 'LookupTableTrees' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_SORT_INDEXColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_LOCALIZED_COOKIE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_LOCALIZED_COOKIEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_LOCALIZED_COOKIE' in table 'LookupTableTrees' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_VALUE_LOCALIZED_COOKIEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_STRUCT_COOKIE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLookupTableTrees.LT_STRUCT_COOKIEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_STRUCT_COOKIE' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTableTrees.LT_STRUCT_COOKIEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_VALUE_FULL() As String
                Get
                    Try 
                        ' Reading is always allowed. The column is read-only only for writes.
                        Return CType(Me(Me.tableLookupTableTrees.LT_VALUE_FULLColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LT_VALUE_FULL' in table 'LookupTableTrees' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter works only on a detached node. Once the node is in the table,
                    ' this throws ReadOnlyException.
                    Me(Me.tableLookupTableTrees.LT_VALUE_FULLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LookupTableTreesRowParent() As LookupTableTreesRow
                Get
                    ' Returns Nothing for a root node, whose LT_PARENT_STRUCT_UID is DBNull.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTableTreesLookupTableTrees")),LookupTableTreesRow)
                End Get
                Set
                    ' Setting a parent copies its LT_STRUCT_UID into LT_PARENT_STRUCT_UID. Passing
                    ' Nothing makes this node a root.
                    Me.SetParentRow(value, Me.Table.ParentRelations("LookupTableTreesLookupTableTrees"))
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LookupTablesRow() As LookupTablesRow
                Get
                    ' Uses the LT_UID relation. It returns Nothing only if no LookupTables row has
                    ' this LT_UID.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("LookupTablesLookupTableTrees")),LookupTablesRow)
                End Get
                Set
                    ' Copies the lookup table's LT_UID into this node. Passing Nothing sets
                    ' DBNull, which the column does not allow.
                    Me.SetParentRow(value, Me.Table.ParentRelations("LookupTablesLookupTableTrees"))
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_PARENT_STRUCT_UIDNull() As Boolean
                ' True marks a root node.
                Return Me.IsNull(Me.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_PARENT_STRUCT_UIDNull()
                ' Turns the node into a root. Its own children keep pointing at it and move with
                ' it.
                Me(Me.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_DURNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_DURColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_DURNull()
                Me(Me.tableLookupTableTrees.LT_VALUE_DURColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_NUMNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_NUMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_NUMNull()
                Me(Me.tableLookupTableTrees.LT_VALUE_NUMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_DUR_FMTNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_DUR_FMTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_DUR_FMTNull()
                Me(Me.tableLookupTableTrees.LT_VALUE_DUR_FMTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_DATENull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_DATEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_DATENull()
                Me(Me.tableLookupTableTrees.LT_VALUE_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_TEXTNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_TEXTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_TEXTNull()
                Me(Me.tableLookupTableTrees.LT_VALUE_TEXTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_PHONETICNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_PHONETICColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_PHONETICNull()
                Me(Me.tableLookupTableTrees.LT_VALUE_PHONETICColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_DESCNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_DESCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_DESCNull()
                Me(Me.tableLookupTableTrees.LT_VALUE_DESCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_SORT_INDEXNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_SORT_INDEXColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_SORT_INDEXNull()
                Me(Me.tableLookupTableTrees.LT_VALUE_SORT_INDEXColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_LOCALIZED_COOKIENull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_LOCALIZED_COOKIEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_LOCALIZED_COOKIENull()
                Me(Me.tableLookupTableTrees.LT_VALUE_LOCALIZED_COOKIEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_STRUCT_COOKIENull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_STRUCT_COOKIEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_STRUCT_COOKIENull()
                Me(Me.tableLookupTableTrees.LT_STRUCT_COOKIEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLT_VALUE_FULLNull() As Boolean
                Return Me.IsNull(Me.tableLookupTableTrees.LT_VALUE_FULLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLT_VALUE_FULLNull()
                ' The read-only rule applies, so clearing LT_VALUE_FULL on a node in the table
                ' throws.
                Me(Me.tableLookupTableTrees.LT_VALUE_FULLColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function GetLookupTableTreesRows() As LookupTableTreesRow()
                ' Same by-name lookup, with an empty array when the self-relation is missing.
                If (Me.Table.ChildRelations("LookupTableTreesLookupTableTrees") Is Nothing) Then
                    Return New LookupTableTreesRow(-1) {}
                Else
                    ' Returns only the direct children, one level down. Walking a whole subtree
                    ' takes one call per node.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LookupTableTreesLookupTableTrees")),LookupTableTreesRow())
                End If
            End Function
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LookupTablesRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event arguments carrying the typed row and the action. Both are fixed at
            ''' construction.
            ''' </summary>
            Private eventRow As LookupTablesRow
            
            ''' <summary>
            ''' The action records the kind of change that raised the event, such as Add, Change or
            ''' Delete.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As LookupTablesRow, ByVal action As DataRowAction)
                MyBase.New
                ' The row reference is stored as given. For a Deleted event its current values can
                ' no longer be read.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As LookupTablesRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Lets a handler tell apart the kinds of change that share one event.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LookupTableMasksRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed row for the masks table's events. It is fixed at construction like the action.
            ''' </summary>
            Private eventRow As LookupTableMasksRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As LookupTableMasksRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Both values are fixed here and exposed only through read-only properties.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As LookupTableMasksRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LookupTableTreesRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed node for the tree table's events, set once at construction.
            ''' </summary>
            Private eventRow As LookupTableTreesRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As LookupTableTreesRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' During a cascade, each removed node gets its own event object.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As LookupTableTreesRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action recorded at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
