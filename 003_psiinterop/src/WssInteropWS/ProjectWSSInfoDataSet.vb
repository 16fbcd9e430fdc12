' Holds one table, ProjWssInfo, whose rows carry two Guid fields, eight string fields and four
' integer role IDs, with WSS_SERVER_UID as the non-null, unique primary key. The outer DataSet
' builds that table through InitClass, or restores it through the serialization constructor and
' ReadXmlSerializable. After any path that replaces the table, InitVars re-binds the cached table
' and column fields, which is why Clone, schema-change handling and XML reading all end by calling
' it. ProjWssInfoRow reads and writes cells through its table's cached columns and raises
' StrongTypingException when a nullable cell holds DBNull. The table re-raises base row events as
' typed ProjWssInfoRowChangeEvent arguments, and two shared schema-provider methods register the
' DataSet schema in an XmlSchemaSet unless a matching one is already there.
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

Namespace WssInteropWS
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute makes XmlSerializer call GetTypedDataSetSchema for this
    ''' type's schema instead of reflecting over its members, and XmlRoot fixes the root element
    ''' name used when the set is serialized as XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("ProjectWSSInfoDataSet"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class ProjectWSSInfoDataSet
        Inherits DataSet
        
        ''' <summary>
        ''' Cached reference to the table named "ProjWssInfo" in Tables. InitClass sets it when
        ''' building the schema, and InitVars resets it after deserialization, cloning or table
        ''' removal. It is Nothing whenever the set holds no table of that name, for example after
        ''' Reset or when an incoming schema lacks that table.
        ''' </summary>
        Private tableProjWssInfo As ProjWssInfoDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode property. It starts at
        ''' IncludeSchema, so serialized forms carry the schema unless a caller changes it. Clone
        ''' copies it by hand because it lives outside the base class state.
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
            ' In binary form the tables and rows arrive already built, including the typed table,
            ' whose own deserialization constructor has bound its columns. InitVars(false)
            ' therefore only re-binds the table field, and the method returns before the
            ' "XmlSchema" entry is read.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels in the serialization info as an XSD string under the key
            ' "XmlSchema". It must be applied before GetSerializationData, which loads rows into
            ' the columns that this schema defines.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' If the incoming schema has no table named "ProjWssInfo", none is added; after
                ' the Merge below, InitVars leaves tableProjWssInfo as Nothing.
                If (Not (ds.Tables("ProjWssInfo")) Is Nothing) Then
                    ' The ProjWssInfoDataTable(DataTable) constructor copies only the name and
                    ' table settings, not columns. The typed table is added first so that the
                    ' Merge below fills it with the missing columns instead of creating a plain
                    ' DataTable under the same name.
                    MyBase.Tables.Add(New ProjWssInfoDataTable(ds.Tables("ProjWssInfo")))
                End If
                ' The set-level settings are copied from the scratch set before merging, so the
                ' merged tables inherit the same locale, case rules and constraint enforcement.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add makes Merge add every column, table and relation that
                ' this set lacks, which is how the empty typed table gets its 14 columns. Passing
                ' false for preserveChanges lets incoming values replace existing ones.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Runs InitVars(true), which binds the table field and then the table's column
                ' fields, now that Merge has created the columns.
                Me.InitVars
            Else
                ' ReadXmlSchema builds the schema directly into this set. On this path the scratch
                ' set and the typed-table substitution are not used.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the row data stored in the serialization info into the schema set up above; it
            ' must follow the schema step.
            Me.GetSerializationData(info, context)
            ' The handlers are attached at the end so the table additions made while rebuilding
            ' the schema do not pass through SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjWssInfo() As ProjWssInfoDataTable
            Get
                Return Me.tableProjWssInfo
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
            Dim cln As ProjectWSSInfoDataSet = CType(MyBase.Clone,ProjectWSSInfoDataSet)
            cln.InitVars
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
                ' Reset removes every table, which fires SchemaChanged with Remove; InitVars then
                ' leaves tableProjWssInfo as Nothing until the InitVars call after the Merge.
                Me.Reset
                Dim ds As DataSet = New DataSet
                ' ReadXml loads both schema and data into the scratch set, so the Merge below
                ' brings in rows as well as columns.
                ds.ReadXml(reader)
                If (Not (ds.Tables("ProjWssInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjWssInfoDataTable(ds.Tables("ProjWssInfo")))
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
                ' The XML is read against the schema already present in this set; InitVars
                ' afterwards re-binds the cached fields in case the read changed the tables.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' Rewinds to the start; without this the reader would begin at the end of the stream
            ' and find no schema.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableProjWssInfo = CType(MyBase.Tables("ProjWssInfo"),ProjWssInfoDataTable)
            ' False is passed only on binary deserialization, where the table's own
            ' deserialization constructor has already bound its columns.
            If (initTable = true) Then
                If (Not (Me.tableProjWssInfo) Is Nothing) Then
                    Me.tableProjWssInfo.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ProjectWSSInfoDataSet"
            Me.Prefix = ""
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectWSSInf"& _ 
                "oDataSet/"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            ' Constructing the table runs its InitClass, so it arrives with all 14 columns and its
            ' primary key before it is added.
            Me.tableProjWssInfo = New ProjWssInfoDataTable
            MyBase.Tables.Add(Me.tableProjWssInfo)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjWssInfo() As Boolean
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
            Dim ds As ProjectWSSInfoDataSet = New ProjectWSSInfoDataSet
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Equality is tested by serializing both schemas to bytes. The candidate is skipped at
            ' once if the lengths differ; for example, 1200 bytes against 1180 needs no byte
            ' reads. Only when the lengths are equal are the bytes compared one pair at a time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once into s1 and reused for every candidate in the same
                    ' namespace.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes before the next
                        ' schema is written, so the length comparison sees only the current
                        ' candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty; each test of the condition reads one byte
                            ' from each stream, so both advance together until a pair differs or
                            ' s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Returns without adding anything when the comparison reached the end
                            ' of s1, treating the registered schema as the same one.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return as well, so both memory streams are closed however
                    ' the loop exits.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not yet registered or no candidate compared equal; the
            ' DataSet schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
        
        ''' <summary>
        ''' Handler signature shared by the table's four typed row events, whose argument wraps the
        ''' row and its DataRowAction.
        ''' </summary>
        Public Delegate Sub ProjWssInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjWssInfoRowChangeEvent)
        
        ''' <summary>
        ''' Typed table for the ProjWssInfo rows. GetTypedTableSchema supplies its XML schema, and
        ''' enumeration goes straight to Rows, yielding ProjWssInfoRow instances.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjWssInfoDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached column references, one per column. InitClass assigns them when it creates the
            ''' columns, and InitVars reassigns them by name when the columns come from
            ''' deserialization, Merge or Clone. Row properties read cells only through these
            ''' fields.
            ''' </summary>
            Private columnWSS_SERVER_UID As DataColumn
            
            Private columnPROJECT_UID As DataColumn
            
            Private columnPROJECT_WORKSPACE_URL As DataColumn
            
            Private columnPROJECT_ISSUES_URL As DataColumn
            
            Private columnPROJECT_RISKS_URL As DataColumn
            
            Private columnPROJECT_DOCUMENTS_URL As DataColumn
            
            Private columnPROJECT_WORKSPACE_NAME As DataColumn
            
            Private columnPROJECT_WORKSPACE_VSERVER_URL As DataColumn
            
            Private columnPROJECT_NAME As DataColumn
            
            Private columnPROJECT_COMMITMENTS_URL As DataColumn
            
            Private columnWSS_PWA_ADMIN_ROLE_ID As DataColumn
            
            Private columnWSS_PWA_PROJECT_MANAGER_ROLE_ID As DataColumn
            
            Private columnWSS_PWA_TEAM_MEMBER_ROLE_ID As DataColumn
            
            Private columnWSS_PWA_READER_ROLE_ID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjWssInfo"
                Me.BeginInit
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
                ' Locales are compared by their culture-name strings.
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
            
            ''' <summary>
            ''' Each column accessor returns the cached field, which is Nothing until InitClass or
            ''' InitVars has bound it; the row properties pass these fields to the row indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WSS_SERVER_UIDColumn() As DataColumn
                Get
                    Return Me.columnWSS_SERVER_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_UIDColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_WORKSPACE_URLColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_WORKSPACE_URL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_ISSUES_URLColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_ISSUES_URL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_RISKS_URLColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_RISKS_URL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_DOCUMENTS_URLColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_DOCUMENTS_URL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_WORKSPACE_NAMEColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_WORKSPACE_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_WORKSPACE_VSERVER_URLColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_WORKSPACE_VSERVER_URL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_NAMEColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJECT_COMMITMENTS_URLColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_COMMITMENTS_URL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WSS_PWA_ADMIN_ROLE_IDColumn() As DataColumn
                Get
                    Return Me.columnWSS_PWA_ADMIN_ROLE_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WSS_PWA_PROJECT_MANAGER_ROLE_IDColumn() As DataColumn
                Get
                    Return Me.columnWSS_PWA_PROJECT_MANAGER_ROLE_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WSS_PWA_TEAM_MEMBER_ROLE_IDColumn() As DataColumn
                Get
                    Return Me.columnWSS_PWA_TEAM_MEMBER_ROLE_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WSS_PWA_READER_ROLE_IDColumn() As DataColumn
                Get
                    Return Me.columnWSS_PWA_READER_ROLE_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still counts rows marked Deleted until changes are accepted;
                    ' RemoveProjWssInfoRow removes a row from this count at once.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjWssInfoRow
                Get
                    Return CType(Me.Rows(index),ProjWssInfoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the On* overrides below, each after the matching
            ''' base DataTable event.
            ''' </summary>
            Public Event ProjWssInfoRowChanging As ProjWssInfoRowChangeEventHandler
            
            Public Event ProjWssInfoRowChanged As ProjWssInfoRowChangeEventHandler
            
            Public Event ProjWssInfoRowDeleting As ProjWssInfoRowChangeEventHandler
            
            Public Event ProjWssInfoRowDeleted As ProjWssInfoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjWssInfoRow(ByVal row As ProjWssInfoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjWssInfoRow( _
                        ByVal WSS_SERVER_UID As System.Guid,  _
                        ByVal PROJECT_UID As System.Guid,  _
                        ByVal PROJECT_WORKSPACE_URL As String,  _
                        ByVal PROJECT_ISSUES_URL As String,  _
                        ByVal PROJECT_RISKS_URL As String,  _
                        ByVal PROJECT_DOCUMENTS_URL As String,  _
                        ByVal PROJECT_WORKSPACE_NAME As String,  _
                        ByVal PROJECT_WORKSPACE_VSERVER_URL As String,  _
                        ByVal PROJECT_NAME As String,  _
                        ByVal PROJECT_COMMITMENTS_URL As String,  _
                        ByVal WSS_PWA_ADMIN_ROLE_ID As Integer,  _
                        ByVal WSS_PWA_PROJECT_MANAGER_ROLE_ID As Integer,  _
                        ByVal WSS_PWA_TEAM_MEMBER_ROLE_ID As Integer,  _
                        ByVal WSS_PWA_READER_ROLE_ID As Integer) As ProjWssInfoRow
                Dim rowProjWssInfoRow As ProjWssInfoRow = CType(Me.NewRow,ProjWssInfoRow)
                Dim columnValuesArray() As Object = New Object() {WSS_SERVER_UID, PROJECT_UID, PROJECT_WORKSPACE_URL, PROJECT_ISSUES_URL, PROJECT_RISKS_URL, PROJECT_DOCUMENTS_URL, PROJECT_WORKSPACE_NAME, PROJECT_WORKSPACE_VSERVER_URL, PROJECT_NAME, PROJECT_COMMITMENTS_URL, WSS_PWA_ADMIN_ROLE_ID, WSS_PWA_PROJECT_MANAGER_ROLE_ID, WSS_PWA_TEAM_MEMBER_ROLE_ID, WSS_PWA_READER_ROLE_ID}
                rowProjWssInfoRow.ItemArray = columnValuesArray
                ' Adding applies the table's constraints, so a duplicate WSS_SERVER_UID fails
                ' here, after the row has been filled but before it joins Rows.
                Me.Rows.Add(rowProjWssInfoRow)
                Return rowProjWssInfoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByWSS_SERVER_UID(ByVal WSS_SERVER_UID As System.Guid) As ProjWssInfoRow
                Return CType(Me.Rows.Find(New Object() {WSS_SERVER_UID}),ProjWssInfoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As ProjWssInfoDataTable = CType(MyBase.Clone,ProjWssInfoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New ProjWssInfoDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnWSS_SERVER_UID = MyBase.Columns("WSS_SERVER_UID")
                Me.columnPROJECT_UID = MyBase.Columns("PROJECT_UID")
                Me.columnPROJECT_WORKSPACE_URL = MyBase.Columns("PROJECT_WORKSPACE_URL")
                Me.columnPROJECT_ISSUES_URL = MyBase.Columns("PROJECT_ISSUES_URL")
                Me.columnPROJECT_RISKS_URL = MyBase.Columns("PROJECT_RISKS_URL")
                Me.columnPROJECT_DOCUMENTS_URL = MyBase.Columns("PROJECT_DOCUMENTS_URL")
                Me.columnPROJECT_WORKSPACE_NAME = MyBase.Columns("PROJECT_WORKSPACE_NAME")
                Me.columnPROJECT_WORKSPACE_VSERVER_URL = MyBase.Columns("PROJECT_WORKSPACE_VSERVER_URL")
                Me.columnPROJECT_NAME = MyBase.Columns("PROJECT_NAME")
                Me.columnPROJECT_COMMITMENTS_URL = MyBase.Columns("PROJECT_COMMITMENTS_URL")
                Me.columnWSS_PWA_ADMIN_ROLE_ID = MyBase.Columns("WSS_PWA_ADMIN_ROLE_ID")
                Me.columnWSS_PWA_PROJECT_MANAGER_ROLE_ID = MyBase.Columns("WSS_PWA_PROJECT_MANAGER_ROLE_ID")
                Me.columnWSS_PWA_TEAM_MEMBER_ROLE_ID = MyBase.Columns("WSS_PWA_TEAM_MEMBER_ROLE_ID")
                Me.columnWSS_PWA_READER_ROLE_ID = MyBase.Columns("WSS_PWA_READER_ROLE_ID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnWSS_SERVER_UID = New DataColumn("WSS_SERVER_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSS_SERVER_UID)
                Me.columnPROJECT_UID = New DataColumn("PROJECT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_UID)
                Me.columnPROJECT_WORKSPACE_URL = New DataColumn("PROJECT_WORKSPACE_URL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_WORKSPACE_URL)
                Me.columnPROJECT_ISSUES_URL = New DataColumn("PROJECT_ISSUES_URL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_ISSUES_URL)
                Me.columnPROJECT_RISKS_URL = New DataColumn("PROJECT_RISKS_URL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_RISKS_URL)
                Me.columnPROJECT_DOCUMENTS_URL = New DataColumn("PROJECT_DOCUMENTS_URL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_DOCUMENTS_URL)
                Me.columnPROJECT_WORKSPACE_NAME = New DataColumn("PROJECT_WORKSPACE_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_WORKSPACE_NAME)
                Me.columnPROJECT_WORKSPACE_VSERVER_URL = New DataColumn("PROJECT_WORKSPACE_VSERVER_URL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_WORKSPACE_VSERVER_URL)
                Me.columnPROJECT_NAME = New DataColumn("PROJECT_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_NAME)
                Me.columnPROJECT_COMMITMENTS_URL = New DataColumn("PROJECT_COMMITMENTS_URL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_COMMITMENTS_URL)
                Me.columnWSS_PWA_ADMIN_ROLE_ID = New DataColumn("WSS_PWA_ADMIN_ROLE_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSS_PWA_ADMIN_ROLE_ID)
                Me.columnWSS_PWA_PROJECT_MANAGER_ROLE_ID = New DataColumn("WSS_PWA_PROJECT_MANAGER_ROLE_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSS_PWA_PROJECT_MANAGER_ROLE_ID)
                Me.columnWSS_PWA_TEAM_MEMBER_ROLE_ID = New DataColumn("WSS_PWA_TEAM_MEMBER_ROLE_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSS_PWA_TEAM_MEMBER_ROLE_ID)
                Me.columnWSS_PWA_READER_ROLE_ID = New DataColumn("WSS_PWA_READER_ROLE_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSS_PWA_READER_ROLE_ID)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByWSS_SERVER_UID needs for Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnWSS_SERVER_UID}, true))
                ' Together with the constraint above, the key must be present and distinct in
                ' every row added to the table; this is why ProjWssInfoRow has no null helpers for
                ' it.
                Me.columnWSS_SERVER_UID.AllowDBNull = false
                Me.columnWSS_SERVER_UID.Unique = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjWssInfoRow() As ProjWssInfoRow
                Return CType(Me.NewRow,ProjWssInfoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ProjWssInfoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ProjWssInfoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent ProjWssInfoRowChanged(Me, New ProjWssInfoRowChangeEvent(CType(e.Row,ProjWssInfoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed; the base OnRowChanging runs first, then
                ' the typed event.
                MyBase.OnRowChanging(e)
                RaiseEvent ProjWssInfoRowChanging(Me, New ProjWssInfoRowChangeEvent(CType(e.Row,ProjWssInfoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Follows a deletion; the base OnRowDeleted runs first, then the typed event with
                ' the same row and action.
                MyBase.OnRowDeleted(e)
                RaiseEvent ProjWssInfoRowDeleted(Me, New ProjWssInfoRowChangeEvent(CType(e.Row,ProjWssInfoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before a row is deleted; the base handler runs first, then
                ' ProjWssInfoRowDeleting.
                MyBase.OnRowDeleting(e)
                RaiseEvent ProjWssInfoRowDeleting(Me, New ProjWssInfoRowChangeEvent(CType(e.Row,ProjWssInfoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjWssInfoRow(ByVal row As ProjWssInfoRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no pending deletion remains for change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As ProjectWSSInfoDataSet = New ProjectWSSInfoDataSet
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs leaves the number of schema elements unbounded,
                ' while MinOccurs 0 lets them be absent.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required, since MinOccurs is 1 and MaxOccurs
                ' keeps its default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjWssInfoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same check as GetTypedDataSetSchema: the schema is added only when no registered
                ' schema in its namespace has an equal serialized form.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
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
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjWssInfoRow
            Inherits DataRow
            
            Private tableProjWssInfo As ProjWssInfoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The Friend constructor is reached only through NewRowFromBuilder, so Me.Table is
                ' always a ProjWssInfoDataTable and the cast holds; the cached table gives the
                ' properties direct access to the column fields.
                Me.tableProjWssInfo = CType(Me.Table,ProjWssInfoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WSS_SERVER_UID() As System.Guid
                Get
                    Return CType(Me(Me.tableProjWssInfo.WSS_SERVER_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableProjWssInfo.WSS_SERVER_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_UID() As System.Guid
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_UIDColumn),System.Guid)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_UID' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_WORKSPACE_URL() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_URLColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_WORKSPACE_URL' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_URLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_ISSUES_URL() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_ISSUES_URLColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_ISSUES_URL' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_ISSUES_URLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_RISKS_URL() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_RISKS_URLColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_RISKS_URL' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_RISKS_URLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_DOCUMENTS_URL() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_DOCUMENTS_URLColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_DOCUMENTS_URL' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_DOCUMENTS_URLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_WORKSPACE_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_WORKSPACE_NAME' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_WORKSPACE_VSERVER_URL() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_VSERVER_URLColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_WORKSPACE_VSERVER_URL' in table 'ProjWssInfo' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_VSERVER_URLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_NAME' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROJECT_COMMITMENTS_URL() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.PROJECT_COMMITMENTS_URLColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_COMMITMENTS_URL' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.PROJECT_COMMITMENTS_URLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WSS_PWA_ADMIN_ROLE_ID() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.WSS_PWA_ADMIN_ROLE_IDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'WSS_PWA_ADMIN_ROLE_ID' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.WSS_PWA_ADMIN_ROLE_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WSS_PWA_PROJECT_MANAGER_ROLE_ID() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.WSS_PWA_PROJECT_MANAGER_ROLE_IDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'WSS_PWA_PROJECT_MANAGER_ROLE_ID' in table 'ProjWssInfo' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.WSS_PWA_PROJECT_MANAGER_ROLE_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WSS_PWA_TEAM_MEMBER_ROLE_ID() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.WSS_PWA_TEAM_MEMBER_ROLE_IDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'WSS_PWA_TEAM_MEMBER_ROLE_ID' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.WSS_PWA_TEAM_MEMBER_ROLE_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WSS_PWA_READER_ROLE_ID() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableProjWssInfo.WSS_PWA_READER_ROLE_IDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'WSS_PWA_READER_ROLE_ID' in table 'ProjWssInfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjWssInfo.WSS_PWA_READER_ROLE_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_UIDNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_UIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_UIDNull()
                Me(Me.tableProjWssInfo.PROJECT_UIDColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_WORKSPACE_URLNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_WORKSPACE_URLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_WORKSPACE_URLNull()
                Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_URLColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_ISSUES_URLNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_ISSUES_URLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_ISSUES_URLNull()
                Me(Me.tableProjWssInfo.PROJECT_ISSUES_URLColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_RISKS_URLNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_RISKS_URLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_RISKS_URLNull()
                Me(Me.tableProjWssInfo.PROJECT_RISKS_URLColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_DOCUMENTS_URLNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_DOCUMENTS_URLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_DOCUMENTS_URLNull()
                Me(Me.tableProjWssInfo.PROJECT_DOCUMENTS_URLColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_WORKSPACE_NAMENull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_WORKSPACE_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_WORKSPACE_NAMENull()
                Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_NAMEColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_WORKSPACE_VSERVER_URLNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_WORKSPACE_VSERVER_URLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_WORKSPACE_VSERVER_URLNull()
                Me(Me.tableProjWssInfo.PROJECT_WORKSPACE_VSERVER_URLColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_NAMENull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_NAMENull()
                Me(Me.tableProjWssInfo.PROJECT_NAMEColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROJECT_COMMITMENTS_URLNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.PROJECT_COMMITMENTS_URLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROJECT_COMMITMENTS_URLNull()
                Me(Me.tableProjWssInfo.PROJECT_COMMITMENTS_URLColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWSS_PWA_ADMIN_ROLE_IDNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.WSS_PWA_ADMIN_ROLE_IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWSS_PWA_ADMIN_ROLE_IDNull()
                Me(Me.tableProjWssInfo.WSS_PWA_ADMIN_ROLE_IDColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWSS_PWA_PROJECT_MANAGER_ROLE_IDNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.WSS_PWA_PROJECT_MANAGER_ROLE_IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWSS_PWA_PROJECT_MANAGER_ROLE_IDNull()
                Me(Me.tableProjWssInfo.WSS_PWA_PROJECT_MANAGER_ROLE_IDColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWSS_PWA_TEAM_MEMBER_ROLE_IDNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.WSS_PWA_TEAM_MEMBER_ROLE_IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWSS_PWA_TEAM_MEMBER_ROLE_IDNull()
                Me(Me.tableProjWssInfo.WSS_PWA_TEAM_MEMBER_ROLE_IDColumn) = Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWSS_PWA_READER_ROLE_IDNull() As Boolean
                Return Me.IsNull(Me.tableProjWssInfo.WSS_PWA_READER_ROLE_IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWSS_PWA_READER_ROLE_IDNull()
                Me(Me.tableProjWssInfo.WSS_PWA_READER_ROLE_IDColumn) = Convert.DBNull
            End Sub
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjWssInfoRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As ProjWssInfoRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjWssInfoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjWssInfoRow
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
