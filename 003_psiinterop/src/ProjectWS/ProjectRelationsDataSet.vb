' Holds a typed ADO.NET DataSet for one table of project relations, where each row links a project
' to a related project and is keyed by the pair of their GUIDs. The outer DataSet builds its
' schema through InitClass when created directly, and rebuilds it from a schema string or XML
' reader when deserialized. After any of these paths, InitVars rebinds the cached table and column
' fields by name. The nested table class exposes typed columns, adders, a key lookup and typed row
' events, and the row class reads and writes its fields through those cached columns. Two shared
' schema-provider functions publish the DataSet schema into an XmlSchemaSet, adding it only when
' no byte-identical schema is already present.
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
    
    ''' <summary>
    ''' Typed DataSet whose only table is ProjectRelations; the XmlSchemaProvider attribute routes
    ''' XML serialization schema requests to GetTypedDataSetSchema below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("ProjectRelationsDataSet"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectRelationsDataSet
        Inherits DataSet
        
        ''' <summary>
        ''' Cached typed reference to the ProjectRelations table; InitClass or InitVars sets it, and
        ''' it is Nothing when the current Tables collection has no table of that name.
        ''' </summary>
        Private tableProjectRelations As ProjectRelationsDataTable
        
        ''' <summary>
        ''' Backing field for the overridden SchemaSerializationMode; it starts as IncludeSchema and
        ''' InitClass sets the same value again.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' In binary form the base has already restored the tables as typed tables, whose own
            ' serialization constructor bound their columns, so InitVars(False) only picks up the
            ' table reference.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as an XML string under the "XmlSchema" key, and both branches
            ' below parse it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the schema is read into a plain DataSet first, and its table is
            ' then turned into a typed one.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("ProjectRelations")) Is Nothing) Then
                    ' The Friend copy constructor copies only table-level settings; the columns
                    ' are added later by the Merge with MissingSchemaAction.Add.
                    MyBase.Tables.Add(New ProjectRelationsDataTable(ds.Tables("ProjectRelations")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge brings in columns and constraints that the typed table still lacks;
                ' passing False for preserveChanges lets incoming values win.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Rebinds the table and its column fields now that Merge has created the columns.
                Me.InitVars
            Else
                ' Without an embedded full schema, the schema string is read straight into this
                ' instance.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after a schema exists to receive it.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Handlers are attached last, so removals made while the schema is being rebuilt do
            ' not trigger SchemaChanged.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjectRelations() As ProjectRelationsDataTable
            Get
                ' Can return Nothing after a deserialization or XML read whose schema had no
                ' ProjectRelations table.
                Return Me.tableProjectRelations
            End Get
        End Property
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As ProjectRelationsDataSet = CType(MyBase.Clone,ProjectRelationsDataSet)
            cln.InitVars
            ' Copied so the clone serializes with the same schema mode as the original.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears the table InitClass created; the resulting Remove event runs
                ' SchemaChanged, which leaves the cached table field Nothing until InitVars at the
                ' end.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("ProjectRelations")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectRelationsDataTable(ds.Tables("ProjectRelations")))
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
                ' Without an embedded schema, the XML is read into the existing typed schema and
                ' the column fields are then rebound.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' Rewinds to the start; otherwise the reader would begin at the end of what was just
            ' written and find nothing.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableProjectRelations = CType(MyBase.Tables("ProjectRelations"),ProjectRelationsDataTable)
            If (initTable = true) Then
                ' Skips column binding when no ProjectRelations table exists, which leaves the
                ' field Nothing.
                If (Not (Me.tableProjectRelations) Is Nothing) Then
                    Me.tableProjectRelations.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ProjectRelationsDataSet"
            Me.Prefix = ""
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectRelationsDatase"& _ 
                "t/"
            ' With constraints enforced, the table's primary key and non-null column rules apply
            ' whenever rows change.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableProjectRelations = New ProjectRelationsDataTable()
            MyBase.Tables.Add(Me.tableProjectRelations)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjectRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As ProjectRelationsDataSet = New ProjectRelationsDataSet()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the namespace is not in the set yet, the comparison is skipped and the schema is
            ' added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The new schema is written out once, and each candidate registered under the
                    ' same namespace is then written to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only equal-length outputs can match, so the byte scan runs just for
                        ' those.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition both advances and
                            ' compares; it stops at the first differing byte or at the end. For
                            ' example, with two 500-byte outputs that differ at byte 120, the scan
                            ' stops at position 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so the schema is already
                            ' present and the function returns without adding it; in the
                            ' 121-of-500 example the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Streams are closed in Finally so the early return inside the loop also
                    ' releases them.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, so this DataSet's schema is registered.
            xs.Add(dsSchema)
            Return type
        End Function
        
        ''' <summary>
        ''' Signature of the typed row events raised by ProjectRelationsDataTable.
        ''' </summary>
        Public Delegate Sub ProjectRelationsRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectRelationsRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectRelationsDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields cached for the typed accessors; InitClass creates them on a fresh
            ''' table, and InitVars looks them up by name when the columns came from elsewhere.
            ''' </summary>
            Private columnProjectUID As DataColumn
            
            Private columnProjectName As DataColumn
            
            Private columnRelatedProjectUID As DataColumn
            
            Private columnRelatedProjectName As DataColumn
            
            Private columnRelationship As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjectRelations"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where they differ from the source table's DataSet, so
                ' otherwise the table follows the DataSet it joins; a source table with no DataSet
                ' would fail at this point.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form.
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
            Public ReadOnly Property ProjectUIDColumn() As DataColumn
                Get
                    Return Me.columnProjectUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectNameColumn() As DataColumn
                Get
                    Return Me.columnProjectName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RelatedProjectUIDColumn() As DataColumn
                Get
                    Return Me.columnRelatedProjectUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RelatedProjectNameColumn() As DataColumn
                Get
                    Return Me.columnRelatedProjectName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RelationshipColumn() As DataColumn
                Get
                    Return Me.columnRelationship
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectRelationsRow
                Get
                    Return CType(Me.Rows(index),ProjectRelationsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event is raised by the matching OnRow override after the base method has
            ''' run.
            ''' </summary>
            Public Event ProjectRelationsRowChanging As ProjectRelationsRowChangeEventHandler
            
            Public Event ProjectRelationsRowChanged As ProjectRelationsRowChangeEventHandler
            
            Public Event ProjectRelationsRowDeleting As ProjectRelationsRowChangeEventHandler
            
            Public Event ProjectRelationsRowDeleted As ProjectRelationsRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectRelationsRow(ByVal row As ProjectRelationsRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectRelationsRow(ByVal ProjectUID As System.Guid, ByVal ProjectName As String, ByVal RelatedProjectUID As System.Guid, ByVal RelatedProjectName As String, ByVal Relationship As Integer) As ProjectRelationsRow
                Dim rowProjectRelationsRow As ProjectRelationsRow = CType(Me.NewRow,ProjectRelationsRow)
                Dim columnValuesArray() As Object = New Object() {ProjectUID, ProjectName, RelatedProjectUID, RelatedProjectName, Relationship}
                rowProjectRelationsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowProjectRelationsRow)
                Return rowProjectRelationsRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByProjectUIDRelatedProjectUID(ByVal ProjectUID As System.Guid, ByVal RelatedProjectUID As System.Guid) As ProjectRelationsRow
                ' Rows.Find uses the two-column primary key set in InitClass, so the values must
                ' be given in the order ProjectUID then RelatedProjectUID; it returns Nothing when
                ' no row matches.
                Return CType(Me.Rows.Find(New Object() {ProjectUID, RelatedProjectUID}),ProjectRelationsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As ProjectRelationsDataTable = CType(MyBase.Clone,ProjectRelationsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New ProjectRelationsDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnProjectUID = MyBase.Columns("ProjectUID")
                Me.columnProjectName = MyBase.Columns("ProjectName")
                Me.columnRelatedProjectUID = MyBase.Columns("RelatedProjectUID")
                Me.columnRelatedProjectName = MyBase.Columns("RelatedProjectName")
                Me.columnRelationship = MyBase.Columns("Relationship")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnProjectUID = New DataColumn("ProjectUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectUID)
                Me.columnProjectName = New DataColumn("ProjectName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectName)
                Me.columnRelatedProjectUID = New DataColumn("RelatedProjectUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelatedProjectUID)
                Me.columnRelatedProjectName = New DataColumn("RelatedProjectName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelatedProjectName)
                Me.columnRelationship = New DataColumn("Relationship", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelationship)
                ' Passing True makes this constraint the table's PrimaryKey, which
                ' FindByProjectUIDRelatedProjectUID relies on, and a repeated
                ' ProjectUID/RelatedProjectUID pair is refused.
                Me.Constraints.Add(New UniqueConstraint("ProjectRelationsPrimaryKey", New DataColumn() {Me.columnProjectUID, Me.columnRelatedProjectUID}, true))
                ' Every column rejects DBNull; the name and Relationship columns get defaults (""
                ' and 0), but the two GUID columns have none, so a new row must set both before it
                ' is added.
                Me.columnProjectUID.AllowDBNull = false
                Me.columnProjectName.AllowDBNull = false
                Me.columnProjectName.DefaultValue = CType("",String)
                Me.columnRelatedProjectUID.AllowDBNull = false
                Me.columnRelatedProjectName.AllowDBNull = false
                Me.columnRelatedProjectName.DefaultValue = CType("",String)
                Me.columnRelationship.AllowDBNull = false
                Me.columnRelationship.DefaultValue = CType(0,Integer)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectRelationsRow() As ProjectRelationsRow
                Return CType(Me.NewRow,ProjectRelationsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ProjectRelationsRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ProjectRelationsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent ProjectRelationsRowChanged(Me, New ProjectRelationsRowChangeEvent(CType(e.Row,ProjectRelationsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent ProjectRelationsRowChanging(Me, New ProjectRelationsRowChangeEvent(CType(e.Row,ProjectRelationsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent ProjectRelationsRowDeleted(Me, New ProjectRelationsRowChangeEvent(CType(e.Row,ProjectRelationsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent ProjectRelationsRowDeleting(Me, New ProjectRelationsRowChangeEvent(CType(e.Row,ProjectRelationsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectRelationsRow(ByVal row As ProjectRelationsRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectRelationsDataSet = New ProjectRelationsDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the inline schema part may be
                ' absent or repeated without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates those elements only where a matching schema is known.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectRelationsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Uses the same byte-comparison check as GetTypedDataSetSchema to avoid
                ' registering a duplicate DataSet schema.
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
                                
                                ' An empty loop body as in the DataSet version: the condition
                                ' reads one byte from each stream and stops at the first mismatch.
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
                ' Registers the DataSet schema when no identical one is present.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRelationsRow
            Inherits DataRow
            
            ''' <summary>
            ''' The owning table is cached once so every property can reach its typed column fields.
            ''' </summary>
            Private tableProjectRelations As ProjectRelationsDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is the table whose builder created this row, which NewRowFromBuilder
                ' guarantees is a ProjectRelationsDataTable.
                Me.tableProjectRelations = CType(Me.Table,ProjectRelationsDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectUID() As System.Guid
                Get
                    ' Reading the value before it has been set fails, because a new row holds
                    ' DBNull here and DBNull cannot be cast to Guid.
                    Return CType(Me(Me.tableProjectRelations.ProjectUIDColumn),System.Guid)
                End Get
                Set
                    ' Writes go through the DataRow indexer, so column rules and row-change events
                    ' apply; the same holds for every setter below.
                    Me(Me.tableProjectRelations.ProjectUIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectName() As String
                Get
                    ' Cast from the stored object; the column default "" means a new row returns
                    ' an empty string, not Nothing.
                    Return CType(Me(Me.tableProjectRelations.ProjectNameColumn),String)
                End Get
                Set
                    Me(Me.tableProjectRelations.ProjectNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RelatedProjectUID() As System.Guid
                Get
                    ' Like ProjectUID, reading this before it has been set fails on DBNull.
                    Return CType(Me(Me.tableProjectRelations.RelatedProjectUIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableProjectRelations.RelatedProjectUIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RelatedProjectName() As String
                Get
                    ' Defaults to "" on a new row, so reading it does not fail before assignment.
                    Return CType(Me(Me.tableProjectRelations.RelatedProjectNameColumn),String)
                End Get
                Set
                    Me(Me.tableProjectRelations.RelatedProjectNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Relationship() As Integer
                Get
                    ' Defaults to 0 on a new row.
                    Return CType(Me(Me.tableProjectRelations.RelationshipColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRelations.RelationshipColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRelationsRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row that raised the event, captured once at construction for the typed handlers.
            ''' </summary>
            Private eventRow As ProjectRelationsRow
            
            ''' <summary>
            ''' DataRowAction of the change, taken from the underlying DataRowChangeEventArgs.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectRelationsRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectRelationsRow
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
