' Holds resource records in a strongly typed DataSet: a Resources table and four child tables
' (custom fields, calendar exceptions, rates and availabilities), each tied to Resources through
' RES_UID by a cascading foreign key and a navigable DataRelation. Every construction or
' XML-reading path first gets the tables into the base Tables collection, then calls InitVars so
' the typed fields point at the table and relation objects now held there. SchemaChanged re-runs
' InitVars whenever a table or relation is removed, so those cached references never outlive their
' objects. For XML exchange the schema can travel with the data, and GetTypedDataSetSchema adds
' the set's schema to a schema set only when a byte-identical copy is not already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ResourceWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("ResourceDataSet"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class ResourceDataSet
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Typed reference to the parent table. InitVars refreshes it by name, so it is Nothing
        ''' when a deserialized schema lacked a Resources table.
        ''' </summary>
        Private tableResources As ResourcesDataTable
        
        ''' <summary>
        ''' Child of Resources through RES_UID. Like the other table fields, InitClass fills it and
        ''' InitVars looks it up again by its table name.
        ''' </summary>
        Private tableResourceCustomFields As ResourceCustomFieldsDataTable
        
        ''' <summary>
        ''' Child of Resources through RES_UID. It is set and refreshed the same way as the other
        ''' table fields.
        ''' </summary>
        Private tableCalendarExceptions As CalendarExceptionsDataTable
        
        ''' <summary>
        ''' Child of Resources through RES_UID. It is set and refreshed the same way as the other
        ''' table fields.
        ''' </summary>
        Private tableResourceRates As ResourceRatesDataTable
        
        ''' <summary>
        ''' Child of Resources through RES_UID. It is set and refreshed the same way as the other
        ''' table fields.
        ''' </summary>
        Private tableResourceAvailabilities As ResourceAvailabilitiesDataTable
        
        ''' <summary>
        ''' InitVars finds this relation again by the name "ResourcesResourceCustomFields", so a
        ''' name change in InitClass must be matched there or this field becomes Nothing.
        ''' </summary>
        Private relationResourcesResourceCustomFields As DataRelation
        
        ''' <summary>
        ''' Found again by InitVars under the name "ResourcesCalendarExceptions".
        ''' </summary>
        Private relationResourcesCalendarExceptions As DataRelation
        
        ''' <summary>
        ''' Found again by InitVars under the name "ResourcesResourceRates".
        ''' </summary>
        Private relationResourcesResourceRates As DataRelation
        
        ''' <summary>
        ''' Found again by InitVars under the name "ResourcesResourceAvailabilities".
        ''' </summary>
        Private relationResourcesResourceAvailabilities As DataRelation
        
        ''' <summary>
        ''' The base DataSet does not store this value. Clone copies it by hand for that reason, and
        ''' InitClass sets it to IncludeSchema again.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The empty set is built inside BeginInit/EndInit. The schema handler is attached only
            ' after InitClass has added every table and relation.
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' One handler watches both collections. Only removals matter to it (see
            ' SchemaChanged).
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' False tells the base constructor not to build the schema itself, because the
            ' branches below do that work.
            MyBase.New(info, context, false)
            ' In the binary format the base has already restored the typed tables and their
            ' columns. So InitVars(False) only rebinds the dataset-level fields and does not
            ' re-initialize each table.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' In the XML format the schema arrives as a string under the "XmlSchema" key. It is
            ' read either into a scratch set or straight into this one, depending on the mode.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' With IncludeSchema the schema goes into a scratch DataSet, and each known table is
            ' wrapped in its typed class through the copy constructor, which copies settings but
            ' no columns. Merge then adds the columns, constraints and relations from the scratch
            ' set.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' A table absent from the incoming schema is skipped, not created, so after
                ' InitVars its field and accessor return Nothing.
                If (Not (ds.Tables("Resources")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourcesDataTable(ds.Tables("Resources")))
                End If
                If (Not (ds.Tables("ResourceCustomFields")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourceCustomFieldsDataTable(ds.Tables("ResourceCustomFields")))
                End If
                If (Not (ds.Tables("CalendarExceptions")) Is Nothing) Then
                    MyBase.Tables.Add(New CalendarExceptionsDataTable(ds.Tables("CalendarExceptions")))
                End If
                If (Not (ds.Tables("ResourceRates")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourceRatesDataTable(ds.Tables("ResourceRates")))
                End If
                If (Not (ds.Tables("ResourceAvailabilities")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourceAvailabilitiesDataTable(ds.Tables("ResourceAvailabilities")))
                End If
                ' InitClass never runs on this path, so the dataset-level settings come only from
                ' the serialized schema.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add lets Merge create the columns and relations the empty
                ' typed tables do not yet have.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The parameterless overload also makes each typed table bind its column fields to
                ' the columns Merge just added.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema is complete, so every value has a column to
            ' land in.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last, so removals during reconstruction do not trigger
            ' InitVars.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Each table accessor returns the cached field, not a fresh lookup. Its value is whatever
        ''' the last InitVars found, and the Browsable/Content attributes keep it out of the
        ''' property grid while letting designers persist its contents.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Resources() As ResourcesDataTable
            Get
                ' This is Nothing if the table was missing from a deserialized schema.
                Return Me.tableResources
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property ResourceCustomFields() As ResourceCustomFieldsDataTable
            Get
                ' This is Nothing if the table was missing from a deserialized schema.
                Return Me.tableResourceCustomFields
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property CalendarExceptions() As CalendarExceptionsDataTable
            Get
                ' This is Nothing if the table was missing from a deserialized schema.
                Return Me.tableCalendarExceptions
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property ResourceRates() As ResourceRatesDataTable
            Get
                ' This is Nothing if the table was missing from a deserialized schema.
                Return Me.tableResourceRates
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property ResourceAvailabilities() As ResourceAvailabilitiesDataTable
            Get
                ' This is Nothing if the table was missing from a deserialized schema.
                Return Me.tableResourceAvailabilities
            End Get
        End Property
        
        ''' <summary>
        ''' This override keeps the mode in a local field. Decisions made while reading a stream
        ''' come from DetermineSchemaSerializationMode on the incoming data, not from this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows exists only to attach the Hidden attribute. The collection returned is the base
        ''' one, unchanged, so callers holding a plain DataSet variable see the same object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Shadowed for the same reason as Tables: the collection is the base one and only designer
        ''' visibility changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' The base class can ask the derived class to build its own schema through this override.
        ''' Unlike the public constructor, it does not attach the SchemaChanged handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' DataSet.Clone copies structure but not rows, and returns an instance of this type.
            ' Its typed fields still have to be pointed at the copy's own tables.
            Dim cln As ResourceDataSet = CType(MyBase.Clone,ResourceDataSet)
            cln.InitVars
            ' The base does not carry this mode across, so it is copied explicitly.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps designers from persisting the Tables collection, since InitClass
        ''' recreates it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As System.Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Relations are likewise rebuilt by InitClass, so designers do not persist them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As System.Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' This handles XML deserialization of the set. The mode is detected from the incoming XML,
        ''' and the reader is consumed in either branch.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the existing tables and relations, so the typed tables are rebuilt
                ' from the incoming schema rather than the InitClass defaults.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' The scratch set reads both schema and rows, so the Merge below carries the data
                ' in as well as the structure.
                ds.ReadXml(reader)
                If (Not (ds.Tables("Resources")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourcesDataTable(ds.Tables("Resources")))
                End If
                If (Not (ds.Tables("ResourceCustomFields")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourceCustomFieldsDataTable(ds.Tables("ResourceCustomFields")))
                End If
                If (Not (ds.Tables("CalendarExceptions")) Is Nothing) Then
                    MyBase.Tables.Add(New CalendarExceptionsDataTable(ds.Tables("CalendarExceptions")))
                End If
                If (Not (ds.Tables("ResourceRates")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourceRatesDataTable(ds.Tables("ResourceRates")))
                End If
                If (Not (ds.Tables("ResourceAvailabilities")) Is Nothing) Then
                    MyBase.Tables.Add(New ResourceAvailabilitiesDataTable(ds.Tables("ResourceAvailabilities")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Rows and missing schema parts flow from the scratch set into the typed tables.
                ' The old tables were removed by Reset, so nothing from before the call survives.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an inline schema, the rows are read into the tables that already exist
                ' here. InitVars then rebinds the fields in case the table set changed.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' The schema is written to memory and parsed back, which turns the set's own schema output
        ''' into an XmlSchema object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The writer leaves the stream at its end, so it is rewound to let the reader start at
            ' the first byte.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' The default form also rebinds each table's column fields, which the paths that add or
        ''' merge columns need.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Each typed field is refreshed by name from the base collections. A missing name yields
        ''' Nothing, while a table of the right name but plain DataTable type makes CType throw
        ''' InvalidCastException. When initTable is False, tables are assumed to have bound their
        ''' own columns already.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableResources = CType(MyBase.Tables("Resources"),ResourcesDataTable)
            If (initTable = true) Then
                If (Not (Me.tableResources) Is Nothing) Then
                    Me.tableResources.InitVars
                End If
            End If
            Me.tableResourceCustomFields = CType(MyBase.Tables("ResourceCustomFields"),ResourceCustomFieldsDataTable)
            If (initTable = true) Then
                If (Not (Me.tableResourceCustomFields) Is Nothing) Then
                    Me.tableResourceCustomFields.InitVars
                End If
            End If
            Me.tableCalendarExceptions = CType(MyBase.Tables("CalendarExceptions"),CalendarExceptionsDataTable)
            If (initTable = true) Then
                If (Not (Me.tableCalendarExceptions) Is Nothing) Then
                    Me.tableCalendarExceptions.InitVars
                End If
            End If
            Me.tableResourceRates = CType(MyBase.Tables("ResourceRates"),ResourceRatesDataTable)
            If (initTable = true) Then
                If (Not (Me.tableResourceRates) Is Nothing) Then
                    Me.tableResourceRates.InitVars
                End If
            End If
            Me.tableResourceAvailabilities = CType(MyBase.Tables("ResourceAvailabilities"),ResourceAvailabilitiesDataTable)
            If (initTable = true) Then
                If (Not (Me.tableResourceAvailabilities) Is Nothing) Then
                    Me.tableResourceAvailabilities.InitVars
                End If
            End If
            ' Relations are looked up after all tables, and any name not present leaves its field
            ' Nothing without error.
            Me.relationResourcesResourceCustomFields = Me.Relations("ResourcesResourceCustomFields")
            Me.relationResourcesCalendarExceptions = Me.Relations("ResourcesCalendarExceptions")
            Me.relationResourcesResourceRates = Me.Relations("ResourcesResourceRates")
            Me.relationResourcesResourceAvailabilities = Me.Relations("ResourcesResourceAvailabilities")
        End Sub
        
        ''' <summary>
        ''' This builds the whole schema in a fixed order. Tables must be added before the
        ''' constraints, because each ForeignKeyConstraint takes the RES_UID column objects of both
        ''' parent and child.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ResourceDataSet"
            Me.Prefix = ""
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ResourceDataSet/"
            ' With enforcement on, adding a child row whose RES_UID matches no Resources row
            ' raises an error instead of leaving an orphan.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableResources = New ResourcesDataTable()
            MyBase.Tables.Add(Me.tableResources)
            Me.tableResourceCustomFields = New ResourceCustomFieldsDataTable()
            MyBase.Tables.Add(Me.tableResourceCustomFields)
            Me.tableCalendarExceptions = New CalendarExceptionsDataTable()
            MyBase.Tables.Add(Me.tableCalendarExceptions)
            Me.tableResourceRates = New ResourceRatesDataTable()
            MyBase.Tables.Add(Me.tableResourceRates)
            Me.tableResourceAvailabilities = New ResourceAvailabilitiesDataTable()
            MyBase.Tables.Add(Me.tableResourceAvailabilities)
            ' One variable is reused for each of the four constraints. Each is added to the child
            ' table's Constraints and its rules set right after.
            Dim fkc As ForeignKeyConstraint
            fkc = New ForeignKeyConstraint("ResourcesResourceCustomFields", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableResourceCustomFields.RES_UIDColumn})
            Me.tableResourceCustomFields.Constraints.Add(fkc)
            ' AcceptRejectRule.None means AcceptChanges or RejectChanges on a Resources row does
            ' not spread to its children. The Cascade rules do spread: deleting a Resources row
            ' deletes every row in this child table with the same RES_UID, and changing a parent's
            ' RES_UID rewrites those children to the new value.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade
            fkc = New ForeignKeyConstraint("ResourcesCalendarExceptions", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableCalendarExceptions.RES_UIDColumn})
            Me.tableCalendarExceptions.Constraints.Add(fkc)
            ' Same rules for calendar exceptions: deletes and key changes cascade, accept/reject
            ' does not.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade
            fkc = New ForeignKeyConstraint("ResourcesResourceRates", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableResourceRates.RES_UIDColumn})
            Me.tableResourceRates.Constraints.Add(fkc)
            ' Same rules for rates: deleting a resource removes all its rate rows.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade
            fkc = New ForeignKeyConstraint("ResourcesResourceAvailabilities", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableResourceAvailabilities.RES_UIDColumn})
            Me.tableResourceAvailabilities.Constraints.Add(fkc)
            ' Same rules for availabilities: deleting a resource removes all its availability
            ' rows.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade
            ' The relations reuse the constraint names and pass createConstraints False, because
            ' the matching foreign keys already exist. Their role is parent/child navigation
            ' between rows.
            Me.relationResourcesResourceCustomFields = New DataRelation("ResourcesResourceCustomFields", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableResourceCustomFields.RES_UIDColumn}, false)
            Me.Relations.Add(Me.relationResourcesResourceCustomFields)
            Me.relationResourcesCalendarExceptions = New DataRelation("ResourcesCalendarExceptions", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableCalendarExceptions.RES_UIDColumn}, false)
            Me.Relations.Add(Me.relationResourcesCalendarExceptions)
            Me.relationResourcesResourceRates = New DataRelation("ResourcesResourceRates", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableResourceRates.RES_UIDColumn}, false)
            Me.Relations.Add(Me.relationResourcesResourceRates)
            Me.relationResourcesResourceAvailabilities = New DataRelation("ResourcesResourceAvailabilities", New DataColumn() {Me.tableResources.RES_UIDColumn}, New DataColumn() {Me.tableResourceAvailabilities.RES_UIDColumn}, false)
            Me.Relations.Add(Me.relationResourcesResourceAvailabilities)
        End Sub
        
        ''' <summary>
        ''' This and the four methods after it return False, so designers never persist table
        ''' contents through the typed properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeResources() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeResourceCustomFields() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeCalendarExceptions() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeResourceRates() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeResourceAvailabilities() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute on the class names this method. It describes the set as
        ''' a sequence holding one xs:any element in the set's namespace, and it registers the full
        ''' set schema in xs at most once per identical content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance supplies the namespace and the schema, so each call builds the
            ' full set once.
            Dim ds As ResourceDataSet = New ResourceDataSet()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema already registered under the same target namespace counts as a duplicate
            ' only if it serializes to exactly the same bytes as this one.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1. Each registered schema for
                    ' that namespace is serialized into s2 in turn.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so one stream can be reused for every candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out equality without reading any bytes. For
                        ' example, 1200 bytes against 1180 skips straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams together, and the loop stops at the
                            ' first differing pair or when s1 is used up. If both are 1200 bytes
                            ' and byte 40 differs, s1 ends at position 40, short of 1200, so the
                            ' schema is not a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already present, so it is not added
                                ' again. The Finally block still closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This runs on both the early return and the normal exit, so the memory
                    ' streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' With no byte-identical match, the schema is added. That includes the case where a
            ' different schema already uses the same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Partial Class ResourcesDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' The key column of the table: InitClass ties all four child tables to it through
            ''' their own RES_UID columns. This and the other column fields are bound by the table's
            ''' InitVars.
            ''' </summary>
            Private columnRES_UID As System.Data.DataColumn
            
            Private columnRES_ID As System.Data.DataColumn
            
            Private columnRES_TYPE As System.Data.DataColumn
            
            Private columnRES_HAS_NOTES As System.Data.DataColumn
            
            Private columnRES_CAN_LEVEL As System.Data.DataColumn
            
            Private columnRES_ACCRUE_AT As System.Data.DataColumn
            
            Private columnRES_BOOKING_TYPE As System.Data.DataColumn
            
            Private columnRES_NAME As System.Data.DataColumn
            
            Private columnRES_INITIALS As System.Data.DataColumn
            
            Private columnRES_PHONETICS As System.Data.DataColumn
            
            Private columnRES_MATERIAL_LABEL As System.Data.DataColumn
            
            Private columnRES_RTF_NOTES As System.Data.DataColumn
            
            Private columnWRES_ACCOUNT As System.Data.DataColumn
            
            Private columnRES_IS_WINDOWS_USER As System.Data.DataColumn
            
            Private columnWRES_EMAIL As System.Data.DataColumn
            
            Private columnWRES_EMAIL_LANGUAGE As System.Data.DataColumn
            
            Private columnRES_CHECKOUTBY As System.Data.DataColumn
            
            Private columnRES_CHECKOUTDATE As System.Data.DataColumn
            
            Private columnRES_HYPERLINK_FRIENDLY_NAME As System.Data.DataColumn
            
            Private columnRES_HYPERLINK_ADDRESS As System.Data.DataColumn
            
            Private columnRES_HYPERLINK_SUB_ADDRESS As System.Data.DataColumn
            
            Private columnRES_CODE As System.Data.DataColumn
            
            Private columnRES_GROUP As System.Data.DataColumn
            
            Private columnRES_EXTERNAL_ID As System.Data.DataColumn
            
            Private columnRES_TIMESHEET_MGR_UID As System.Data.DataColumn
            
            Private columnRES_DEF_ASSN_OWNER As System.Data.DataColumn
            
            Private columnRES_HIRE_DATE As System.Data.DataColumn
            
            Private columnRES_TERMINATION_DATE As System.Data.DataColumn
            
            Private columnRES_IS_TEAM As System.Data.DataColumn
            
            Private columnRES_COST_CENTER As System.Data.DataColumn
            
            Private columnRES_NOTES As System.Data.DataColumn
            
            Private columnBaseCalendarUniqueId As System.Data.DataColumn
            
            Private columnCREATED_DATE As System.Data.DataColumn
            
            Private columnMOD_DATE As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Resources"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by object identity.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_HAS_NOTESColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_HAS_NOTES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_CAN_LEVELColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_CAN_LEVEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_ACCRUE_ATColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_ACCRUE_AT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_BOOKING_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_BOOKING_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_INITIALSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_INITIALS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_PHONETICSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_PHONETICS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_MATERIAL_LABELColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_MATERIAL_LABEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_RTF_NOTESColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_RTF_NOTES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WRES_ACCOUNTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWRES_ACCOUNT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_IS_WINDOWS_USERColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_IS_WINDOWS_USER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WRES_EMAILColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWRES_EMAIL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WRES_EMAIL_LANGUAGEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWRES_EMAIL_LANGUAGE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_CHECKOUTBYColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_CHECKOUTBY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_CHECKOUTDATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_CHECKOUTDATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_HYPERLINK_FRIENDLY_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_HYPERLINK_FRIENDLY_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_HYPERLINK_ADDRESSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_HYPERLINK_ADDRESS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_HYPERLINK_SUB_ADDRESSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_HYPERLINK_SUB_ADDRESS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_CODEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_CODE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_GROUPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_GROUP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_EXTERNAL_IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_EXTERNAL_ID
                End Get
            End Property
            
            ''' <summary>
            ''' This and the next three events carry ResourcesRowChangeEventHandler delegates. They
            ''' are the typed counterparts of the table's row change events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
            Public Event ResourcesRowChanging As ResourcesRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
            Public Event ResourcesRowChanged As ResourcesRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
            Public Event ResourcesRowDeleting As ResourcesRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
            Public Event ResourcesRowDeleted As ResourcesRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
