' Holds a set of custom field definitions in memory as a typed DataSet with one table,
' CustomFields, which has 23 typed columns keyed by MD_PROP_UID, plus its typed row class and row
' event argument class. CustomFieldDataSet builds the table in InitClass and keeps a cached typed
' reference to it; InitVars refreshes that reference and is called again by Clone, by the
' serialization and XML reading code, and by a handler that reacts when a table or relation is
' removed. CustomFieldsDataTable caches its DataColumn objects the same way, creating them in
' InitClass or looking them up by name in InitVars. CustomFieldsRow reads and writes every value
' through those cached columns, and turns a DBNull read of a nullable column into a
' StrongTypingException. Two shared schema provider methods put the data set schema into an
' XmlSchemaSet so that XML serialization can describe the set and the table.
Option Strict Off
Option Explicit On

Namespace CustomFieldsWS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CustomFieldDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CustomFieldDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the CustomFields table inside Tables. It is a cached copy, so any code that
    ''' replaces or removes that table must call InitVars afterwards, or the CustomFields property
    ''' returns a stale table or Nothing.
    ''' </summary>
    Private tableCustomFields As CustomFieldsDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts at IncludeSchema, and
    ''' InitClass sets the same value again. Clone copies it by hand because the base clone does not
    ''' know about this private field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty data set with the fixed schema. InitClass runs between BeginInit and
    ''' EndInit, so the schema is set up as a single initialization. Only after that is
    ''' SchemaChanged hooked to Tables and Relations, so that later removals refresh
    ''' tableCustomFields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections. SchemaChanged acts only on Remove, so the
        ' Add of CustomFields made during InitClass would not trigger a refresh even if the
        ' handler were attached earlier.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Serialization constructor. The base call passes False, so the base does not build a schema
    ''' itself. The constructor then takes one of two routes, depending on whether the payload was
    ''' written in binary form or as XML with a schema string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary route. The CustomFields table is read back from the Tables that the base
        ' constructor filled. InitVars(False) leaves the table's column fields alone;
        ' CustomFieldsDataTable's own serialization constructor calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Leaves before the XML route, which is why the removal handlers are attached here
            ' separately: the shared hookup at the end of the method is skipped.
            Return
        End If
        ' The XML route expects the schema as a string stored under the key XmlSchema. If that key
        ' is missing, SerializationInfo.GetValue throws a SerializationException.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first parsed into a scratch DataSet. Only its
        ' CustomFields table is turned into a typed table, and the set-level properties are then
        ' copied from the scratch set one at a time.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A schema without a CustomFields table is accepted. No typed table is added, and
            ' InitVars later leaves tableCustomFields as Nothing, so the CustomFields property
            ' returns Nothing.
            If (Not (ds.Tables("CustomFields")) Is Nothing) Then
                ' The Friend CustomFieldsDataTable constructor copies only table-level settings
                ' such as the name, locale and prefix, not columns. The columns arrive through the
                ' Merge below, which uses MissingSchemaAction.Add.
                MyBase.Tables.Add(New CustomFieldsDataTable(ds.Tables("CustomFields")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge is called with preserveChanges False and MissingSchemaAction.Add. It copies
            ' the columns, constraints and any other tables from the scratch set into this
            ' instance, filling the typed table that was added without columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Refreshes tableCustomFields and, through the table's InitVars, every cached column,
            ' now that Merge has added the columns by name.
            Me.InitVars
        Else
            ' Any other mode reads the schema directly into this instance instead of going through
            ' a scratch set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data carried in info into the schema just built. It must come after the
        ' schema is built, because rows can only be stored once their columns exist.
        Me.GetSerializationData(info, context)
        ' The removal handlers are attached last, so nothing in the setup above can trigger a
        ' refresh part way through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the single table. It can be Nothing after the table has been removed,
    ''' or when a deserialized schema had no CustomFields table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomFields() As CustomFieldsDataTable
        Get
            Return Me.tableCustomFields
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a plain field, so the value can be copied by Clone and set
    ''' by designers. Incoming data is read according to DetermineSchemaSerializationMode, not
    ''' according to this property.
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
    ''' Shadows the base Tables only to hide it from designer serialization. It returns the same
    ''' collection, so adding or removing tables through it still fires SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this returns the base Relations collection unchanged and only hides it from
    ''' designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base DataSet hook for rebuilding the derived schema. It repeats the default constructor's
    ''' BeginInit, InitClass and EndInit, but does not attach the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the structure without the data. InitVars is then called on the clone
    ''' so that its tableCustomFields and cached columns point at the clone's own CustomFields
    ''' table. The serialization mode is copied separately because it lives in a private field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CustomFieldDataSet = CType(MyBase.Clone,CustomFieldDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False for both Tables and Relations keeps designers from writing out the untyped
    ''' collections; the table is reached through the typed CustomFields property instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Read path used by XML serialization. When the XML carries a schema, the set is Reset first.
    ''' That clears the CustomFields table added by the constructor; without it, Tables.Add would
    ''' find a second table with the same name and throw.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch set loads both the schema and the rows, so the Merge below
            ' brings in data as well as columns.
            ds.ReadXml(reader)
            ' Same hand-over as in the serialization constructor: a typed table with no columns is
            ' added here, and the Merge below fills it.
            If (Not (ds.Tables("CustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New CustomFieldsDataTable(ds.Tables("CustomFields")))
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
            ' Without a schema in the XML, the fixed schema already built by InitClass is kept,
            ' and ReadXml loads only data into it. InitVars then refreshes the typed references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the current schema into an XmlSchema object by writing it to memory and parsing it
    ''' back. Both schema provider methods use it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Without this, the reader would start at the end of the
        ' stream and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Refreshes both the table reference and the table's own column references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' initTable decides whether the table's own InitVars runs as well. Looking up the table by
    ''' name gives Nothing when no CustomFields table exists. The CType throws InvalidCastException
    ''' if a table with that name exists but is a plain DataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomFields = CType(MyBase.Tables("CustomFields"),CustomFieldsDataTable)
        If (initTable = true) Then
            ' Skipping a missing table keeps InitVars usable after CustomFields has been removed
            ' from the set.
            If (Not (Me.tableCustomFields) Is Nothing) Then
                Me.tableCustomFields.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the fixed set-level settings and adds a new CustomFields table with all of its columns.
    ''' Its only callers, the default constructor and InitializeDerivedDataSet, both run it between
    ''' BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CustomFieldDataSet"
        Me.Prefix = ""
        ' The same namespace is used as the xs:any namespace in GetTypedDataSetSchema and as the
        ' fixed namespace attribute in GetTypedTableSchema. Changing it therefore changes the XML
        ' contract of both.
        Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/CustomFieldDataS"& _ 
            "et/"
        ' With constraints enforced, the primary key on MD_PROP_UID and the non-null rules on the
        ' required columns are checked as rows are added.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless table constructor builds all the columns, so the table is complete
        ' before it joins Tables.
        Me.tableCustomFields = New CustomFieldsDataTable()
        MyBase.Tables.Add(Me.tableCustomFields)
    End Sub
    
    ''' <summary>
    ''' Designer hook for the CustomFields property. Returning False keeps the table out of designer
    ''' serialization, in line with ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomFields() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handler attached to both Tables and Relations, and it reacts only to removals. After a
    ''' removal the cached reference may point at a table that is no longer in the set, so InitVars
    ''' looks it up again; if CustomFields itself was removed, the reference becomes Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in XmlSchemaProviderAttribute. It returns a complex type that accepts
    ''' any element in the data set namespace, and makes sure the full data set schema is in xs. The
    ''' schema is added unless a copy that passes the stream comparison below is already registered
    ''' under the same target namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A temporary instance is created only to read its Namespace and its schema.
        Dim ds As CustomFieldDataSet = New CustomFieldDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when xs already holds a schema for this target namespace;
        ' otherwise the schema is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This set's schema is written once into s1. Each candidate from xs is written
                ' into s2, after SetLength(0) empties s2 so that nothing is left over from the
                ' previous candidate.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first. For example, a 4,100-byte candidate compared
                    ' with a 4,096-byte schema is skipped without reading a single byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams together, one byte at a time. The loop stops at the
                        ' end of s1 or at the first pair of bytes that differ.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' If s1 has been read to its end, the candidate counts as equal. The type
                        ' is returned without adding a second copy of the schema to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed whether the method returns from inside the loop or falls
                ' through to the add below.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no registered schema passed the comparison, or when none existed for the
        ' namespace. The data set schema is added to xs before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. It carries a CustomFieldsRowChangeEvent
    ''' instead of the base DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub CustomFieldsRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomFieldsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustomFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached DataColumn objects, one field for each of the 23 columns. InitClass creates them.
        ''' InitVars finds them again by name after the columns come from Merge, deserialization or
        ''' cloning. CustomFieldsRow reads every value through them.
        ''' </summary>
        Private columnMD_PROP_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_ID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_UID_SECONDARY As Global.System.Data.DataColumn
        
        Private columnMD_PROP_ID_SECONDARY As Global.System.Data.DataColumn
        
        Private columnMD_ENT_TYPE_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_NAME As Global.System.Data.DataColumn
        
        Private columnMD_LOOKUP_TABLE_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_IS_REQUIRED As Global.System.Data.DataColumn
        
        Private columnMD_AGGREGATION_TYPE_ENUM As Global.System.Data.DataColumn
        
        Private columnMD_PROP_TYPE_ENUM As Global.System.Data.DataColumn
        
        Private columnMD_PROP_DEFAULT_VALUE As Global.System.Data.DataColumn
        
        Private columnMD_PROP_IS_LEAF_NODE_ONLY As Global.System.Data.DataColumn
        
        Private columnMD_PROP_MAX_VALUES As Global.System.Data.DataColumn
        
        Private columnMD_PROP_USE_FOR_MATCHING As Global.System.Data.DataColumn
        
        Private columnMD_PROP_FORMULA As Global.System.Data.DataColumn
        
        Private columnMD_PROP_GRAPHICAL_INDICATOR As Global.System.Data.DataColumn
        
        Private columnMD_PROP_SUMM_GRAPHICAL_INDICATOR As Global.System.Data.DataColumn
        
        Private columnMD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR As Global.System.Data.DataColumn
        
        Private columnMD_PROP_GRAPHICAL_INDICATOR_TOOLTIP As Global.System.Data.DataColumn
        
        Private columnMD_PROP_ROLLDOWN_TO_ASSN As Global.System.Data.DataColumn
        
        Private columnMD_PROP_CHECKOUTBY As Global.System.Data.DataColumn
        
        Private columnMD_PROP_CHECKOUTDATE As Global.System.Data.DataColumn
        
        Private columnMOD_DATE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a ready-to-use table named CustomFields with all its columns and constraints, set
        ''' up between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustomFields"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a table read out of a schema, but no columns. The
        ''' caller merges the columns in afterwards and then calls InitVars. table.DataSet must not
        ''' be Nothing, because each comparison below reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table had its
            ' own value, different from its data set's. Otherwise the typed table keeps inheriting
            ' these from whichever data set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, so two CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor. The base restores the columns, and InitVars then sets the
        ''' cached fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors used by CustomFieldsRow, and by callers that need the DataColumn
        ''' itself. Each one returns the cached field, so it is Nothing until InitClass or InitVars
        ''' has run, or when InitVars did not find the name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_UID_SECONDARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_UID_SECONDARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_ID_SECONDARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_ID_SECONDARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_ENT_TYPE_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_ENT_TYPE_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_LOOKUP_TABLE_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_LOOKUP_TABLE_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_IS_REQUIREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_IS_REQUIRED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_AGGREGATION_TYPE_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_AGGREGATION_TYPE_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_TYPE_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_TYPE_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_DEFAULT_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_DEFAULT_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_IS_LEAF_NODE_ONLYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_IS_LEAF_NODE_ONLY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_MAX_VALUESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_MAX_VALUES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_USE_FOR_MATCHINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_USE_FOR_MATCHING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_FORMULAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_FORMULA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_GRAPHICAL_INDICATORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_GRAPHICAL_INDICATOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_SUMM_GRAPHICAL_INDICATORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_SUMM_GRAPHICAL_INDICATOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_GRAPHICAL_INDICATOR_TOOLTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_GRAPHICAL_INDICATOR_TOOLTIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_ROLLDOWN_TO_ASSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_ROLLDOWN_TO_ASSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_CHECKOUTBYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_CHECKOUTBY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_CHECKOUTDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_CHECKOUTDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOD_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOD_DATE
            End Get
        End Property
        
        ''' <summary>
        ''' Row count taken directly from Rows, so rows marked Deleted but not yet accepted are
        ''' still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position. The cast succeeds because NewRowFromBuilder makes every row of
        ''' this table a CustomFieldsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomFieldsRow
            Get
                Return CType(Me.Rows(index),CustomFieldsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted. The On*
        ''' overrides below raise each one after the matching base event.
        ''' </summary>
        Public Event CustomFieldsRowChanging As CustomFieldsRowChangeEventHandler
        
        Public Event CustomFieldsRowChanged As CustomFieldsRowChangeEventHandler
        
        Public Event CustomFieldsRowDeleting As CustomFieldsRowChangeEventHandler
        
        Public Event CustomFieldsRowDeleted As CustomFieldsRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that has already been built, such as one from NewCustomFieldsRow. The base
        ''' collection refuses a row that belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomFieldsRow(ByVal row As CustomFieldsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from all 23 values in one call. The values go into ItemArray in
        ''' column order, so the parameter order must stay in step with InitClass. Because of the
        ''' primary key on MD_PROP_UID, a value already used by another row makes Rows.Add throw
        ''' ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomFieldsRow( _
                    ByVal MD_PROP_UID As System.Guid,  _
                    ByVal MD_PROP_ID As Integer,  _
                    ByVal MD_PROP_UID_SECONDARY As System.Guid,  _
                    ByVal MD_PROP_ID_SECONDARY As Integer,  _
                    ByVal MD_ENT_TYPE_UID As System.Guid,  _
                    ByVal MD_PROP_NAME As String,  _
                    ByVal MD_LOOKUP_TABLE_UID As System.Guid,  _
                    ByVal MD_PROP_IS_REQUIRED As Boolean,  _
                    ByVal MD_AGGREGATION_TYPE_ENUM As Byte,  _
                    ByVal MD_PROP_TYPE_ENUM As Byte,  _
                    ByVal MD_PROP_DEFAULT_VALUE As System.Guid,  _
                    ByVal MD_PROP_IS_LEAF_NODE_ONLY As Boolean,  _
                    ByVal MD_PROP_MAX_VALUES As Integer,  _
                    ByVal MD_PROP_USE_FOR_MATCHING As Boolean,  _
                    ByVal MD_PROP_FORMULA As String,  _
                    ByVal MD_PROP_GRAPHICAL_INDICATOR As String,  _
                    ByVal MD_PROP_SUMM_GRAPHICAL_INDICATOR As String,  _
                    ByVal MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR As String,  _
                    ByVal MD_PROP_GRAPHICAL_INDICATOR_TOOLTIP As Boolean,  _
                    ByVal MD_PROP_ROLLDOWN_TO_ASSN As Boolean,  _
                    ByVal MD_PROP_CHECKOUTBY As System.Guid,  _
                    ByVal MD_PROP_CHECKOUTDATE As Date,  _
                    ByVal MOD_DATE As Date) As CustomFieldsRow
            Dim rowCustomFieldsRow As CustomFieldsRow = CType(Me.NewRow,CustomFieldsRow)
            Dim columnValuesArray() As Object = New Object() {MD_PROP_UID, MD_PROP_ID, MD_PROP_UID_SECONDARY, MD_PROP_ID_SECONDARY, MD_ENT_TYPE_UID, MD_PROP_NAME, MD_LOOKUP_TABLE_UID, MD_PROP_IS_REQUIRED, MD_AGGREGATION_TYPE_ENUM, MD_PROP_TYPE_ENUM, MD_PROP_DEFAULT_VALUE, MD_PROP_IS_LEAF_NODE_ONLY, MD_PROP_MAX_VALUES, MD_PROP_USE_FOR_MATCHING, MD_PROP_FORMULA, MD_PROP_GRAPHICAL_INDICATOR, MD_PROP_SUMM_GRAPHICAL_INDICATOR, MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR, MD_PROP_GRAPHICAL_INDICATOR_TOOLTIP, MD_PROP_ROLLDOWN_TO_ASSN, MD_PROP_CHECKOUTBY, MD_PROP_CHECKOUTDATE, MOD_DATE}
            ' Writes every column at once, including the three ReadOnly ones. This works because
            ' the row is still detached. Each value must convert to its column's DataType, for
            ' example a Byte for MD_AGGREGATION_TYPE_ENUM.
            rowCustomFieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomFieldsRow)
            Return rowCustomFieldsRow
        End Function
        
        ''' <summary>
        ''' Finds a row by MD_PROP_UID using the primary key set in InitClass. Rows.Find returns
        ''' Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMD_PROP_UID(ByVal MD_PROP_UID As System.Guid) As CustomFieldsRow
            Return CType(Me.Rows.Find(New Object() {MD_PROP_UID}),CustomFieldsRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table directly. The items come from Rows, so each one is a
        ''' CustomFieldsRow that arrives typed as Object and must be cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies only the structure. InitVars then points the clone's cached
        ''' columns at the clone's own copies instead of leaving them unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomFieldsDataTable = CType(MyBase.Clone,CustomFieldsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base whenever it needs a new table of this type, as in Clone, so that
        ''' copies stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomFieldsDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up every column again by name. A name that is missing leaves its field as Nothing,
        ''' and the matching row property then fails. The names here must therefore match the schema
        ''' being loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMD_PROP_UID = MyBase.Columns("MD_PROP_UID")
            Me.columnMD_PROP_ID = MyBase.Columns("MD_PROP_ID")
            Me.columnMD_PROP_UID_SECONDARY = MyBase.Columns("MD_PROP_UID_SECONDARY")
            Me.columnMD_PROP_ID_SECONDARY = MyBase.Columns("MD_PROP_ID_SECONDARY")
            Me.columnMD_ENT_TYPE_UID = MyBase.Columns("MD_ENT_TYPE_UID")
            Me.columnMD_PROP_NAME = MyBase.Columns("MD_PROP_NAME")
            Me.columnMD_LOOKUP_TABLE_UID = MyBase.Columns("MD_LOOKUP_TABLE_UID")
            Me.columnMD_PROP_IS_REQUIRED = MyBase.Columns("MD_PROP_IS_REQUIRED")
            Me.columnMD_AGGREGATION_TYPE_ENUM = MyBase.Columns("MD_AGGREGATION_TYPE_ENUM")
            Me.columnMD_PROP_TYPE_ENUM = MyBase.Columns("MD_PROP_TYPE_ENUM")
            Me.columnMD_PROP_DEFAULT_VALUE = MyBase.Columns("MD_PROP_DEFAULT_VALUE")
            Me.columnMD_PROP_IS_LEAF_NODE_ONLY = MyBase.Columns("MD_PROP_IS_LEAF_NODE_ONLY")
            Me.columnMD_PROP_MAX_VALUES = MyBase.Columns("MD_PROP_MAX_VALUES")
            Me.columnMD_PROP_USE_FOR_MATCHING = MyBase.Columns("MD_PROP_USE_FOR_MATCHING")
            Me.columnMD_PROP_FORMULA = MyBase.Columns("MD_PROP_FORMULA")
            Me.columnMD_PROP_GRAPHICAL_INDICATOR = MyBase.Columns("MD_PROP_GRAPHICAL_INDICATOR")
            Me.columnMD_PROP_SUMM_GRAPHICAL_INDICATOR = MyBase.Columns("MD_PROP_SUMM_GRAPHICAL_INDICATOR")
            Me.columnMD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR = MyBase.Columns("MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR")
            Me.columnMD_PROP_GRAPHICAL_INDICATOR_TOOLTIP = MyBase.Columns("MD_PROP_GRAPHICAL_INDICATOR_TOOLTIP")
            Me.columnMD_PROP_ROLLDOWN_TO_ASSN = MyBase.Columns("MD_PROP_ROLLDOWN_TO_ASSN")
            Me.columnMD_PROP_CHECKOUTBY = MyBase.Columns("MD_PROP_CHECKOUTBY")
            Me.columnMD_PROP_CHECKOUTDATE = MyBase.Columns("MD_PROP_CHECKOUTDATE")
            Me.columnMOD_DATE = MyBase.Columns("MOD_DATE")
        End Sub
        
        ''' <summary>
        ''' Creates all 23 columns in a fixed order, then adds the key and the per-column rules.
        ''' This order is the ItemArray order that AddCustomFieldsRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Each column is created with no expression and maps to an XML element, not an
            ' attribute.
            Me.columnMD_PROP_UID = New Global.System.Data.DataColumn("MD_PROP_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_UID)
            Me.columnMD_PROP_ID = New Global.System.Data.DataColumn("MD_PROP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_ID)
            Me.columnMD_PROP_UID_SECONDARY = New Global.System.Data.DataColumn("MD_PROP_UID_SECONDARY", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_UID_SECONDARY)
            Me.columnMD_PROP_ID_SECONDARY = New Global.System.Data.DataColumn("MD_PROP_ID_SECONDARY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_ID_SECONDARY)
            Me.columnMD_ENT_TYPE_UID = New Global.System.Data.DataColumn("MD_ENT_TYPE_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_ENT_TYPE_UID)
            Me.columnMD_PROP_NAME = New Global.System.Data.DataColumn("MD_PROP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_NAME)
            Me.columnMD_LOOKUP_TABLE_UID = New Global.System.Data.DataColumn("MD_LOOKUP_TABLE_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_LOOKUP_TABLE_UID)
            Me.columnMD_PROP_IS_REQUIRED = New Global.System.Data.DataColumn("MD_PROP_IS_REQUIRED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_IS_REQUIRED)
            Me.columnMD_AGGREGATION_TYPE_ENUM = New Global.System.Data.DataColumn("MD_AGGREGATION_TYPE_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_AGGREGATION_TYPE_ENUM)
            Me.columnMD_PROP_TYPE_ENUM = New Global.System.Data.DataColumn("MD_PROP_TYPE_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_TYPE_ENUM)
            Me.columnMD_PROP_DEFAULT_VALUE = New Global.System.Data.DataColumn("MD_PROP_DEFAULT_VALUE", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_DEFAULT_VALUE)
            Me.columnMD_PROP_IS_LEAF_NODE_ONLY = New Global.System.Data.DataColumn("MD_PROP_IS_LEAF_NODE_ONLY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_IS_LEAF_NODE_ONLY)
            Me.columnMD_PROP_MAX_VALUES = New Global.System.Data.DataColumn("MD_PROP_MAX_VALUES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_MAX_VALUES)
            Me.columnMD_PROP_USE_FOR_MATCHING = New Global.System.Data.DataColumn("MD_PROP_USE_FOR_MATCHING", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_USE_FOR_MATCHING)
            Me.columnMD_PROP_FORMULA = New Global.System.Data.DataColumn("MD_PROP_FORMULA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_FORMULA)
            Me.columnMD_PROP_GRAPHICAL_INDICATOR = New Global.System.Data.DataColumn("MD_PROP_GRAPHICAL_INDICATOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_GRAPHICAL_INDICATOR)
            Me.columnMD_PROP_SUMM_GRAPHICAL_INDICATOR = New Global.System.Data.DataColumn("MD_PROP_SUMM_GRAPHICAL_INDICATOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_SUMM_GRAPHICAL_INDICATOR)
            Me.columnMD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR = New Global.System.Data.DataColumn("MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR)
            Me.columnMD_PROP_GRAPHICAL_INDICATOR_TOOLTIP = New Global.System.Data.DataColumn("MD_PROP_GRAPHICAL_INDICATOR_TOOLTIP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_GRAPHICAL_INDICATOR_TOOLTIP)
            Me.columnMD_PROP_ROLLDOWN_TO_ASSN = New Global.System.Data.DataColumn("MD_PROP_ROLLDOWN_TO_ASSN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_ROLLDOWN_TO_ASSN)
            Me.columnMD_PROP_CHECKOUTBY = New Global.System.Data.DataColumn("MD_PROP_CHECKOUTBY", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_CHECKOUTBY)
            Me.columnMD_PROP_CHECKOUTDATE = New Global.System.Data.DataColumn("MD_PROP_CHECKOUTDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_CHECKOUTDATE)
            Me.columnMOD_DATE = New Global.System.Data.DataColumn("MOD_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOD_DATE)
            ' Passing True makes this unique constraint the table's primary key, which
            ' FindByMD_PROP_UID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CustomFieldDataSetKey1", New Global.System.Data.DataColumn() {Me.columnMD_PROP_UID}, true))
            ' Together with Unique below, this means every row needs a distinct, non-null
            ' MD_PROP_UID.
            Me.columnMD_PROP_UID.AllowDBNull = false
            Me.columnMD_PROP_UID.Unique = true
            ' MD_ENT_TYPE_UID, MD_PROP_NAME and MD_PROP_TYPE_ENUM are also required. With
            ' MD_PROP_UID, these are the four columns whose row getters have no DBNull guard.
            Me.columnMD_ENT_TYPE_UID.AllowDBNull = false
            Me.columnMD_PROP_NAME.AllowDBNull = false
            ' Defaults fill new rows. A row from NewCustomFieldsRow starts with
            ' MD_PROP_IS_REQUIRED False and MD_PROP_MAX_VALUES 1; every other column starts as
            ' DBNull.
            Me.columnMD_PROP_IS_REQUIRED.DefaultValue = false
            Me.columnMD_PROP_TYPE_ENUM.AllowDBNull = false
            Me.columnMD_PROP_MAX_VALUES.DefaultValue = CType(1,Integer)
            ' The checkout and modification columns are ReadOnly. DataRow refuses writes to them
            ' once the row has been added to a table, so their setters in CustomFieldsRow throw
            ' ReadOnlyException on attached rows.
            Me.columnMD_PROP_CHECKOUTBY.ReadOnly = true
            Me.columnMD_PROP_CHECKOUTDATE.ReadOnly = true
            Me.columnMOD_DATE.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with the column defaults applied. It is not in Rows until
        ''' AddCustomFieldsRow adds it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomFieldsRow() As CustomFieldsRow
            Return CType(Me.NewRow,CustomFieldsRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row this table creates is a CustomFieldsRow,
        ''' including rows created while loading or merging data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomFieldsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to use when it builds typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomFieldsRow)
        End Function
        
        ''' <summary>
        ''' Each On* override runs the base handler first, so the untyped event fires before the
        ''' typed one. The typed event is raised only when it has subscribers;
        ''' CustomFieldsRowChangedEvent is the hidden backing field of that event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomFieldsRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomFieldsRowChanged(Me, New CustomFieldsRowChangeEvent(CType(e.Row,CustomFieldsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing fires before the new values are committed, so an exception thrown by a handler
        ''' stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomFieldsRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomFieldsRowChanging(Me, New CustomFieldsRowChangeEvent(CType(e.Row,CustomFieldsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row has been marked deleted, so a handler sees the row in its
        ''' Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomFieldsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomFieldsRowDeleted(Me, New CustomFieldsRowChangeEvent(CType(e.Row,CustomFieldsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted. As with Changing, an exception thrown by a
        ''' handler stops the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomFieldsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomFieldsRowDeleting(Me, New CustomFieldsRowChangeEvent(CType(e.Row,CustomFieldsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection entirely instead of marking it Deleted, so no
        ''' pending delete is left for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomFieldsRow(ByVal row As CustomFieldsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table-level schema provider. The returned type allows any content from the XML Schema
        ''' namespace (zero or more, lax), followed by one required element from the diffgram
        ''' namespace, plus fixed namespace and tableTypeName attributes. The data set schema is put
        ''' into xs with the same compare-then-add steps as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustomFieldDataSet = New CustomFieldDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle marks maxOccurs as unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace is read from a temporary CustomFieldDataSet, so it matches the
            ' value InitClass sets.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomFieldsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same check as in GetTypedDataSetSchema: candidates whose length differs are skipped,
            ' and a candidate whose byte loop reads s1 to its end is treated as already present.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
            ' Reached when no registered schema was treated as present; the schema is added before
            ' returning the table type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, cached once when the row is built. Every property gets
        ''' its DataColumn from here.
        ''' </summary>
        Private tableCustomFields As CustomFieldsDataTable
        
        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. The builder has already set
        ''' Me.Table by the time the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomFields = CType(Me.Table,CustomFieldsDataTable)
        End Sub
        
        ''' <summary>
        ''' Required key column, so there is no DBNull guard. On a new row that has not had this
        ''' value set, the cell is still DBNull, and the getter throws InvalidCastException directly
        ''' rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_UID() As System.Guid
            Get
                Return CType(Me(Me.tableCustomFields.MD_PROP_UIDColumn),Global.System.Guid)
            End Get
            Set
                ' Changing the key of a row already in the table goes through the primary key
                ' check, so a value used by another row throws ConstraintException.
                Me(Me.tableCustomFields.MD_PROP_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column. Casting DBNull throws InvalidCastException, which is rethrown as
        ''' StrongTypingException with the column name in the message. Call IsMD_PROP_IDNull first
        ''' to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ID' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull guard as MD_PROP_ID. A new row starts with DBNull here because the column
        ''' has no default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_UID_SECONDARY() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_UID_SECONDARYColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_UID_SECONDARY' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_UID_SECONDARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ID_SECONDARY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_ID_SECONDARYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ID_SECONDARY' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_ID_SECONDARYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required column without a DBNull guard. A row that still holds DBNull here is refused
        ''' when it is added to the table, so only a detached row can fail this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_ENT_TYPE_UID() As System.Guid
            Get
                Return CType(Me(Me.tableCustomFields.MD_ENT_TYPE_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCustomFields.MD_ENT_TYPE_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required string column. AllowDBNull False refuses DBNull, but an empty string is
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_NAME() As String
            Get
                Return CType(Me(Me.tableCustomFields.MD_PROP_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_LOOKUP_TABLE_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_LOOKUP_TABLE_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_LOOKUP_TABLE_UID' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_LOOKUP_TABLE_UIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads False on a new row because of the column default. The DBNull guard only fires
        ''' after SetMD_PROP_IS_REQUIREDNull, or after loading data that holds a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_IS_REQUIRED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_IS_REQUIREDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_IS_REQUIRED' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_IS_REQUIREDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte column. The setter only takes a Byte, so values outside 0 to 255 cannot be passed
        ''' to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_AGGREGATION_TYPE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_AGGREGATION_TYPE_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_AGGREGATION_TYPE_ENUM' in table 'CustomFields' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_AGGREGATION_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Byte column with no DBNull guard, like the other required columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_TYPE_ENUM() As Byte
            Get
                Return CType(Me(Me.tableCustomFields.MD_PROP_TYPE_ENUMColumn),Byte)
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_DEFAULT_VALUE() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_DEFAULT_VALUEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_DEFAULT_VALUE' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_DEFAULT_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_IS_LEAF_NODE_ONLY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_IS_LEAF_NODE_ONLYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_IS_LEAF_NODE_ONLY' in table 'CustomFields' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_IS_LEAF_NODE_ONLYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 1 on new rows, so the getter returns 1 until the value is set or made null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_MAX_VALUES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_MAX_VALUESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_MAX_VALUES' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_MAX_VALUESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_USE_FOR_MATCHING() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_USE_FOR_MATCHINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_USE_FOR_MATCHING' in table 'CustomFields' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_USE_FOR_MATCHINGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string column. Unlike MD_PROP_NAME, a new row holds DBNull here, so reading it
        ''' before it is set throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_FORMULA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_FORMULAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_FORMULA' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_FORMULAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_GRAPHICAL_INDICATOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_GRAPHICAL_INDICATOR' in table 'CustomFields' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_SUMM_GRAPHICAL_INDICATOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_SUMM_GRAPHICAL_INDICATORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_SUMM_GRAPHICAL_INDICATOR' in table 'CustomFields' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_SUMM_GRAPHICAL_INDICATORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATOR' in table 'CustomFiel"& _ 
                            "ds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_GRAPHICAL_INDICATOR_TOOLTIP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATOR_TOOLTIPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_GRAPHICAL_INDICATOR_TOOLTIP' in table 'CustomFields'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATOR_TOOLTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ROLLDOWN_TO_ASSN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_ROLLDOWN_TO_ASSNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ROLLDOWN_TO_ASSN' in table 'CustomFields' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_ROLLDOWN_TO_ASSNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReadOnly column. The setter works only while the row is detached; on a row already in
        ''' the table it throws ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_CHECKOUTBY() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_CHECKOUTBYColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_CHECKOUTBY' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_CHECKOUTBYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same ReadOnly rule as MD_PROP_CHECKOUTBY, together with the usual DBNull guard on reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_CHECKOUTDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MD_PROP_CHECKOUTDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_CHECKOUTDATE' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MD_PROP_CHECKOUTDATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also ReadOnly. On an attached row, this setter throws instead of writing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOD_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.MOD_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOD_DATE' in table 'CustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.MOD_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Is...Null and Set...Null pairs exist only for the nullable columns. Set writes
        ''' Convert.DBNull, so, for example, SetMD_PROP_IDNull followed by reading MD_PROP_ID throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IDNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IDNull()
            Me(Me.tableCustomFields.MD_PROP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_UID_SECONDARYNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_UID_SECONDARYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_UID_SECONDARYNull()
            Me(Me.tableCustomFields.MD_PROP_UID_SECONDARYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_ID_SECONDARYNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_ID_SECONDARYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_ID_SECONDARYNull()
            Me(Me.tableCustomFields.MD_PROP_ID_SECONDARYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_LOOKUP_TABLE_UIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_LOOKUP_TABLE_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_LOOKUP_TABLE_UIDNull()
            Me(Me.tableCustomFields.MD_LOOKUP_TABLE_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IS_REQUIREDNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_IS_REQUIREDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IS_REQUIREDNull()
            Me(Me.tableCustomFields.MD_PROP_IS_REQUIREDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_AGGREGATION_TYPE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_AGGREGATION_TYPE_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_AGGREGATION_TYPE_ENUMNull()
            Me(Me.tableCustomFields.MD_AGGREGATION_TYPE_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_DEFAULT_VALUENull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_DEFAULT_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_DEFAULT_VALUENull()
            Me(Me.tableCustomFields.MD_PROP_DEFAULT_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IS_LEAF_NODE_ONLYNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_IS_LEAF_NODE_ONLYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IS_LEAF_NODE_ONLYNull()
            Me(Me.tableCustomFields.MD_PROP_IS_LEAF_NODE_ONLYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a new row this returns False, because the default of 1 is already in place.
        ''' SetMD_PROP_MAX_VALUESNull replaces that default with DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_MAX_VALUESNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_MAX_VALUESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_MAX_VALUESNull()
            Me(Me.tableCustomFields.MD_PROP_MAX_VALUESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_USE_FOR_MATCHINGNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_USE_FOR_MATCHINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_USE_FOR_MATCHINGNull()
            Me(Me.tableCustomFields.MD_PROP_USE_FOR_MATCHINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_FORMULANull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_FORMULAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_FORMULANull()
            Me(Me.tableCustomFields.MD_PROP_FORMULAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_GRAPHICAL_INDICATORNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_GRAPHICAL_INDICATORNull()
            Me(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_SUMM_GRAPHICAL_INDICATORNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_SUMM_GRAPHICAL_INDICATORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_SUMM_GRAPHICAL_INDICATORNull()
            Me(Me.tableCustomFields.MD_PROP_SUMM_GRAPHICAL_INDICATORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_PROJ_SUMM_GRAPHICAL_INDICATORNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_PROJ_SUMM_GRAPHICAL_INDICATORNull()
            Me(Me.tableCustomFields.MD_PROP_PROJ_SUMM_GRAPHICAL_INDICATORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_GRAPHICAL_INDICATOR_TOOLTIPNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATOR_TOOLTIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_GRAPHICAL_INDICATOR_TOOLTIPNull()
            Me(Me.tableCustomFields.MD_PROP_GRAPHICAL_INDICATOR_TOOLTIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_ROLLDOWN_TO_ASSNNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_ROLLDOWN_TO_ASSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_ROLLDOWN_TO_ASSNNull()
            Me(Me.tableCustomFields.MD_PROP_ROLLDOWN_TO_ASSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_CHECKOUTBYNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_CHECKOUTBYColumn)
        End Function
        
        ''' <summary>
        ''' On a row already in the table this write fails in the same way as the setter, because
        ''' the column is ReadOnly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_CHECKOUTBYNull()
            Me(Me.tableCustomFields.MD_PROP_CHECKOUTBYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_CHECKOUTDATENull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MD_PROP_CHECKOUTDATEColumn)
        End Function
        
        ''' <summary>
        ''' Same ReadOnly rule as SetMD_PROP_CHECKOUTBYNull: it succeeds only on a detached row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_CHECKOUTDATENull()
            Me(Me.tableCustomFields.MD_PROP_CHECKOUTDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOD_DATENull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.MOD_DATEColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull to the ReadOnly MOD_DATE column is also refused once the row belongs to
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOD_DATENull()
            Me(Me.tableCustomFields.MOD_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomFieldsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action captured when the argument is constructed and exposed read-only. The row
        ''' is the same object as in the table, not a copy.
        ''' </summary>
        Private eventRow As CustomFieldsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On* overrides from the base event's row, cast to CustomFieldsRow,
        ''' together with its DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomFieldsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomFieldsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action reported by the base event, for example Add for a new row, Change for an edit
        ''' and Delete for a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
