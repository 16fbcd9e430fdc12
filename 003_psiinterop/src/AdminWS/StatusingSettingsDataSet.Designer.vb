Namespace AdminWS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StatusingSettingsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class StatusingSettingsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableStatusingSettings As StatusingSettingsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("StatusingSettings")) Is Nothing) Then
                MyBase.Tables.Add(New StatusingSettingsDataTable(ds.Tables("StatusingSettings")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatusingSettings() As StatusingSettingsDataTable
        Get
            Return Me.tableStatusingSettings
        End Get
    End Property
    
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
        Dim cln As StatusingSettingsDataSet = CType(MyBase.Clone,StatusingSettingsDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("StatusingSettings")) Is Nothing) Then
                MyBase.Tables.Add(New StatusingSettingsDataTable(ds.Tables("StatusingSettings")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableStatusingSettings = CType(MyBase.Tables("StatusingSettings"),StatusingSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusingSettings) Is Nothing) Then
                Me.tableStatusingSettings.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "StatusingSettingsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/StatusingSettingsDataSet/"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStatusingSettings = New StatusingSettingsDataTable
        MyBase.Tables.Add(Me.tableStatusingSettings)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatusingSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As StatusingSettingsDataSet = New StatusingSettingsDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub StatusingSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As StatusingSettingsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class StatusingSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnWADMIN_UIDFAKE As Global.System.Data.DataColumn
        
        Private columnWADMIN_DEFAULT_TRACKING_METHOD As Global.System.Data.DataColumn
        
        Private columnWADMIN_IS_TRACKING_METHOD_LOCKED As Global.System.Data.DataColumn
        
        Private columnWADMIN_PROTECT_ACTUALS As Global.System.Data.DataColumn
        
        Private columnWADMIN_STAT_LOOK_AHEAD As Global.System.Data.DataColumn
        
        Private columnWADMIN_STAT_PERIOD_TYPE As Global.System.Data.DataColumn
        
        Private columnWADMIN_TS_DEF_ENTRY_MODE_ENUM As Global.System.Data.DataColumn
        
        Private columnWADMIN_WEEK_START_ON_ENUM As Global.System.Data.DataColumn
        
        Private columnWADMIN_STAT_ENABLE_DOWNLOAD As Global.System.Data.DataColumn
        
        Private columnWADMIN_TS_OUTLOOK_DISPLAY_ENUM As Global.System.Data.DataColumn
        
        Private columnWADMIN_STAT_TIMESHEET_TIED As Global.System.Data.DataColumn
        
        Private columnWADMIN_TS_TIED_MODE As Global.System.Data.DataColumn
        
        Private columnWADMIN_STAT_LOOK_AHEAD_PERIODS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StatusingSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_UIDFAKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_UIDFAKE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_DEFAULT_TRACKING_METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_DEFAULT_TRACKING_METHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_IS_TRACKING_METHOD_LOCKEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_IS_TRACKING_METHOD_LOCKED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_PROTECT_ACTUALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_PROTECT_ACTUALS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_STAT_LOOK_AHEADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_STAT_LOOK_AHEAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_STAT_PERIOD_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_STAT_PERIOD_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_TS_DEF_ENTRY_MODE_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_TS_DEF_ENTRY_MODE_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_WEEK_START_ON_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_WEEK_START_ON_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_STAT_ENABLE_DOWNLOADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_STAT_ENABLE_DOWNLOAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_TS_OUTLOOK_DISPLAY_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_TS_OUTLOOK_DISPLAY_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_STAT_TIMESHEET_TIEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_STAT_TIMESHEET_TIED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_TS_TIED_MODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_TS_TIED_MODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WADMIN_STAT_LOOK_AHEAD_PERIODSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWADMIN_STAT_LOOK_AHEAD_PERIODS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatusingSettingsRow
            Get
                Return CType(Me.Rows(index),StatusingSettingsRow)
            End Get
        End Property
        
        Public Event StatusingSettingsRowChanging As StatusingSettingsRowChangeEventHandler
        
        Public Event StatusingSettingsRowChanged As StatusingSettingsRowChangeEventHandler
        
        Public Event StatusingSettingsRowDeleting As StatusingSettingsRowChangeEventHandler
        
        Public Event StatusingSettingsRowDeleted As StatusingSettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStatusingSettingsRow(ByVal row As StatusingSettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStatusingSettingsRow( _
                    ByVal WADMIN_UIDFAKE As Global.System.Guid,  _
                    ByVal WADMIN_DEFAULT_TRACKING_METHOD As Byte,  _
                    ByVal WADMIN_IS_TRACKING_METHOD_LOCKED As Boolean,  _
                    ByVal WADMIN_PROTECT_ACTUALS As Byte,  _
                    ByVal WADMIN_STAT_LOOK_AHEAD As Integer,  _
                    ByVal WADMIN_STAT_PERIOD_TYPE As Byte,  _
                    ByVal WADMIN_TS_DEF_ENTRY_MODE_ENUM As Byte,  _
                    ByVal WADMIN_WEEK_START_ON_ENUM As Byte,  _
                    ByVal WADMIN_STAT_ENABLE_DOWNLOAD As Boolean,  _
                    ByVal WADMIN_TS_OUTLOOK_DISPLAY_ENUM As Byte,  _
                    ByVal WADMIN_STAT_TIMESHEET_TIED As Boolean,  _
                    ByVal WADMIN_TS_TIED_MODE As Boolean,  _
                    ByVal WADMIN_STAT_LOOK_AHEAD_PERIODS As Integer) As StatusingSettingsRow
            Dim rowStatusingSettingsRow As StatusingSettingsRow = CType(Me.NewRow,StatusingSettingsRow)
            Dim columnValuesArray() As Object = New Object() {WADMIN_UIDFAKE, WADMIN_DEFAULT_TRACKING_METHOD, WADMIN_IS_TRACKING_METHOD_LOCKED, WADMIN_PROTECT_ACTUALS, WADMIN_STAT_LOOK_AHEAD, WADMIN_STAT_PERIOD_TYPE, WADMIN_TS_DEF_ENTRY_MODE_ENUM, WADMIN_WEEK_START_ON_ENUM, WADMIN_STAT_ENABLE_DOWNLOAD, WADMIN_TS_OUTLOOK_DISPLAY_ENUM, WADMIN_STAT_TIMESHEET_TIED, WADMIN_TS_TIED_MODE, WADMIN_STAT_LOOK_AHEAD_PERIODS}
            rowStatusingSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStatusingSettingsRow)
            Return rowStatusingSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatusingSettingsDataTable = CType(MyBase.Clone,StatusingSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatusingSettingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWADMIN_UIDFAKE = MyBase.Columns("WADMIN_UIDFAKE")
            Me.columnWADMIN_DEFAULT_TRACKING_METHOD = MyBase.Columns("WADMIN_DEFAULT_TRACKING_METHOD")
            Me.columnWADMIN_IS_TRACKING_METHOD_LOCKED = MyBase.Columns("WADMIN_IS_TRACKING_METHOD_LOCKED")
            Me.columnWADMIN_PROTECT_ACTUALS = MyBase.Columns("WADMIN_PROTECT_ACTUALS")
            Me.columnWADMIN_STAT_LOOK_AHEAD = MyBase.Columns("WADMIN_STAT_LOOK_AHEAD")
            Me.columnWADMIN_STAT_PERIOD_TYPE = MyBase.Columns("WADMIN_STAT_PERIOD_TYPE")
            Me.columnWADMIN_TS_DEF_ENTRY_MODE_ENUM = MyBase.Columns("WADMIN_TS_DEF_ENTRY_MODE_ENUM")
            Me.columnWADMIN_WEEK_START_ON_ENUM = MyBase.Columns("WADMIN_WEEK_START_ON_ENUM")
            Me.columnWADMIN_STAT_ENABLE_DOWNLOAD = MyBase.Columns("WADMIN_STAT_ENABLE_DOWNLOAD")
            Me.columnWADMIN_TS_OUTLOOK_DISPLAY_ENUM = MyBase.Columns("WADMIN_TS_OUTLOOK_DISPLAY_ENUM")
            Me.columnWADMIN_STAT_TIMESHEET_TIED = MyBase.Columns("WADMIN_STAT_TIMESHEET_TIED")
            Me.columnWADMIN_TS_TIED_MODE = MyBase.Columns("WADMIN_TS_TIED_MODE")
            Me.columnWADMIN_STAT_LOOK_AHEAD_PERIODS = MyBase.Columns("WADMIN_STAT_LOOK_AHEAD_PERIODS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWADMIN_UIDFAKE = New Global.System.Data.DataColumn("WADMIN_UIDFAKE", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_UIDFAKE)
            Me.columnWADMIN_DEFAULT_TRACKING_METHOD = New Global.System.Data.DataColumn("WADMIN_DEFAULT_TRACKING_METHOD", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_DEFAULT_TRACKING_METHOD)
            Me.columnWADMIN_IS_TRACKING_METHOD_LOCKED = New Global.System.Data.DataColumn("WADMIN_IS_TRACKING_METHOD_LOCKED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_IS_TRACKING_METHOD_LOCKED)
            Me.columnWADMIN_PROTECT_ACTUALS = New Global.System.Data.DataColumn("WADMIN_PROTECT_ACTUALS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_PROTECT_ACTUALS)
            Me.columnWADMIN_STAT_LOOK_AHEAD = New Global.System.Data.DataColumn("WADMIN_STAT_LOOK_AHEAD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_STAT_LOOK_AHEAD)
            Me.columnWADMIN_STAT_PERIOD_TYPE = New Global.System.Data.DataColumn("WADMIN_STAT_PERIOD_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_STAT_PERIOD_TYPE)
            Me.columnWADMIN_TS_DEF_ENTRY_MODE_ENUM = New Global.System.Data.DataColumn("WADMIN_TS_DEF_ENTRY_MODE_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_TS_DEF_ENTRY_MODE_ENUM)
            Me.columnWADMIN_WEEK_START_ON_ENUM = New Global.System.Data.DataColumn("WADMIN_WEEK_START_ON_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_WEEK_START_ON_ENUM)
            Me.columnWADMIN_STAT_ENABLE_DOWNLOAD = New Global.System.Data.DataColumn("WADMIN_STAT_ENABLE_DOWNLOAD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_STAT_ENABLE_DOWNLOAD)
            Me.columnWADMIN_TS_OUTLOOK_DISPLAY_ENUM = New Global.System.Data.DataColumn("WADMIN_TS_OUTLOOK_DISPLAY_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_TS_OUTLOOK_DISPLAY_ENUM)
            Me.columnWADMIN_STAT_TIMESHEET_TIED = New Global.System.Data.DataColumn("WADMIN_STAT_TIMESHEET_TIED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_STAT_TIMESHEET_TIED)
            Me.columnWADMIN_TS_TIED_MODE = New Global.System.Data.DataColumn("WADMIN_TS_TIED_MODE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_TS_TIED_MODE)
            Me.columnWADMIN_STAT_LOOK_AHEAD_PERIODS = New Global.System.Data.DataColumn("WADMIN_STAT_LOOK_AHEAD_PERIODS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWADMIN_STAT_LOOK_AHEAD_PERIODS)
            Me.columnWADMIN_UIDFAKE.AllowDBNull = false
            Me.columnWADMIN_IS_TRACKING_METHOD_LOCKED.AllowDBNull = false
            Me.columnWADMIN_STAT_LOOK_AHEAD.AllowDBNull = false
            Me.columnWADMIN_STAT_ENABLE_DOWNLOAD.AllowDBNull = false
            Me.columnWADMIN_STAT_TIMESHEET_TIED.AllowDBNull = false
            Me.columnWADMIN_STAT_LOOK_AHEAD_PERIODS.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStatusingSettingsRow() As StatusingSettingsRow
            Return CType(Me.NewRow,StatusingSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatusingSettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatusingSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StatusingSettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent StatusingSettingsRowChanged(Me, New StatusingSettingsRowChangeEvent(CType(e.Row,StatusingSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StatusingSettingsRowChangingEvent) Is Nothing) Then
                RaiseEvent StatusingSettingsRowChanging(Me, New StatusingSettingsRowChangeEvent(CType(e.Row,StatusingSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StatusingSettingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent StatusingSettingsRowDeleted(Me, New StatusingSettingsRowChangeEvent(CType(e.Row,StatusingSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StatusingSettingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent StatusingSettingsRowDeleting(Me, New StatusingSettingsRowChangeEvent(CType(e.Row,StatusingSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStatusingSettingsRow(ByVal row As StatusingSettingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As StatusingSettingsDataSet = New StatusingSettingsDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StatusingSettingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusingSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatusingSettings As StatusingSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatusingSettings = CType(Me.Table,StatusingSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_UIDFAKE() As Global.System.Guid
            Get
                Return CType(Me(Me.tableStatusingSettings.WADMIN_UIDFAKEColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_UIDFAKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_DEFAULT_TRACKING_METHOD() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStatusingSettings.WADMIN_DEFAULT_TRACKING_METHODColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WADMIN_DEFAULT_TRACKING_METHOD' in table 'StatusingSettings"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_DEFAULT_TRACKING_METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_IS_TRACKING_METHOD_LOCKED() As Boolean
            Get
                Return CType(Me(Me.tableStatusingSettings.WADMIN_IS_TRACKING_METHOD_LOCKEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_IS_TRACKING_METHOD_LOCKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_PROTECT_ACTUALS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStatusingSettings.WADMIN_PROTECT_ACTUALSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WADMIN_PROTECT_ACTUALS' in table 'StatusingSettings"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_PROTECT_ACTUALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_STAT_LOOK_AHEAD() As Integer
            Get
                Return CType(Me(Me.tableStatusingSettings.WADMIN_STAT_LOOK_AHEADColumn),Integer)
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_STAT_LOOK_AHEADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_STAT_PERIOD_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStatusingSettings.WADMIN_STAT_PERIOD_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WADMIN_STAT_PERIOD_TYPE' in table 'StatusingSettings' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_STAT_PERIOD_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_TS_DEF_ENTRY_MODE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStatusingSettings.WADMIN_TS_DEF_ENTRY_MODE_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WADMIN_TS_DEF_ENTRY_MODE_ENUM' in table 'StatusingSettin"& _ 
                            "gs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_TS_DEF_ENTRY_MODE_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_WEEK_START_ON_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStatusingSettings.WADMIN_WEEK_START_ON_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WADMIN_WEEK_START_ON_ENUM' in table 'StatusingSettings' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_WEEK_START_ON_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_STAT_ENABLE_DOWNLOAD() As Boolean
            Get
                Return CType(Me(Me.tableStatusingSettings.WADMIN_STAT_ENABLE_DOWNLOADColumn),Boolean)
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_STAT_ENABLE_DOWNLOADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_TS_OUTLOOK_DISPLAY_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableStatusingSettings.WADMIN_TS_OUTLOOK_DISPLAY_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WADMIN_TS_OUTLOOK_DISPLAY_ENUM' in table 'StatusingSetti"& _ 
                            "ngs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_TS_OUTLOOK_DISPLAY_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_STAT_TIMESHEET_TIED() As Boolean
            Get
                Return CType(Me(Me.tableStatusingSettings.WADMIN_STAT_TIMESHEET_TIEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_STAT_TIMESHEET_TIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_TS_TIED_MODE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStatusingSettings.WADMIN_TS_TIED_MODEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WADMIN_TS_TIED_MODE' in table 'StatusingSettings' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_TS_TIED_MODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WADMIN_STAT_LOOK_AHEAD_PERIODS() As Integer
            Get
                Return CType(Me(Me.tableStatusingSettings.WADMIN_STAT_LOOK_AHEAD_PERIODSColumn),Integer)
            End Get
            Set
                Me(Me.tableStatusingSettings.WADMIN_STAT_LOOK_AHEAD_PERIODSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWADMIN_DEFAULT_TRACKING_METHODNull() As Boolean
            Return Me.IsNull(Me.tableStatusingSettings.WADMIN_DEFAULT_TRACKING_METHODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWADMIN_DEFAULT_TRACKING_METHODNull()
            Me(Me.tableStatusingSettings.WADMIN_DEFAULT_TRACKING_METHODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWADMIN_PROTECT_ACTUALSNull() As Boolean
            Return Me.IsNull(Me.tableStatusingSettings.WADMIN_PROTECT_ACTUALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWADMIN_PROTECT_ACTUALSNull()
            Me(Me.tableStatusingSettings.WADMIN_PROTECT_ACTUALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWADMIN_STAT_PERIOD_TYPENull() As Boolean
            Return Me.IsNull(Me.tableStatusingSettings.WADMIN_STAT_PERIOD_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWADMIN_STAT_PERIOD_TYPENull()
            Me(Me.tableStatusingSettings.WADMIN_STAT_PERIOD_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWADMIN_TS_DEF_ENTRY_MODE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableStatusingSettings.WADMIN_TS_DEF_ENTRY_MODE_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWADMIN_TS_DEF_ENTRY_MODE_ENUMNull()
            Me(Me.tableStatusingSettings.WADMIN_TS_DEF_ENTRY_MODE_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWADMIN_WEEK_START_ON_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableStatusingSettings.WADMIN_WEEK_START_ON_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWADMIN_WEEK_START_ON_ENUMNull()
            Me(Me.tableStatusingSettings.WADMIN_WEEK_START_ON_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWADMIN_TS_OUTLOOK_DISPLAY_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableStatusingSettings.WADMIN_TS_OUTLOOK_DISPLAY_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWADMIN_TS_OUTLOOK_DISPLAY_ENUMNull()
            Me(Me.tableStatusingSettings.WADMIN_TS_OUTLOOK_DISPLAY_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWADMIN_TS_TIED_MODENull() As Boolean
            Return Me.IsNull(Me.tableStatusingSettings.WADMIN_TS_TIED_MODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWADMIN_TS_TIED_MODENull()
            Me(Me.tableStatusingSettings.WADMIN_TS_TIED_MODEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusingSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StatusingSettingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StatusingSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StatusingSettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
