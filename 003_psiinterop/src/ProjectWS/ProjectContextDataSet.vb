' Holds a typed ADO.NET DataSet with one table, Relationships, whose rows link a project GUID to a
' related item's GUID and name, a byte-valued relationship code and a build-team permission flag.
' ProjectContextDataSet builds that table in InitClass on normal construction, or rebuilds it from
' serialized schema and XML in its deserialization constructor and in ReadXmlSerializable; after
' those rebuilds, InitVars re-binds the cached table and column fields to the live objects.
' RelationshipsDataTable exposes typed columns, add and remove helpers and typed row events, which
' carry RelationshipsRowChangeEvent objects. RelationshipsRow reads and writes each field through
' the table's cached columns. The shared GetTypedDataSetSchema and GetTypedTableSchema methods
' supply XML schema for web-service serialization and add the dataset schema to the schema set
' only when no byte-identical copy is already there.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ProjectWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("ProjectContextDataSet"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class ProjectContextDataSet
        Inherits DataSet
        
        ''' <summary>
        ''' Cached reference to the Relationships table inside MyBase.Tables. InitClass sets it
        ''' directly, and InitVars re-reads it after deserialization, cloning or a table removal; it
        ''' becomes Nothing if that table was removed or was absent from the incoming schema.
        ''' </summary>
        Private tableRelationships As RelationshipsDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
        ''' serialized output carries the schema that the deserializing constructor and
        ''' ReadXmlSerializable test for when picking their path.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the fixed schema between BeginInit and EndInit, then subscribes SchemaChanged to
        ''' both the table and relation collections. The handlers are attached after InitClass has
        ''' added the Relationships table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. Passing False to the base constructor leaves the schema
        ''' unread, so this code can choose the path. For a binary payload, the base restores the
        ''' tables, so only the cached table reference is re-bound; InitVars(false) does not re-read
        ''' the table's columns here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' On the XML path, the schema travels as a string stored under the "XmlSchema" key.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' With IncludeSchema, the schema is first read into a plain DataSet. Its Relationships
            ' table is then wrapped in a new RelationshipsDataTable, so rows made later are
            ' RelationshipsRow objects. The wrapper copies only table-level settings, and Merge
            ' with MissingSchemaAction.Add then supplies the columns and any other tables.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("Relationships")) Is Nothing) Then
                    MyBase.Tables.Add(New RelationshipsDataTable(ds.Tables("Relationships")))
                End If
                ' This constructor never calls InitClass, so the dataset name, prefix, namespace,
                ' locale and constraint settings all come from the incoming schema.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Without this call, the cached table and column fields would stay Nothing after
                ' the merge, and every typed property would fail.
                Me.InitVars
            Else
                ' Otherwise the schema string is read straight into this instance.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the row data from the serialization info; in both branches this happens only
            ' after the schema exists.
            Me.GetSerializationData(info, context)
            ' From this point on, any removal from the table or relation collection re-binds the
            ' cached field through SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field rather than looking up the table by name, so the result is only
        ''' as current as the last InitClass or InitVars run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Relationships() As RelationshipsDataTable
            Get
                Return Me.tableRelationships
            End Get
        End Property
        
        ''' <summary>
        ''' The mode is kept in a local field rather than delegated to the base; Clone copies it
        ''' onto the copy explicitly.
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
        ''' Tables and Relations shadow the base members only to hide them from designer
        ''' serialization; both return the base collections unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base hook for initializing a derived dataset. It runs InitClass inside
        ''' BeginInit and EndInit, as the parameterless constructor does, but attaches no
        ''' SchemaChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base clone copies the structure; InitVars then re-binds the copy's cached table and
        ''' column fields to the copy's own Tables collection. The serialization mode is not part of
        ''' that structure, so it is copied separately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As ProjectContextDataSet = CType(MyBase.Clone,ProjectContextDataSet)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False tells the base serialization that the table collection does not need to
        ''' be written out as a separate member.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The same rule applies to relations; InitClass defines none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads this dataset from XML. With IncludeSchema, Reset first drops every existing table,
        ''' including the one created by InitClass. The rebuild then follows the deserializing
        ''' constructor: read into a plain DataSet, wrap the Relationships table, copy the settings,
        ''' merge, and re-bind. With any other mode, ReadXml loads into the existing schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' After Reset, tableRelationships points at a discarded table until the InitVars
                ' call below. If the incoming XML has no Relationships table, that call leaves the
                ' field Nothing.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' ReadXml on the plain DataSet takes both the inline schema and the data from the
                ' same reader.
                ds.ReadXml(reader)
                If (Not (ds.Tables("Relationships")) Is Nothing) Then
                    MyBase.Tables.Add(New RelationshipsDataTable(ds.Tables("Relationships")))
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
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Writes this dataset's schema into a memory stream and parses it back as an XmlSchema
        ''' object. Resetting Position to 0 is required, because otherwise the reader would start at
        ''' the end of the stream and find nothing to read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' The default overload re-binds both the table reference and that table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' When initTable is False, only the table reference is refreshed; the deserializing
        ''' constructor uses this for binary payloads.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Looking up a missing name returns Nothing, which leaves the field Nothing. A table
            ' with this name that is not a RelationshipsDataTable makes the cast throw
            ' InvalidCastException.
            Me.tableRelationships = CType(MyBase.Tables("Relationships"),RelationshipsDataTable)
            If (initTable = true) Then
                If (Not (Me.tableRelationships) Is Nothing) Then
                    Me.tableRelationships.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Fixes the dataset name, the empty prefix and the target namespace that appear in written
        ''' XML and schema, and turns on constraint checking. It then creates and registers the
        ''' single table; the field is set directly, so this path needs no InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ProjectContextDataSet"
            Me.Prefix = ""
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectContextDataSet/"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableRelationships = New RelationshipsDataTable()
            MyBase.Tables.Add(Me.tableRelationships)
        End Sub
        
        ''' <summary>
        ''' By the ShouldSerialize naming convention, returning False keeps the Relationships
        ''' property out of designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeRelationships() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals trigger a re-bind, so removing the Relationships table sets the field to
        ''' Nothing. Additions are ignored, so a table added later under that name is not picked up
        ''' until InitVars runs by another path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex
        ''' type whose content is a single xs:any in the dataset's namespace, and makes sure the
        ''' dataset's own schema is in xs. A throwaway instance supplies the namespace and the
        ''' schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As ProjectContextDataSet = New ProjectContextDataSet()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Duplicate check: this dataset's schema is serialized into s1, and each schema
            ' already in xs for the same target namespace into s2. A byte-for-byte match means the
            ' schema is present, so the method returns without adding it. If every candidate's
            ' length differs from s1's even by one byte, the byte loop is skipped and the schema
            ' is added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Emptying s2 before each candidate keeps the bytes of an earlier, longer
                        ' schema from lingering past the new content.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the first differing byte
                            ' or when s1 runs out. Only reaching the end of s1 counts as a match.
                            ' For example, with two 500-byte streams that first differ at index
                            ' 120, s1.Position stops at 121, not 500, so the loop moves on to the
                            ' next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs whether the method returns early on a match or falls through, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none of the schemas it has is
            ' byte-identical.
            xs.Add(dsSchema)
            Return type
        End Function
        
        ''' <summary>
        ''' Signature shared by the four typed row events raised by RelationshipsDataTable.
        ''' </summary>
        Public Delegate Sub RelationshipsRowChangeEventHandler(ByVal sender As Object, ByVal e As RelationshipsRowChangeEvent)
        
        ''' <summary>
        ''' Typed table whose five columns are created in a fixed order by InitClass. Its row
        ''' factory makes every row a RelationshipsRow, which is what makes the casts in Item,
        ''' NewRelationshipsRow and the event overrides valid.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class RelationshipsDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields cached for typed access. InitClass creates them, and InitVars re-reads
            ''' them by name, so the names there must match the ones used in InitClass.
            ''' </summary>
            Private columnPROJ_UID As DataColumn
            
            Private columnRelatedTo_UID As DataColumn
            
            Private columnRelatedTo_NAME As DataColumn
            
            Private columnRelationship As DataColumn
            
            Private columnHasBuildTeamPermission As DataColumn
            
            ''' <summary>
            ''' Sets TableName before InitClass runs. "Relationships" is the name the dataset looks
            ''' up in InitVars and on its deserialization paths.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Relationships"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps a plain table from an incoming DataSet. CaseSensitive, Locale and Namespace
            ''' are copied only when they differ from the source dataset's values, so matching
            ''' values keep being inherited from whichever dataset this table joins. No columns or
            ''' rows are copied. table.DataSet must not be Nothing, because it is dereferenced here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than as objects.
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
            ''' The base constructor restores the columns from the serialization info, and InitVars
            ''' then binds the cached fields to them by name.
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
            Public ReadOnly Property RelatedTo_UIDColumn() As DataColumn
                Get
                    Return Me.columnRelatedTo_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RelatedTo_NAMEColumn() As DataColumn
                Get
                    Return Me.columnRelatedTo_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RelationshipColumn() As DataColumn
                Get
                    Return Me.columnRelationship
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property HasBuildTeamPermissionColumn() As DataColumn
                Get
                    Return Me.columnHasBuildTeamPermission
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the same value as Rows.Count and is hidden from the property browser.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An index outside 0 to Count - 1 throws from the Rows collection before any cast
            ''' happens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As RelationshipsRow
                Get
                    Return CType(Me.Rows(index),RelationshipsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event is raised from the matching On* override after the base handling,
            ''' and only when at least one handler is attached.
            ''' </summary>
            Public Event RelationshipsRowChanging As RelationshipsRowChangeEventHandler
            
            Public Event RelationshipsRowChanged As RelationshipsRowChangeEventHandler
            
            Public Event RelationshipsRowDeleting As RelationshipsRowChangeEventHandler
            
            Public Event RelationshipsRowDeleted As RelationshipsRowChangeEventHandler
            
            ''' <summary>
            ''' Expects a row made by NewRelationshipsRow on this table. Rows.Add enforces the
            ''' non-null constraints, so a row with any unset field is rejected at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddRelationshipsRow(ByVal row As RelationshipsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are assigned by position, in the column order created by InitClass;
            ''' reordering the columns there would put values into the wrong fields. A Nothing name
            ''' fails the non-null rule of RelatedTo_NAME when the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddRelationshipsRow(ByVal PROJ_UID As System.Guid, ByVal RelatedTo_UID As System.Guid, ByVal RelatedTo_NAME As String, ByVal Relationship As Byte, ByVal HasBuildTeamPermission As Boolean) As RelationshipsRow
                Dim rowRelationshipsRow As RelationshipsRow = CType(Me.NewRow,RelationshipsRow)
                Dim columnValuesArray() As Object = New Object() {PROJ_UID, RelatedTo_UID, RelatedTo_NAME, Relationship, HasBuildTeamPermission}
                rowRelationshipsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowRelationshipsRow)
                Return rowRelationshipsRow
            End Function
            
            ''' <summary>
            ''' Enumerates the Rows collection, so a For Each over the table yields RelationshipsRow
            ''' objects typed as Object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' After the base clone, InitVars makes the copy's column fields point at the copy's
            ''' own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As RelationshipsDataTable = CType(MyBase.Clone,RelationshipsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Factory the base uses to make empty copies, so copies of this table keep the typed
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New RelationshipsDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup by name returns Nothing for a missing column, and the typed row
            ''' properties then fail when they use that field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
                Me.columnRelatedTo_UID = MyBase.Columns("RelatedTo_UID")
                Me.columnRelatedTo_NAME = MyBase.Columns("RelatedTo_NAME")
                Me.columnRelationship = MyBase.Columns("Relationship")
                Me.columnHasBuildTeamPermission = MyBase.Columns("HasBuildTeamPermission")
            End Sub
            
            ''' <summary>
            ''' Creates the columns in the order that the AddRelationshipsRow overload relies on. It
            ''' then marks every column non-null and ReadOnly, so a stored row's values cannot be
            ''' edited later through the row setters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnPROJ_UID = New DataColumn("PROJ_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJ_UID)
                Me.columnRelatedTo_UID = New DataColumn("RelatedTo_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelatedTo_UID)
                Me.columnRelatedTo_NAME = New DataColumn("RelatedTo_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelatedTo_NAME)
                Me.columnRelationship = New DataColumn("Relationship", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelationship)
                Me.columnHasBuildTeamPermission = New DataColumn("HasBuildTeamPermission", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHasBuildTeamPermission)
                Me.columnPROJ_UID.AllowDBNull = false
                Me.columnPROJ_UID.ReadOnly = true
                Me.columnRelatedTo_UID.AllowDBNull = false
                Me.columnRelatedTo_UID.ReadOnly = true
                Me.columnRelatedTo_NAME.AllowDBNull = false
                Me.columnRelatedTo_NAME.ReadOnly = true
                Me.columnRelationship.AllowDBNull = false
                Me.columnRelationship.ReadOnly = true
                Me.columnHasBuildTeamPermission.AllowDBNull = false
                Me.columnHasBuildTeamPermission.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it must be filled and passed to
            ''' AddRelationshipsRow before it belongs to the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewRelationshipsRow() As RelationshipsRow
                Return CType(Me.NewRow,RelationshipsRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this, so every row this table creates is a RelationshipsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New RelationshipsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable the row type it produces, matching the factory above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(RelationshipsRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so listeners on the untyped RowChanged event see the
            ''' change before the typed event fires. The check reads the hidden backing field of the
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.RelationshipsRowChangedEvent) Is Nothing) Then
                    RaiseEvent RelationshipsRowChanged(Me, New RelationshipsRowChangeEvent(CType(e.Row,RelationshipsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for changes that are about to happen; any exception from a handler
            ''' propagates to the call that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.RelationshipsRowChangingEvent) Is Nothing) Then
                    RaiseEvent RelationshipsRowChanging(Me, New RelationshipsRowChangeEvent(CType(e.Row,RelationshipsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed Deleted event passes along the row and the action from the base event
            ''' arguments unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.RelationshipsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent RelationshipsRowDeleted(Me, New RelationshipsRowChangeEvent(CType(e.Row,RelationshipsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, so handlers can still read the row's values
            ''' through the typed properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.RelationshipsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent RelationshipsRowDeleting(Me, New RelationshipsRowChangeEvent(CType(e.Row,RelationshipsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once rather than only marking it
            ''' Deleted, so no deleted row remains for change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveRelationshipsRow(ByVal row As RelationshipsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for the table alone. The returned type holds an xs:any from the XML
            ''' Schema namespace, optional and unbounded, then one required element from the
            ''' diffgram namespace, plus fixed attributes naming the dataset namespace and the table
            ''' type. The dataset schema then goes through the same duplicate check as in
            ''' GetTypedDataSetSchema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectContextDataSet = New ProjectContextDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A minimum of 0 and a maximum of Decimal.MaxValue make the inline-schema element
                ' optional and unbounded; the diffgram element below keeps the default maximum of
                ' one.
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
                attribute2.FixedValue = "RelationshipsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adds the schema only when no byte-identical schema for the same target namespace
                ' is already in xs.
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
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Typed row whose properties read and write through the column fields cached on its table,
        ''' so they depend on those fields having been bound by InitClass or InitVars.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class RelationshipsRow
            Inherits DataRow
            
            ''' <summary>
            ''' Set once in the constructor from the owning table and never changed afterwards.
            ''' </summary>
            Private tableRelationships As RelationshipsDataTable
            
            ''' <summary>
            ''' The cast succeeds because RelationshipsDataTable.NewRowFromBuilder creates these
            ''' rows; a builder from any other table type would make it throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableRelationships = CType(Me.Table,RelationshipsDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter unboxes the stored value directly, so a DBNull value would throw
            ''' InvalidCastException; AllowDBNull set to False keeps stored rows from holding one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJ_UID() As System.Guid
                Get
                    Return CType(Me(Me.tableRelationships.PROJ_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableRelationships.PROJ_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RelatedTo_UID() As System.Guid
                Get
                    Return CType(Me(Me.tableRelationships.RelatedTo_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableRelationships.RelatedTo_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RelatedTo_NAME() As String
                Get
                    Return CType(Me(Me.tableRelationships.RelatedTo_NAMEColumn),String)
                End Get
                Set
                    Me(Me.tableRelationships.RelatedTo_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Byte type limits the stored code to 0 through 255; what each value means is not
            ''' defined here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Relationship() As Byte
                Get
                    Return CType(Me(Me.tableRelationships.RelationshipColumn),Byte)
                End Get
                Set
                    Me(Me.tableRelationships.RelationshipColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property HasBuildTeamPermission() As Boolean
                Get
                    Return CType(Me(Me.tableRelationships.HasBuildTeamPermissionColumn),Boolean)
                End Get
                Set
                    Me(Me.tableRelationships.HasBuildTeamPermissionColumn) = value
                End Set
            End Property
        End Class
        
        ''' <summary>
        ''' Event arguments that pair the affected row with its DataRowAction. Both are set only in
        ''' the constructor and exposed read-only.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class RelationshipsRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As RelationshipsRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As RelationshipsRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As RelationshipsRow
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
