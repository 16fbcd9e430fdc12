' Holds project-team rows keyed by a resource GUID and a project GUID, and gives them typed column
' and row access, typed row events, and XML and binary serialization. The outer dataset creates
' its single table in InitClass and keeps a typed reference to it in tableProjectTeam. InitVars
' refreshes that reference whenever the table may have been replaced: after deserialization,
' Clone, an XML read, or removal from Tables. The table class builds eight columns and a
' two-column primary key, and its own InitVars re-binds the cached column fields by name. Each row
' holds its owning table so it can resolve those columns, and base-class row notifications are
' re-raised as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Namespace ProjectWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("ProjectTeamDataSet"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class ProjectTeamDataSet
        Inherits DataSet
        
        ''' <summary>
        ''' Typed reference to the table registered under the name "ProjectTeam" in Tables.
        ''' InitClass sets it, and InitVars reads it again by name. It is Nothing if a deserialized
        ''' or read schema has no table with that name, so ProjectTeam can return Nothing.
        ''' </summary>
        Private tableProjectTeam As ProjectTeamDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode property. It lives in this
        ''' class, so Clone copies it by hand; a base-class copy would not bring it along.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the default schema and then subscribes SchemaChanged, so that a later removal of
        ''' any table or relation re-syncs tableProjectTeam.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the dataset properties and the table are
            ' set up as one initialization step.
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. It handles both binary and XML-in-SerializationInfo
        ''' payloads, and in each case ends with tableProjectTeam bound and the change handlers
        ''' attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing false leaves schema construction to this constructor instead of the base, so
            ' the typed table can be put in place before any data arrives.
            MyBase.New(info, context, false)
            ' For binary payloads the tables are already present after the base constructor. Only
            ' the cached table reference is re-read here; false skips re-binding the table's
            ' column fields. The early Return bypasses the XML schema path below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as a string under the "XmlSchema" key, and both branches below
            ' parse it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is first loaded into a scratch DataSet. A typed
            ' ProjectTeamDataTable is then added under the same name before merging, so the merge
            ' fills the typed instance instead of creating a plain DataTable.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("ProjectTeam")) Is Nothing) Then
                    ' The Friend table constructor copies only table-level settings, not columns.
                    ' The columns arrive through the Merge below.
                    MyBase.Tables.Add(New ProjectTeamDataTable(ds.Tables("ProjectTeam")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add lets the merge create the columns, and any other tables
                ' in the scratch schema, inside this dataset. Passing false for preserveChanges
                ' lets incoming values win.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Runs after Merge so that the column fields bind to columns that now exist.
                ' Before the merge, every column lookup in the table's InitVars would return
                ' Nothing.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema is in place, because rows can only be
            ' materialized into existing columns.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Typed access to the single table. It returns the cached field as is, so it reflects the
        ''' last InitVars or InitClass call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjectTeam() As ProjectTeamDataTable
            Get
                Return Me.tableProjectTeam
            End Get
        End Property
        
        ''' <summary>
        ''' Overridden so the mode is stored in this instance's own field.
        ''' DetermineSchemaSerializationMode and serialization decide between the IncludeSchema and
        ''' ExcludeSchema paths.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base collection only to attach a Hidden designer-serialization attribute. It
        ''' returns the same base collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Tables: the base relation collection, re-exposed only to hide it from designer
        ''' serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Invoked by the DataSet base for derived datasets. It rebuilds the default schema through
        ''' InitClass inside an initialization bracket, the same way the public constructor does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone copies the schema into a new ProjectTeamDataSet. InitVars then points the
        ''' clone's cached field at the clone's own table, and the serialization mode is copied
        ''' because it lives in a field of this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As ProjectTeamDataSet = CType(MyBase.Clone,ProjectTeamDataSet)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning false keeps designer serialization from writing the Tables collection; the
        ''' typed structure is rebuilt by InitClass instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning false keeps designer serialization from writing the Relations collection, for
        ''' the same reason as Tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Entry point when XML serialization reads this dataset. The reader's content decides
        ''' which branch runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears the existing tables so the schema read next replaces the default
                ' schema instead of adding to it.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' With IncludeSchema, ReadXml loads both the inline schema and the rows into the
                ' scratch DataSet. The same typed-table substitution and Merge used by the
                ' deserialization constructor then move them into this instance.
                ds.ReadXml(reader)
                If (Not (ds.Tables("ProjectTeam")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectTeamDataTable(ds.Tables("ProjectTeam")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an inline schema, the XML is read against the schema this instance
                ' already has. InitVars then re-binds the fields in case the read changed the
                ' tables.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this dataset's schema as an XmlSchema object, used by both schema provider
        ''' methods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' XmlTextWriter with a Nothing encoding writes the schema to the memory stream in
            ' UTF-8.
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' Rewinds the stream so the reader starts at the first byte. Without this the reader
            ' would start at the end and find no schema.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Full re-bind: the table reference and, through the table's InitVars, its column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The table is looked up by name, and a missing table yields Nothing. If a table with
            ' that name exists but is a plain DataTable, the CType conversion throws
            ' InvalidCastException.
            Me.tableProjectTeam = CType(MyBase.Tables("ProjectTeam"),ProjectTeamDataTable)
            ' Callers pass False when only the table reference must be refreshed, as the binary
            ' deserialization path does.
            If (initTable = true) Then
                If (Not (Me.tableProjectTeam) Is Nothing) Then
                    Me.tableProjectTeam.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the dataset's name, empty prefix, fixed XML namespace and constraint enforcement,
        ''' then creates and registers the single typed table. GetTypedDataSetSchema and
        ''' GetTypedTableSchema read this namespace back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ProjectTeamDataSet"
            Me.Prefix = ""
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/TeamBuilderDataSet/"
            ' With constraints enforced, the table's unique primary key and non-null rules are
            ' checked as rows are added or changed.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableProjectTeam = New ProjectTeamDataTable()
            MyBase.Tables.Add(Me.tableProjectTeam)
        End Sub
        
        ''' <summary>
        ''' Returning false keeps designer serialization from writing the ProjectTeam table
        ''' property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjectTeam() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reacts only to removals. For example, if the ProjectTeam table is removed from Tables,
        ''' InitVars finds no table by that name and sets tableProjectTeam to Nothing. Additions are
        ''' ignored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class attribute. It describes the dataset's XML type as a
        ''' sequence holding one wildcard element in the dataset's namespace, and makes sure the
        ''' full dataset schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A fresh instance is built only to read its namespace and produce its schema; it
            ' holds no data.
            Dim ds As ProjectTeamDataSet = New ProjectTeamDataSet()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already has schemas for this target namespace, each one is written out and
            ' compared with this dataset's schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' This dataset's schema is serialized once into s1 and reused for every
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that bytes left from an
                        ' earlier, longer schema do not affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte lengths are skipped without a byte-by-byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together until s1 is exhausted or a pair of
                            ' bytes differs. The empty body is intended; all the work happens in
                            ' the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken to mean the schema is already
                            ' registered. The wildcard type is returned without adding a duplicate
                            ' to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every exit path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching registered schema was found, or none existed for the namespace, so this
            ' dataset's schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
        ''' <summary>
        ''' Handler signature shared by the four typed row events on ProjectTeamDataTable.
        ''' </summary>
        Public Delegate Sub ProjectTeamRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectTeamRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectTeamDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' The column fields are set by InitClass for a new table and re-bound by name in
            ''' InitVars after clone or deserialization. A field is Nothing if its column is absent.
            ''' </summary>
            Private columnPROJ_UID As DataColumn
            
            Private columnRES_UID As DataColumn
            
            Private columnNEW_RES_UID As DataColumn
            
            Private columnRES_NAME As DataColumn
            
            Private columnRES_BOOKING_TYPE As DataColumn
            
            Private columnRES_HAS_ACTUALS As DataColumn
            
            Private columnRES_TYPE As DataColumn
            
            Private columnRES_IS_ENTERPRISE_RESOURCE As DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass so that the columns and the key constraint are
            ''' created on a table that already has its final name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjectTeam"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Used only when wrapping a table read from a schema. It copies the name, prefix and
            ''' capacity, but copies case sensitivity, locale and namespace only where the source
            ''' table overrides its dataset. Otherwise the typed table keeps inheriting them from
            ''' whichever dataset it joins. The source table must belong to a DataSet, because
            ''' table.DataSet is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two separate culture objects for
                ' the same culture count as equal and nothing is copied.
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
            ''' After the base restores the columns from the serialized payload, InitVars binds the
            ''' typed column fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_UIDColumn() As DataColumn
                Get
                    Return Me.columnPROJ_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_UIDColumn() As DataColumn
                Get
                    Return Me.columnRES_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NEW_RES_UIDColumn() As DataColumn
                Get
                    Return Me.columnNEW_RES_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_NAMEColumn() As DataColumn
                Get
                    Return Me.columnRES_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_BOOKING_TYPEColumn() As DataColumn
                Get
                    Return Me.columnRES_BOOKING_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_HAS_ACTUALSColumn() As DataColumn
                Get
                    Return Me.columnRES_HAS_ACTUALS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_TYPEColumn() As DataColumn
                Get
                    Return Me.columnRES_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_IS_ENTERPRISE_RESOURCEColumn() As DataColumn
                Get
                    Return Me.columnRES_IS_ENTERPRISE_RESOURCE
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count, offered directly on the typed table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows. An index outside 0 to Count-1 throws from the Rows
            ''' collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectTeamRow
                Get
                    Return CType(Me.Rows(index),ProjectTeamRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow* overrides after the matching base
            ''' event, each with a ProjectTeamRowChangeEvent wrapping the row and action.
            ''' </summary>
            Public Event ProjectTeamRowChanging As ProjectTeamRowChangeEventHandler
            
            Public Event ProjectTeamRowChanged As ProjectTeamRowChangeEventHandler
            
            Public Event ProjectTeamRowDeleting As ProjectTeamRowChangeEventHandler
            
            Public Event ProjectTeamRowDeleted As ProjectTeamRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created by NewProjectTeamRow. The primary key and non-null rules are
            ''' checked when the row joins the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectTeamRow(ByVal row As ProjectTeamRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. Argument order matches column order, so
            ''' the Nth argument lands in the Nth column created by InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectTeamRow(ByVal PROJ_UID As System.Guid, ByVal RES_UID As System.Guid, ByVal NEW_RES_UID As System.Guid, ByVal RES_NAME As String, ByVal RES_BOOKING_TYPE As Integer, ByVal RES_HAS_ACTUALS As Boolean, ByVal RES_TYPE As Integer, ByVal RES_IS_ENTERPRISE_RESOURCE As Boolean) As ProjectTeamRow
                Dim rowProjectTeamRow As ProjectTeamRow = CType(Me.NewRow,ProjectTeamRow)
                ' The positions in this array must follow the column order in InitClass;
                ' reordering either one without the other puts values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {PROJ_UID, RES_UID, NEW_RES_UID, RES_NAME, RES_BOOKING_TYPE, RES_HAS_ACTUALS, RES_TYPE, RES_IS_ENTERPRISE_RESOURCE}
                rowProjectTeamRow.ItemArray = columnValuesArray
                ' Adding the row checks the key: a second row with the same RES_UID and PROJ_UID
                ' pair raises a constraint violation, and the row is not added.
                Me.Rows.Add(rowProjectTeamRow)
                Return rowProjectTeamRow
            End Function
            
            ''' <summary>
            ''' Primary-key lookup. The values are passed as RES_UID then PROJ_UID because that is
            ''' the key's column order in InitClass. It returns Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByRES_UIDPROJ_UID(ByVal RES_UID As System.Guid, ByVal PROJ_UID As System.Guid) As ProjectTeamRow
                Return CType(Me.Rows.Find(New Object() {RES_UID, PROJ_UID}),ProjectTeamRow)
            End Function
            
            ''' <summary>
            ''' Lets For Each run over the table's rows directly. Each item is a ProjectTeamRow
            ''' because NewRowFromBuilder creates that type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, then InitVars binds the
            ''' copy's column fields to its own columns instead of leaving them unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As ProjectTeamDataTable = CType(MyBase.Clone,ProjectTeamDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Ensures that cloned or copied tables are typed ProjectTeamDataTable instances rather
            ''' than plain DataTables.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New ProjectTeamDataTable()
            End Function
            
            ''' <summary>
            ''' Each column is looked up by name, so this works no matter how the columns were
            ''' created: through InitClass, Merge or deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
                Me.columnRES_UID = MyBase.Columns("RES_UID")
                Me.columnNEW_RES_UID = MyBase.Columns("NEW_RES_UID")
                Me.columnRES_NAME = MyBase.Columns("RES_NAME")
                Me.columnRES_BOOKING_TYPE = MyBase.Columns("RES_BOOKING_TYPE")
                Me.columnRES_HAS_ACTUALS = MyBase.Columns("RES_HAS_ACTUALS")
                Me.columnRES_TYPE = MyBase.Columns("RES_TYPE")
                Me.columnRES_IS_ENTERPRISE_RESOURCE = MyBase.Columns("RES_IS_ENTERPRISE_RESOURCE")
            End Sub
            
            ''' <summary>
            ''' Defines the eight columns in the order that AddProjectTeamRow relies on, then the
            ''' key and the column rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnPROJ_UID = New DataColumn("PROJ_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJ_UID)
                Me.columnRES_UID = New DataColumn("RES_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_UID)
                Me.columnNEW_RES_UID = New DataColumn("NEW_RES_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNEW_RES_UID)
                Me.columnRES_NAME = New DataColumn("RES_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_NAME)
                Me.columnRES_BOOKING_TYPE = New DataColumn("RES_BOOKING_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_BOOKING_TYPE)
                Me.columnRES_HAS_ACTUALS = New DataColumn("RES_HAS_ACTUALS", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_HAS_ACTUALS)
                Me.columnRES_TYPE = New DataColumn("RES_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_TYPE)
                Me.columnRES_IS_ENTERPRISE_RESOURCE = New DataColumn("RES_IS_ENTERPRISE_RESOURCE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_IS_ENTERPRISE_RESOURCE)
                ' The final True makes this unique constraint the table's primary key over RES_UID
                ' and PROJ_UID, which is what Rows.Find in FindByRES_UIDPROJ_UID needs. Each pair
                ' of IDs may occur only once.
                Me.Constraints.Add(New UniqueConstraint("ProjectTeamKey", New DataColumn() {Me.columnRES_UID, Me.columnPROJ_UID}, true))
                ' Both key columns reject DBNull, so their row getters can cast without a DBNull
                ' guard.
                Me.columnPROJ_UID.AllowDBNull = false
                Me.columnRES_UID.AllowDBNull = false
                ' These three columns are marked read-only, which limits changes to their values
                ' once rows hold data.
                Me.columnRES_NAME.ReadOnly = true
                Me.columnRES_TYPE.ReadOnly = true
                Me.columnRES_IS_ENTERPRISE_RESOURCE.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with default values. It joins the table only through
            ''' AddProjectTeamRow(row).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectTeamRow() As ProjectTeamRow
                Return CType(Me.NewRow,ProjectTeamRow)
            End Function
            
            ''' <summary>
            ''' The base calls this whenever it creates a row. This is why every row in the table is
            ''' a ProjectTeamRow and the casts in Item and NewProjectTeamRow succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ProjectTeamRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base which row type this table produces, matching NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ProjectTeamRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so untyped RowChanged subscribers are notified before
            ''' the typed event is raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent ProjectTeamRowChanged(Me, New ProjectTeamRowChangeEvent(CType(e.Row,ProjectTeamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied. The base runs first, and then the typed event
            ''' reports the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent ProjectTeamRowChanging(Me, New ProjectTeamRowChangeEvent(CType(e.Row,ProjectTeamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a deletion, with the base event first and the typed event second,
            ''' carrying the deleted row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent ProjectTeamRowDeleted(Me, New ProjectTeamRowChangeEvent(CType(e.Row,ProjectTeamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a deletion, following the same base-first order as the other row
            ''' notifications.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent ProjectTeamRowDeleting(Me, New ProjectTeamRowChangeEvent(CType(e.Row,ProjectTeamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no pending deletion is kept for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectTeamRow(ByVal row As ProjectTeamRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for the table type. It declares a sequence of any number of lax XML
            ''' Schema elements followed by exactly one lax diffgram element. Two fixed attributes
            ''' name the dataset namespace and the table type, and the full dataset schema is then
            ''' registered in xs the same way as in GetTypedDataSetSchema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectTeamDataSet = New ProjectTeamDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the schema wildcard optional and
                ' unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must occur once, since no MaxOccurs is set and it keeps
                ' its default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace value comes from a fresh dataset instance, so it always
                ' equals the namespace set in the dataset's InitClass.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectTeamDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same duplicate check as in the dataset provider: serialized schemas for the
                ' target namespace are compared byte by byte before adding.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each candidate keeps bytes from an earlier
                            ' schema out of the length test and the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first pair of bytes that
                                ' differ; the loop body is empty on purpose.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as an existing registration, and
                                ' the type is returned without adding the schema again.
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
                ' Reached when no registered schema matched, so the dataset schema is added before
                ' returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectTeamRow
            Inherits DataRow
            
            ''' <summary>
            ''' The owning table, cached once at construction so that every typed property can reach
            ''' its column objects without a name lookup.
            ''' </summary>
            Private tableProjectTeam As ProjectTeamDataTable
            
            ''' <summary>
            ''' Called by the table's NewRowFromBuilder. The builder gives the row its table, so the
            ''' cast to ProjectTeamDataTable matches the table that created it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableProjectTeam = CType(Me.Table,ProjectTeamDataTable)
            End Sub
            
            ''' <summary>
            ''' No DBNull guard is needed because PROJ_UID is part of the primary key and is set to
            ''' reject null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_UID() As System.Guid
                Get
                    Return CType(Me(Me.tableProjectTeam.PROJ_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableProjectTeam.PROJ_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like PROJ_UID, this key column rejects DBNull, so the getter casts directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_UID() As System.Guid
                Get
                    Return CType(Me(Me.tableProjectTeam.RES_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableProjectTeam.RES_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull value fails the Guid cast with InvalidCastException, which is re-thrown as
            ''' StrongTypingException. Callers should check IsNEW_RES_UIDNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NEW_RES_UID() As System.Guid
                Get
                    Try 
                        Return CType(Me(Me.tableProjectTeam.NEW_RES_UIDColumn),System.Guid)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NEW_RES_UID' in table 'ProjectTeam' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectTeam.NEW_RES_UIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The cast fails for DBNull and is reported as StrongTypingException. The column is
            ''' read-only in InitClass, which restricts this setter once the row holds data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjectTeam.RES_NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RES_NAME' in table 'ProjectTeam' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectTeam.RES_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull value makes the Integer cast throw, which is re-thrown as
            ''' StrongTypingException; check IsRES_BOOKING_TYPENull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_BOOKING_TYPE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableProjectTeam.RES_BOOKING_TYPEColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RES_BOOKING_TYPE' in table 'ProjectTeam' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectTeam.RES_BOOKING_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull value turns into StrongTypingException on read; IsRES_HAS_ACTUALSNull tells
            ''' whether a value is present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_HAS_ACTUALS() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableProjectTeam.RES_HAS_ACTUALSColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RES_HAS_ACTUALS' in table 'ProjectTeam' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectTeam.RES_HAS_ACTUALSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading DBNull raises StrongTypingException. The column is marked read-only, so this
            ''' setter is limited the same way as RES_NAME.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_TYPE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableProjectTeam.RES_TYPEColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RES_TYPE' in table 'ProjectTeam' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectTeam.RES_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading DBNull raises StrongTypingException. The column is marked read-only, like
            ''' RES_NAME and RES_TYPE.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_IS_ENTERPRISE_RESOURCE() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableProjectTeam.RES_IS_ENTERPRISE_RESOURCEColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RES_IS_ENTERPRISE_RESOURCE' in table 'ProjectTeam' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectTeam.RES_IS_ENTERPRISE_RESOURCEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Lets callers test for DBNull before reading NEW_RES_UID, which would otherwise
            ''' throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNEW_RES_UIDNull() As Boolean
                Return Me.IsNull(Me.tableProjectTeam.NEW_RES_UIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNEW_RES_UIDNull()
                ' Stores DBNull. There are no such setters for PROJ_UID and RES_UID because those
                ' key columns reject null.
                Me(Me.tableProjectTeam.NEW_RES_UIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRES_NAMENull() As Boolean
                Return Me.IsNull(Me.tableProjectTeam.RES_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRES_NAMENull()
                Me(Me.tableProjectTeam.RES_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRES_BOOKING_TYPENull() As Boolean
                Return Me.IsNull(Me.tableProjectTeam.RES_BOOKING_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRES_BOOKING_TYPENull()
                Me(Me.tableProjectTeam.RES_BOOKING_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRES_HAS_ACTUALSNull() As Boolean
                Return Me.IsNull(Me.tableProjectTeam.RES_HAS_ACTUALSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRES_HAS_ACTUALSNull()
                Me(Me.tableProjectTeam.RES_HAS_ACTUALSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRES_TYPENull() As Boolean
                Return Me.IsNull(Me.tableProjectTeam.RES_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRES_TYPENull()
                Me(Me.tableProjectTeam.RES_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRES_IS_ENTERPRISE_RESOURCENull() As Boolean
                Return Me.IsNull(Me.tableProjectTeam.RES_IS_ENTERPRISE_RESOURCEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRES_IS_ENTERPRISE_RESOURCENull()
                Me(Me.tableProjectTeam.RES_IS_ENTERPRISE_RESOURCEColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectTeamRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row the notification concerns, exposed through Row.
            ''' </summary>
            Private eventRow As ProjectTeamRow
            
            ''' <summary>
            ''' The DataRowAction copied from the base event, such as Add, Change or Delete, exposed
            ''' through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectTeamRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectTeamRow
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
    End Class
End Namespace
