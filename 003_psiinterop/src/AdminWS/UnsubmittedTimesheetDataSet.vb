' Provides a strongly typed DataSet with a single TimePeriods table, whose rows carry two Guid
' keys, two dates, three strings and a Byte, plus nested typed row, event-argument and delegate
' types. The public constructor builds the fixed schema through InitClass. The deserialization
' paths rebuild the schema from a stored string or an XML reader, then call InitVars so the cached
' table and column fields point at whatever objects now sit in the collections. Every typed
' accessor reads through those cached fields, so any code that replaces tables or columns must
' finish with InitVars; the SchemaChanged handler does this when a table or relation is removed.
' The shared GetTypedDataSetSchema and GetTypedTableSchema methods supply XML schema types for XML
' serialization and register the data set schema in the caller's XmlSchemaSet.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AdminWS
    
    ''' <summary>
    ''' XmlSchemaProviderAttribute makes XML serialization call the shared GetTypedDataSetSchema for
    ''' this type's schema instead of reflecting over its members, and XmlRootAttribute fixes the
    ''' root element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("UnsubmittedTimesheetDataSet"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.ComponentModel.ToolboxItem(true)>  _
    Public Class UnsubmittedTimesheetDataSet
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the TimePeriods table that TimePeriods returns; InitClass and
        ''' InitVars set it, and it becomes Nothing if a loaded schema has no table of that name.
        ''' </summary>
        Private tableTimePeriods As TimePeriodsDataTable
        
        ''' <summary>
        ''' Held in a field because the property is overridden below; IncludeSchema means serialized
        ''' output carries its own schema, and Clone copies this value to the copy.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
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
            ' Binary payload: the base has already restored the tables as typed instances, and the
            ' table's own deserialization constructor binds its columns, so InitVars(False) only
            ' picks up the table reference.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' Any other payload stores the schema as a string under the "XmlSchema" key, which
            ' both branches below read from.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' With an embedded schema, the schema is loaded into a scratch untyped DataSet first,
            ' so the TimePeriods table can be swapped for the typed wrapper before any columns
            ' arrive.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("TimePeriods")) Is Nothing) Then
                    ' The wrapper copies only table-level settings and holds no columns yet; the
                    ' Merge below adds them, which is why the typed table must already be in
                    ' Tables before Merge runs.
                    MyBase.Tables.Add(New TimePeriodsDataTable(ds.Tables("TimePeriods")))
                End If
                ' Data-set-level settings are copied from the stored schema so this instance
                ' matches what was serialized, not the defaults.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' With MissingSchemaAction.Add, Merge creates whatever columns and constraints the
                ' typed table lacks; False means incoming values are not treated as preserved
                ' local changes.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Rebinds both the table field and the table's column fields, now that Merge has
                ' created the columns.
                Me.InitVars
            Else
                ' Without an embedded schema, the stored schema text is read straight into this
                ' instance.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' The row data is loaded only after the schema exists, because rows need the columns
            ' to land in.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached table, not a name lookup, so it reflects the last InitClass or
        ''' InitVars call and can be Nothing after loading a schema without TimePeriods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TimePeriods() As TimePeriodsDataTable
            Get
                Return Me.tableTimePeriods
            End Get
        End Property
        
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
        ''' Tables and Relations are redeclared only to hide them from designer serialization; both
        ''' return the base collections unchanged.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As UnsubmittedTimesheetDataSet = CType(MyBase.Clone,UnsubmittedTimesheetDataSet)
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
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the existing tables; the resulting Remove events run SchemaChanged,
                ' which clears the cached table field until InitVars runs again below.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' Reads the inline schema and the data together into the scratch DataSet.
                ds.ReadXml(reader)
                If (Not (ds.Tables("TimePeriods")) Is Nothing) Then
                    MyBase.Tables.Add(New TimePeriodsDataTable(ds.Tables("TimePeriods")))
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
                ' Data-only XML relies on the schema that the constructor's InitClass already
                ' built, and InitVars then refreshes the cached fields.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream must be rewound after writing, or XmlSchema.Read would start at the end
            ' and find nothing to parse.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableTimePeriods = CType(MyBase.Tables("TimePeriods"),TimePeriodsDataTable)
            ' False is passed only by the binary deserialization path, where the table has already
            ' bound its own columns.
            If (initTable = true) Then
                If (Not (Me.tableTimePeriods) Is Nothing) Then
                    Me.tableTimePeriods.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "UnsubmittedTimesheetDataSet"
            Me.Prefix = ""
            Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/UnsubmittedTimeshee"& _ 
                "tDataSet/"
            ' With constraints enforced, the unique key on (WPRD_UID, RES_UID) and the non-null
            ' key columns are checked as rows are added or changed.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableTimePeriods = New TimePeriodsDataTable()
            MyBase.Tables.Add(Me.tableTimePeriods)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeTimePeriods() As Boolean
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
            ' A throwaway instance, used only for its namespace and its generated schema.
            Dim ds As UnsubmittedTimesheetDataSet = New UnsubmittedTimesheetDataSet()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the namespace is already in the set, each schema registered under it is written
            ' out and compared with this one so that the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties the reused buffer, so each registered schema is
                        ' compared on its own bytes only.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal serialized length are compared byte by byte; any
                        ' other length moves straight on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until the end of s1 or a byte mismatch;
                            ' for example, two 900-byte streams that differ at index 400 stop with
                            ' s1.Position at 401, which fails the check below.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the comparison ran to the end of s1, the schema counts as
                            ' already registered and the type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class TimePeriodsDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields cached for the typed row accessors; InitClass creates them and
            ''' InitVars re-fetches them by name after cloning or deserialization.
            ''' </summary>
            Private columnWPRD_UID As System.Data.DataColumn
            
            Private columnWPRD_START_DATE As System.Data.DataColumn
            
            Private columnWPRD_FINISH_DATE As System.Data.DataColumn
            
            Private columnWPRD_NAME As System.Data.DataColumn
            
            Private columnRES_UID As System.Data.DataColumn
            
            Private columnRES_NAME As System.Data.DataColumn
            
            Private columnTS_NAME As System.Data.DataColumn
            
            Private columnTS_STATUS_ENUM As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "TimePeriods"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its data set's value, so otherwise the wrapper keeps taking them from the data
                ' set it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal.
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
                ' The base restores the columns and rows, and InitVars then binds the column
                ' fields, which is why the data set's binary path can skip that step.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WPRD_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWPRD_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WPRD_START_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWPRD_START_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WPRD_FINISH_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWPRD_FINISH_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WPRD_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWPRD_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRES_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TS_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTS_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TS_STATUS_ENUMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTS_STATUS_ENUM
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As TimePeriodsRow
                Get
                    Return CType(Me.Rows(index),TimePeriodsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the OnRow overrides below, after the untyped
            ''' DataTable events, and carry the row already cast to TimePeriodsRow.
            ''' </summary>
            Public Event TimePeriodsRowChanging As TimePeriodsRowChangeEventHandler
            
            Public Event TimePeriodsRowChanged As TimePeriodsRowChangeEventHandler
            
            Public Event TimePeriodsRowDeleting As TimePeriodsRowChangeEventHandler
            
            Public Event TimePeriodsRowDeleted As TimePeriodsRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddTimePeriodsRow(ByVal row As TimePeriodsRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddTimePeriodsRow( _
                        ByVal WPRD_UID As System.Guid,  _
                        ByVal WPRD_START_DATE As Date,  _
                        ByVal WPRD_FINISH_DATE As Date,  _
                        ByVal WPRD_NAME As String,  _
                        ByVal RES_UID As System.Guid,  _
                        ByVal RES_NAME As String,  _
                        ByVal TS_NAME As String,  _
                        ByVal TS_STATUS_ENUM As Byte) As TimePeriodsRow
                Dim rowTimePeriodsRow As TimePeriodsRow = CType(Me.NewRow,TimePeriodsRow)
                ' The array order must match the column order in InitClass, because ItemArray
                ' assigns values by position.
                Dim columnValuesArray() As Object = New Object() {WPRD_UID, WPRD_START_DATE, WPRD_FINISH_DATE, WPRD_NAME, RES_UID, RES_NAME, TS_NAME, TS_STATUS_ENUM}
                rowTimePeriodsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowTimePeriodsRow)
                Return rowTimePeriodsRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByWPRD_UIDRES_UID(ByVal WPRD_UID As System.Guid, ByVal RES_UID As System.Guid) As TimePeriodsRow
                Return CType(Me.Rows.Find(New Object() {WPRD_UID, RES_UID}),TimePeriodsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As TimePeriodsDataTable = CType(MyBase.Clone,TimePeriodsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New TimePeriodsDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnWPRD_UID = MyBase.Columns("WPRD_UID")
                Me.columnWPRD_START_DATE = MyBase.Columns("WPRD_START_DATE")
                Me.columnWPRD_FINISH_DATE = MyBase.Columns("WPRD_FINISH_DATE")
                Me.columnWPRD_NAME = MyBase.Columns("WPRD_NAME")
                Me.columnRES_UID = MyBase.Columns("RES_UID")
                Me.columnRES_NAME = MyBase.Columns("RES_NAME")
                Me.columnTS_NAME = MyBase.Columns("TS_NAME")
                Me.columnTS_STATUS_ENUM = MyBase.Columns("TS_STATUS_ENUM")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnWPRD_UID = New System.Data.DataColumn("WPRD_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWPRD_UID)
                Me.columnWPRD_START_DATE = New System.Data.DataColumn("WPRD_START_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWPRD_START_DATE)
                Me.columnWPRD_FINISH_DATE = New System.Data.DataColumn("WPRD_FINISH_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWPRD_FINISH_DATE)
                Me.columnWPRD_NAME = New System.Data.DataColumn("WPRD_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWPRD_NAME)
                Me.columnRES_UID = New System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_UID)
                Me.columnRES_NAME = New System.Data.DataColumn("RES_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRES_NAME)
                Me.columnTS_NAME = New System.Data.DataColumn("TS_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTS_NAME)
                Me.columnTS_STATUS_ENUM = New System.Data.DataColumn("TS_STATUS_ENUM", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTS_STATUS_ENUM)
                ' The final True makes this unique constraint the primary key, which
                ' FindByWPRD_UIDRES_UID depends on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnWPRD_UID, Me.columnRES_UID}, true))
                ' Both key columns reject DBNull, which is why their row getters have no DBNull
                ' handling and there are no Is or Set Null methods for them.
                Me.columnWPRD_UID.AllowDBNull = false
                Me.columnRES_UID.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewTimePeriodsRow() As TimePeriodsRow
                Return CType(Me.NewRow,TimePeriodsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New TimePeriodsRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(TimePeriodsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.TimePeriodsRowChangedEvent) Is Nothing) Then
                    RaiseEvent TimePeriodsRowChanged(Me, New TimePeriodsRowChangeEvent(CType(e.Row,TimePeriodsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.TimePeriodsRowChangingEvent) Is Nothing) Then
                    RaiseEvent TimePeriodsRowChanging(Me, New TimePeriodsRowChangeEvent(CType(e.Row,TimePeriodsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.TimePeriodsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TimePeriodsRowDeleted(Me, New TimePeriodsRowChangeEvent(CType(e.Row,TimePeriodsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.TimePeriodsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TimePeriodsRowDeleting(Me, New TimePeriodsRowChangeEvent(CType(e.Row,TimePeriodsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveTimePeriodsRow(ByVal row As TimePeriodsRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As UnsubmittedTimesheetDataSet = New UnsubmittedTimesheetDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and a MaxOccurs of Decimal.MaxValue let the schema part be absent or
                ' repeated without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1 here, so exactly one diffgram element is
                ' required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TimePeriodsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The namespace check, byte comparison and stream cleanup here repeat
                ' GetTypedDataSetSchema step for step.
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
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class TimePeriodsRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Captured from Me.Table when the row is built, so the accessors use the column fields
            ''' of the table that created this row.
            ''' </summary>
            Private tableTimePeriods As TimePeriodsDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableTimePeriods = CType(Me.Table,TimePeriodsDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WPRD_UID() As System.Guid
                Get
                    Return CType(Me(Me.tableTimePeriods.WPRD_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableTimePeriods.WPRD_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WPRD_START_DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableTimePeriods.WPRD_START_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'WPRD_START_DATE' in table 'TimePeriods' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes only a Date; SetWPRD_START_DATENull is the only way to
                    ' store DBNull in this column.
                    Me(Me.tableTimePeriods.WPRD_START_DATEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WPRD_FINISH_DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableTimePeriods.WPRD_FINISH_DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'WPRD_FINISH_DATE' in table 'TimePeriods' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTimePeriods.WPRD_FINISH_DATEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property WPRD_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTimePeriods.WPRD_NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'WPRD_NAME' in table 'TimePeriods' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTimePeriods.WPRD_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_UID() As System.Guid
                Get
                    Return CType(Me(Me.tableTimePeriods.RES_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableTimePeriods.RES_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RES_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTimePeriods.RES_NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RES_NAME' in table 'TimePeriods' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTimePeriods.RES_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property TS_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTimePeriods.TS_NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TS_NAME' in table 'TimePeriods' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTimePeriods.TS_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property TS_STATUS_ENUM() As Byte
                Get
                    Try 
                        Return CType(Me(Me.tableTimePeriods.TS_STATUS_ENUMColumn),Byte)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TS_STATUS_ENUM' in table 'TimePeriods' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTimePeriods.TS_STATUS_ENUMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWPRD_START_DATENull() As Boolean
                Return Me.IsNull(Me.tableTimePeriods.WPRD_START_DATEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWPRD_START_DATENull()
                Me(Me.tableTimePeriods.WPRD_START_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWPRD_FINISH_DATENull() As Boolean
                Return Me.IsNull(Me.tableTimePeriods.WPRD_FINISH_DATEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWPRD_FINISH_DATENull()
                Me(Me.tableTimePeriods.WPRD_FINISH_DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWPRD_NAMENull() As Boolean
                Return Me.IsNull(Me.tableTimePeriods.WPRD_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWPRD_NAMENull()
                Me(Me.tableTimePeriods.WPRD_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRES_NAMENull() As Boolean
                Return Me.IsNull(Me.tableTimePeriods.RES_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRES_NAMENull()
                Me(Me.tableTimePeriods.RES_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsTS_NAMENull() As Boolean
                Return Me.IsNull(Me.tableTimePeriods.TS_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTS_NAMENull()
                Me(Me.tableTimePeriods.TS_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsTS_STATUS_ENUMNull() As Boolean
                Return Me.IsNull(Me.tableTimePeriods.TS_STATUS_ENUMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTS_STATUS_ENUMNull()
                Me(Me.tableTimePeriods.TS_STATUS_ENUMColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class TimePeriodsRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As TimePeriodsRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As TimePeriodsRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As TimePeriodsRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Signature shared by all four TimePeriodsDataTable events, with the sender being the
        ''' raising table.
        ''' </summary>
        Public Delegate Sub TimePeriodsRowChangeEventHandler(ByVal sender As Object, ByVal e As TimePeriodsRowChangeEvent)
    End Class
End Namespace
