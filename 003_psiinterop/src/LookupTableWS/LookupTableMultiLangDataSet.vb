' Holds lookup-table data as six linked tables: lookup tables, mask structures, mask values,
' structures, values and languages. Six foreign keys and six matching relations tie them together,
' mostly through LT_UID. InitClass builds the whole schema for a new instance. InitVars re-binds
' the typed table and relation fields to whatever the base collections hold after deserialization,
' cloning, XML reads or removals. The serialization constructor and ReadXmlSerializable either
' rebuild typed tables from an embedded schema and merge data into them, or read the schema or XML
' straight into this instance. GetTypedDataSetSchema gives XML serialization the schema, adding it
' to a schema set only when no matching copy is already there.
Option Strict Off
Option Explicit On

Namespace LookupTableWS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LookupTableMultiLangDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class LookupTableMultiLangDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The typed table fields are cached references into MyBase.Tables. They stay correct only if
    ''' InitVars runs again after that collection changes, and a field is Nothing when no table of
    ''' that name is present.
    ''' </summary>
    Private tableLookupTables As LookupTablesDataTable
    
    Private tableLookupTableMaskStructures As LookupTableMaskStructuresDataTable
    
    Private tableLookupTableMaskValues As LookupTableMaskValuesDataTable
    
    Private tableLookupTableStructures As LookupTableStructuresDataTable
    
    Private tableLookupTableValues As LookupTableValuesDataTable
    
    Private tableLookupTableLanguages As LookupTableLanguagesDataTable
    
    ''' <summary>
    ''' Each relation field mirrors one foreign key from InitClass. InitVars finds them by name, so
    ''' renaming a relation in InitClass without the same change in InitVars leaves its field
    ''' Nothing.
    ''' </summary>
    Private relationLookupTablesLookupTableMaskStructures As Global.System.Data.DataRelation
    
    Private relationLookupTableMaskStructuresLookupTableMaskValues As Global.System.Data.DataRelation
    
    Private relationLookupTableStructuresLookupTableStructures As Global.System.Data.DataRelation
    
    Private relationLookupTablesLookupTableStructures As Global.System.Data.DataRelation
    
    Private relationLookupTableStructuresLookupTableValues As Global.System.Data.DataRelation
    
    Private relationLookupTablesLookupTableLanguages As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' IncludeSchema is the default, so serialized output carries the schema that the deserializing
    ''' paths use to rebuild typed tables.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the tables, constraints and relations are
        ' added as one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass. The adds InitClass makes therefore never
        ' reach SchemaChanged, which only reacts to later removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false means the base constructor does not build the schema. The code below
        ' restores it in one of two ways.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the typed tables. InitVars(false) only
        ' re-binds the fields and skips each table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XmlSchema entry holds the schema as a string, and both branches below read it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the string is parsed into a scratch untyped DataSet. Each known
        ' table name is then wrapped in its typed class. A table absent from the schema is
        ' skipped, and its field and property later return Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("LookupTables")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTablesDataTable(ds.Tables("LookupTables")))
            End If
            If (Not (ds.Tables("LookupTableMaskStructures")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableMaskStructuresDataTable(ds.Tables("LookupTableMaskStructures")))
            End If
            If (Not (ds.Tables("LookupTableMaskValues")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableMaskValuesDataTable(ds.Tables("LookupTableMaskValues")))
            End If
            If (Not (ds.Tables("LookupTableStructures")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableStructuresDataTable(ds.Tables("LookupTableStructures")))
            End If
            If (Not (ds.Tables("LookupTableValues")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableValuesDataTable(ds.Tables("LookupTableValues")))
            End If
            If (Not (ds.Tables("LookupTableLanguages")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableLanguagesDataTable(ds.Tables("LookupTableLanguages")))
            End If
            ' Dataset-level settings are copied from the parsed schema before Merge, so the merged
            ' content takes the same name, namespace, locale, case rule and constraint
            ' enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables built from ds carry only names and settings, not columns. Merge
            ' with MissingSchemaAction.Add brings in the columns, constraints and relations from
            ' the schema. InitVars then re-binds every field, relations included, to the merged
            ' result.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With no embedded schema, the schema string is read directly into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the tables exist, so this call has to come after both
        ' branches above.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, the handlers are attached last, so the tables added while
        ' rebuilding do not trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Each typed table property returns its cached field. Callers get Nothing when the table was
    ''' missing from a deserialized schema, or after a removal when InitVars finds no table of that
    ''' name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LookupTables() As LookupTablesDataTable
        Get
            Return Me.tableLookupTables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LookupTableMaskStructures() As LookupTableMaskStructuresDataTable
        Get
            Return Me.tableLookupTableMaskStructures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LookupTableMaskValues() As LookupTableMaskValuesDataTable
        Get
            Return Me.tableLookupTableMaskValues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LookupTableStructures() As LookupTableStructuresDataTable
        Get
            Return Me.tableLookupTableStructures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LookupTableValues() As LookupTableValuesDataTable
        Get
            Return Me.tableLookupTableValues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LookupTableLanguages() As LookupTableLanguagesDataTable
        Get
            Return Me.tableLookupTableLanguages
        End Get
    End Property
    
    ''' <summary>
    ''' Backed by a private field rather than base storage, which is why Clone copies it across by
    ''' hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base collection only to hide it from designer serialization. It returns the same
    ''' DataTableCollection object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone produces a new instance of this class with copied schema. The clone's
        ' cached fields still have to be bound to its own table and relation objects, and InitVars
        ' does that.
        Dim cln As LookupTableMultiLangDataSet = CType(MyBase.Clone,LookupTableMultiLangDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps Tables from being persisted, because InitClass recreates every
        ' table.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning false keeps Relations from being persisted, because InitClass recreates every
        ' relation.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset clears the current tables and relations so the rebuilt typed tables do not clash
        ' with existing ones. Its removals also fire SchemaChanged, which re-runs InitVars.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml reads both the inline schema and the rows into ds, so the Merge below brings
            ' in data as well as structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("LookupTables")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTablesDataTable(ds.Tables("LookupTables")))
            End If
            If (Not (ds.Tables("LookupTableMaskStructures")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableMaskStructuresDataTable(ds.Tables("LookupTableMaskStructures")))
            End If
            If (Not (ds.Tables("LookupTableMaskValues")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableMaskValuesDataTable(ds.Tables("LookupTableMaskValues")))
            End If
            If (Not (ds.Tables("LookupTableStructures")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableStructuresDataTable(ds.Tables("LookupTableStructures")))
            End If
            If (Not (ds.Tables("LookupTableValues")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableValuesDataTable(ds.Tables("LookupTableValues")))
            End If
            If (Not (ds.Tables("LookupTableLanguages")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTableLanguagesDataTable(ds.Tables("LookupTableLanguages")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read into the existing typed tables. InitVars
            ' then refreshes every cached field.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back as an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound to 0, because the writer leaves it at the end and the reader would
        ' otherwise see no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form passes true, so each typed table found also runs its own
        ' InitVars.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table gives Nothing here. A table of that name that is not the typed class
        ' makes CType throw InvalidCastException.
        Me.tableLookupTables = CType(MyBase.Tables("LookupTables"),LookupTablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupTables) Is Nothing) Then
                Me.tableLookupTables.InitVars
            End If
        End If
        Me.tableLookupTableMaskStructures = CType(MyBase.Tables("LookupTableMaskStructures"),LookupTableMaskStructuresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupTableMaskStructures) Is Nothing) Then
                Me.tableLookupTableMaskStructures.InitVars
            End If
        End If
        Me.tableLookupTableMaskValues = CType(MyBase.Tables("LookupTableMaskValues"),LookupTableMaskValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupTableMaskValues) Is Nothing) Then
                Me.tableLookupTableMaskValues.InitVars
            End If
        End If
        Me.tableLookupTableStructures = CType(MyBase.Tables("LookupTableStructures"),LookupTableStructuresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupTableStructures) Is Nothing) Then
                Me.tableLookupTableStructures.InitVars
            End If
        End If
        Me.tableLookupTableValues = CType(MyBase.Tables("LookupTableValues"),LookupTableValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupTableValues) Is Nothing) Then
                Me.tableLookupTableValues.InitVars
            End If
        End If
        Me.tableLookupTableLanguages = CType(MyBase.Tables("LookupTableLanguages"),LookupTableLanguagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupTableLanguages) Is Nothing) Then
                Me.tableLookupTableLanguages.InitVars
            End If
        End If
        ' Relations are looked up by the names InitClass gives them, and a missing relation yields
        ' Nothing.
        Me.relationLookupTablesLookupTableMaskStructures = Me.Relations("LookupTablesLookupTableMaskStructures")
        Me.relationLookupTableMaskStructuresLookupTableMaskValues = Me.Relations("LookupTableMaskStructuresLookupTableMaskValues")
        Me.relationLookupTableStructuresLookupTableStructures = Me.Relations("LookupTableStructuresLookupTableStructures")
        Me.relationLookupTablesLookupTableStructures = Me.Relations("LookupTablesLookupTableStructures")
        Me.relationLookupTableStructuresLookupTableValues = Me.Relations("LookupTableStructuresLookupTableValues")
        Me.relationLookupTablesLookupTableLanguages = Me.Relations("LookupTablesLookupTableLanguages")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' The namespace set here becomes the target namespace of the schema that
        ' GetTypedDataSetSchema emits and compares.
        Me.DataSetName = "LookupTableMultiLangDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/LookupTableMultiLang"& _ 
            "DataSet/"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' All tables are created and added before any constraint, because every constraint
        ' references columns of two tables.
        Me.tableLookupTables = New LookupTablesDataTable()
        MyBase.Tables.Add(Me.tableLookupTables)
        Me.tableLookupTableMaskStructures = New LookupTableMaskStructuresDataTable()
        MyBase.Tables.Add(Me.tableLookupTableMaskStructures)
        Me.tableLookupTableMaskValues = New LookupTableMaskValuesDataTable()
        MyBase.Tables.Add(Me.tableLookupTableMaskValues)
        Me.tableLookupTableStructures = New LookupTableStructuresDataTable()
        MyBase.Tables.Add(Me.tableLookupTableStructures)
        Me.tableLookupTableValues = New LookupTableValuesDataTable()
        MyBase.Tables.Add(Me.tableLookupTableValues)
        Me.tableLookupTableLanguages = New LookupTableLanguagesDataTable()
        MyBase.Tables.Add(Me.tableLookupTableLanguages)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' Parent columns come first and child columns second, and each constraint is added to the
        ' child table. With Cascade, deleting a LookupTables row with LT_UID X removes the
        ' mask-structure, structure and language rows whose LT_UID is X. Changing X to Y rewrites
        ' those child keys to Y.
        fkc = New Global.System.Data.ForeignKeyConstraint("LookupTablesLookupTableMaskStructures", New Global.System.Data.DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableMaskStructures.LT_UIDColumn})
        Me.tableLookupTableMaskStructures.Constraints.Add(fkc)
        ' None means AcceptChanges or RejectChanges on a parent row does not spread to its child
        ' rows.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' This is a two-column key, so a mask value belongs to one level of one mask structure. A
        ' value with LT_UID X and level 2 matches only the structure row with X and level 2.
        fkc = New Global.System.Data.ForeignKeyConstraint("LookupTableMaskStructuresLookupTableMaskValues", New Global.System.Data.DataColumn() {Me.tableLookupTableMaskStructures.LT_UIDColumn, Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LEVELColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableMaskValues.LT_UIDColumn, Me.tableLookupTableMaskValues.LT_MASK_STRUCT_LEVELColumn})
        Me.tableLookupTableMaskValues.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' This foreign key points the table at itself: LT_PARENT_STRUCT_UID refers to
        ' LT_STRUCT_UID. Deleting structure A cascades to B whose parent is A, then to C whose
        ' parent is B, so a whole subtree goes.
        fkc = New Global.System.Data.ForeignKeyConstraint("LookupTableStructuresLookupTableStructures", New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_STRUCT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_PARENT_STRUCT_UIDColumn})
        Me.tableLookupTableStructures.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("LookupTablesLookupTableStructures", New Global.System.Data.DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_UIDColumn})
        Me.tableLookupTableStructures.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Deleting one LookupTables row therefore cascades over two levels: its structures go, and
        ' then the values of those structures.
        fkc = New Global.System.Data.ForeignKeyConstraint("LookupTableStructuresLookupTableValues", New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_STRUCT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableValues.LT_STRUCT_UIDColumn})
        Me.tableLookupTableValues.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("LookupTablesLookupTableLanguages", New Global.System.Data.DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableLanguages.LT_UIDColumn})
        Me.tableLookupTableLanguages.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Each relation is created with createConstraints set to false because the matching
        ' foreign key was already added above. The relations add navigation between parent and
        ' child rows without a second constraint.
        Me.relationLookupTablesLookupTableMaskStructures = New Global.System.Data.DataRelation("LookupTablesLookupTableMaskStructures", New Global.System.Data.DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableMaskStructures.LT_UIDColumn}, false)
        Me.Relations.Add(Me.relationLookupTablesLookupTableMaskStructures)
        Me.relationLookupTableMaskStructuresLookupTableMaskValues = New Global.System.Data.DataRelation("LookupTableMaskStructuresLookupTableMaskValues", New Global.System.Data.DataColumn() {Me.tableLookupTableMaskStructures.LT_UIDColumn, Me.tableLookupTableMaskStructures.LT_MASK_STRUCT_LEVELColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableMaskValues.LT_UIDColumn, Me.tableLookupTableMaskValues.LT_MASK_STRUCT_LEVELColumn}, false)
        Me.Relations.Add(Me.relationLookupTableMaskStructuresLookupTableMaskValues)
        Me.relationLookupTableStructuresLookupTableStructures = New Global.System.Data.DataRelation("LookupTableStructuresLookupTableStructures", New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_STRUCT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_PARENT_STRUCT_UIDColumn}, false)
        Me.Relations.Add(Me.relationLookupTableStructuresLookupTableStructures)
        Me.relationLookupTablesLookupTableStructures = New Global.System.Data.DataRelation("LookupTablesLookupTableStructures", New Global.System.Data.DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_UIDColumn}, false)
        Me.Relations.Add(Me.relationLookupTablesLookupTableStructures)
        Me.relationLookupTableStructuresLookupTableValues = New Global.System.Data.DataRelation("LookupTableStructuresLookupTableValues", New Global.System.Data.DataColumn() {Me.tableLookupTableStructures.LT_STRUCT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableValues.LT_STRUCT_UIDColumn}, false)
        Me.Relations.Add(Me.relationLookupTableStructuresLookupTableValues)
        Me.relationLookupTablesLookupTableLanguages = New Global.System.Data.DataRelation("LookupTablesLookupTableLanguages", New Global.System.Data.DataColumn() {Me.tableLookupTables.LT_UIDColumn}, New Global.System.Data.DataColumn() {Me.tableLookupTableLanguages.LT_UIDColumn}, false)
        Me.Relations.Add(Me.relationLookupTablesLookupTableLanguages)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookupTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookupTableMaskStructures() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookupTableMaskValues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookupTableStructures() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookupTableValues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookupTableLanguages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger re-binding, so a cached field never keeps pointing at a detached
        ' table. Adding a table does not refresh the fields.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and produce its schema.
        Dim ds As LookupTableMultiLangDataSet = New LookupTableMultiLangDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type declares just an xs:any element in the dataset namespace. The full
        ' table schema travels separately in xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is compared byte for
        ' byte with this one before anything is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each candidate is written, so bytes from a longer
                    ' earlier candidate cannot remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Only candidates with the same serialized length are compared byte by byte;
                    ' others are skipped without reading.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Bytes are read in step from both streams until s1 ends or a pair
                        ' differs.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When the comparison reaches the end of s1, type is returned at once and
                        ' dsSchema is not added.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent from xs or no candidate matched, so this schema is
        ' added to the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LookupTablesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The table is named "LookupTables", the key that InitVars and both deserializing paths
        ''' use to find it. InitClass then runs inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LookupTables"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source DataSet's values. Otherwise the table keeps following whichever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, whatever the source DataSet's
            ' settings.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Four typed events cover the changing, changed, deleting and deleted stages of a row. All
        ''' four share the LookupTablesRowChangeEventHandler delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LookupTablesRowChanging As LookupTablesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LookupTablesRowChanged As LookupTablesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LookupTablesRowDeleting As LookupTablesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LookupTablesRowDeleted As LookupTablesRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
