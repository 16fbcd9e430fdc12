Option Strict Off
Option Explicit On

Namespace AdminWS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TimesheetAuditExportDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class TimesheetAuditExportDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAuditExports As AuditExportsDataTable
    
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
            If (Not (ds.Tables("AuditExports")) Is Nothing) Then
                MyBase.Tables.Add(New AuditExportsDataTable(ds.Tables("AuditExports")))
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
    Public ReadOnly Property AuditExports() As AuditExportsDataTable
        Get
            Return Me.tableAuditExports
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
        Dim cln As TimesheetAuditExportDataSet = CType(MyBase.Clone,TimesheetAuditExportDataSet)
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
            If (Not (ds.Tables("AuditExports")) Is Nothing) Then
                MyBase.Tables.Add(New AuditExportsDataTable(ds.Tables("AuditExports")))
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
        Me.tableAuditExports = CType(MyBase.Tables("AuditExports"),AuditExportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditExports) Is Nothing) Then
                Me.tableAuditExports.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TimesheetAuditExportDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/Timeshee"& _ 
            "tAuditExportDataSet/"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAuditExports = New AuditExportsDataTable
        MyBase.Tables.Add(Me.tableAuditExports)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAuditExports() As Boolean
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
        Dim ds As TimesheetAuditExportDataSet = New TimesheetAuditExportDataSet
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub AuditExportsRowChangeEventHandler(ByVal sender As Object, ByVal e As AuditExportsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AuditExportsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTS_LINE_UID As Global.System.Data.DataColumn
        
        Private columnTS_UID As Global.System.Data.DataColumn
        
        Private columnASSN_UID As Global.System.Data.DataColumn
        
        Private columnTASK_UID As Global.System.Data.DataColumn
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnTS_LINE_CLASS_UID As Global.System.Data.DataColumn
        
        Private columnTS_LINE_VALIDATION_TYPE As Global.System.Data.DataColumn
        
        Private columnTS_LINE_CACHED_ASSIGN_NAME As Global.System.Data.DataColumn
        
        Private columnTS_LINE_CACHED_PROJ_NAME As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_UID As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_OPERATION_ENUM As Global.System.Data.DataColumn
        
        Private columnTS_ACT_START_DATE As Global.System.Data.DataColumn
        
        Private columnTS_ACT_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_SEQUENCE As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_DELTA_VALUE As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_OVT_DELTA_VALUE As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_NONBILL_DELTA_VALUE As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_NONBILL_OVT_DELTA_VALUE As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_CACHED_RES_NAME As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_RES_ROLE As Global.System.Data.DataColumn
        
        Private columnTS_ACT_AUD_PLAN_DELTA_VALUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AuditExports"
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
        Public ReadOnly Property TS_LINE_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_LINE_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASSN_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_LINE_CLASS_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_LINE_CLASS_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_LINE_VALIDATION_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_LINE_VALIDATION_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_LINE_CACHED_ASSIGN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_LINE_CACHED_ASSIGN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_LINE_CACHED_PROJ_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_LINE_CACHED_PROJ_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_OPERATION_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_OPERATION_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_START_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_START_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_FINISH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_FINISH_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_SEQUENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_SEQUENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_DELTA_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_DELTA_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_OVT_DELTA_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_OVT_DELTA_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_NONBILL_DELTA_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_NONBILL_DELTA_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_NONBILL_OVT_DELTA_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_NONBILL_OVT_DELTA_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_CACHED_RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_CACHED_RES_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_RES_ROLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_RES_ROLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TS_ACT_AUD_PLAN_DELTA_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTS_ACT_AUD_PLAN_DELTA_VALUE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AuditExportsRow
            Get
                Return CType(Me.Rows(index),AuditExportsRow)
            End Get
        End Property
        
        Public Event AuditExportsRowChanging As AuditExportsRowChangeEventHandler
        
        Public Event AuditExportsRowChanged As AuditExportsRowChangeEventHandler
        
        Public Event AuditExportsRowDeleting As AuditExportsRowChangeEventHandler
        
        Public Event AuditExportsRowDeleted As AuditExportsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAuditExportsRow(ByVal row As AuditExportsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAuditExportsRow( _
                    ByVal TS_LINE_UID As System.Guid,  _
                    ByVal TS_UID As System.Guid,  _
                    ByVal ASSN_UID As System.Guid,  _
                    ByVal TASK_UID As System.Guid,  _
                    ByVal PROJ_UID As System.Guid,  _
                    ByVal TS_LINE_CLASS_UID As System.Guid,  _
                    ByVal TS_LINE_VALIDATION_TYPE As Byte,  _
                    ByVal TS_LINE_CACHED_ASSIGN_NAME As String,  _
                    ByVal TS_LINE_CACHED_PROJ_NAME As String,  _
                    ByVal TS_ACT_AUD_UID As System.Guid,  _
                    ByVal TS_ACT_AUD_OPERATION_ENUM As Byte,  _
                    ByVal TS_ACT_START_DATE As Date,  _
                    ByVal TS_ACT_FINISH_DATE As Date,  _
                    ByVal TS_ACT_AUD_SEQUENCE As Long,  _
                    ByVal RES_UID As System.Guid,  _
                    ByVal TS_ACT_AUD_DELTA_VALUE As Decimal,  _
                    ByVal TS_ACT_AUD_OVT_DELTA_VALUE As Decimal,  _
                    ByVal TS_ACT_AUD_NONBILL_DELTA_VALUE As Decimal,  _
                    ByVal TS_ACT_AUD_NONBILL_OVT_DELTA_VALUE As Decimal,  _
                    ByVal TS_ACT_AUD_CACHED_RES_NAME As String,  _
                    ByVal TS_ACT_AUD_RES_ROLE As Byte,  _
                    ByVal TS_ACT_AUD_PLAN_DELTA_VALUE As Decimal) As AuditExportsRow
            Dim rowAuditExportsRow As AuditExportsRow = CType(Me.NewRow,AuditExportsRow)
            Dim columnValuesArray() As Object = New Object() {TS_LINE_UID, TS_UID, ASSN_UID, TASK_UID, PROJ_UID, TS_LINE_CLASS_UID, TS_LINE_VALIDATION_TYPE, TS_LINE_CACHED_ASSIGN_NAME, TS_LINE_CACHED_PROJ_NAME, TS_ACT_AUD_UID, TS_ACT_AUD_OPERATION_ENUM, TS_ACT_START_DATE, TS_ACT_FINISH_DATE, TS_ACT_AUD_SEQUENCE, RES_UID, TS_ACT_AUD_DELTA_VALUE, TS_ACT_AUD_OVT_DELTA_VALUE, TS_ACT_AUD_NONBILL_DELTA_VALUE, TS_ACT_AUD_NONBILL_OVT_DELTA_VALUE, TS_ACT_AUD_CACHED_RES_NAME, TS_ACT_AUD_RES_ROLE, TS_ACT_AUD_PLAN_DELTA_VALUE}
            rowAuditExportsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAuditExportsRow)
            Return rowAuditExportsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AuditExportsDataTable = CType(MyBase.Clone,AuditExportsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AuditExportsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTS_LINE_UID = MyBase.Columns("TS_LINE_UID")
            Me.columnTS_UID = MyBase.Columns("TS_UID")
            Me.columnASSN_UID = MyBase.Columns("ASSN_UID")
            Me.columnTASK_UID = MyBase.Columns("TASK_UID")
            Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
            Me.columnTS_LINE_CLASS_UID = MyBase.Columns("TS_LINE_CLASS_UID")
            Me.columnTS_LINE_VALIDATION_TYPE = MyBase.Columns("TS_LINE_VALIDATION_TYPE")
            Me.columnTS_LINE_CACHED_ASSIGN_NAME = MyBase.Columns("TS_LINE_CACHED_ASSIGN_NAME")
            Me.columnTS_LINE_CACHED_PROJ_NAME = MyBase.Columns("TS_LINE_CACHED_PROJ_NAME")
            Me.columnTS_ACT_AUD_UID = MyBase.Columns("TS_ACT_AUD_UID")
            Me.columnTS_ACT_AUD_OPERATION_ENUM = MyBase.Columns("TS_ACT_AUD_OPERATION_ENUM")
            Me.columnTS_ACT_START_DATE = MyBase.Columns("TS_ACT_START_DATE")
            Me.columnTS_ACT_FINISH_DATE = MyBase.Columns("TS_ACT_FINISH_DATE")
            Me.columnTS_ACT_AUD_SEQUENCE = MyBase.Columns("TS_ACT_AUD_SEQUENCE")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnTS_ACT_AUD_DELTA_VALUE = MyBase.Columns("TS_ACT_AUD_DELTA_VALUE")
            Me.columnTS_ACT_AUD_OVT_DELTA_VALUE = MyBase.Columns("TS_ACT_AUD_OVT_DELTA_VALUE")
            Me.columnTS_ACT_AUD_NONBILL_DELTA_VALUE = MyBase.Columns("TS_ACT_AUD_NONBILL_DELTA_VALUE")
            Me.columnTS_ACT_AUD_NONBILL_OVT_DELTA_VALUE = MyBase.Columns("TS_ACT_AUD_NONBILL_OVT_DELTA_VALUE")
            Me.columnTS_ACT_AUD_CACHED_RES_NAME = MyBase.Columns("TS_ACT_AUD_CACHED_RES_NAME")
            Me.columnTS_ACT_AUD_RES_ROLE = MyBase.Columns("TS_ACT_AUD_RES_ROLE")
            Me.columnTS_ACT_AUD_PLAN_DELTA_VALUE = MyBase.Columns("TS_ACT_AUD_PLAN_DELTA_VALUE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTS_LINE_UID = New Global.System.Data.DataColumn("TS_LINE_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_LINE_UID)
            Me.columnTS_UID = New Global.System.Data.DataColumn("TS_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_UID)
            Me.columnASSN_UID = New Global.System.Data.DataColumn("ASSN_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_UID)
            Me.columnTASK_UID = New Global.System.Data.DataColumn("TASK_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_UID)
            Me.columnPROJ_UID = New Global.System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_UID)
            Me.columnTS_LINE_CLASS_UID = New Global.System.Data.DataColumn("TS_LINE_CLASS_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_LINE_CLASS_UID)
            Me.columnTS_LINE_VALIDATION_TYPE = New Global.System.Data.DataColumn("TS_LINE_VALIDATION_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_LINE_VALIDATION_TYPE)
            Me.columnTS_LINE_CACHED_ASSIGN_NAME = New Global.System.Data.DataColumn("TS_LINE_CACHED_ASSIGN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_LINE_CACHED_ASSIGN_NAME)
            Me.columnTS_LINE_CACHED_PROJ_NAME = New Global.System.Data.DataColumn("TS_LINE_CACHED_PROJ_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_LINE_CACHED_PROJ_NAME)
            Me.columnTS_ACT_AUD_UID = New Global.System.Data.DataColumn("TS_ACT_AUD_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_UID)
            Me.columnTS_ACT_AUD_OPERATION_ENUM = New Global.System.Data.DataColumn("TS_ACT_AUD_OPERATION_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_OPERATION_ENUM)
            Me.columnTS_ACT_START_DATE = New Global.System.Data.DataColumn("TS_ACT_START_DATE", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_START_DATE)
            Me.columnTS_ACT_FINISH_DATE = New Global.System.Data.DataColumn("TS_ACT_FINISH_DATE", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_FINISH_DATE)
            Me.columnTS_ACT_AUD_SEQUENCE = New Global.System.Data.DataColumn("TS_ACT_AUD_SEQUENCE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_SEQUENCE)
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnTS_ACT_AUD_DELTA_VALUE = New Global.System.Data.DataColumn("TS_ACT_AUD_DELTA_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_DELTA_VALUE)
            Me.columnTS_ACT_AUD_OVT_DELTA_VALUE = New Global.System.Data.DataColumn("TS_ACT_AUD_OVT_DELTA_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_OVT_DELTA_VALUE)
            Me.columnTS_ACT_AUD_NONBILL_DELTA_VALUE = New Global.System.Data.DataColumn("TS_ACT_AUD_NONBILL_DELTA_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_NONBILL_DELTA_VALUE)
            Me.columnTS_ACT_AUD_NONBILL_OVT_DELTA_VALUE = New Global.System.Data.DataColumn("TS_ACT_AUD_NONBILL_OVT_DELTA_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_NONBILL_OVT_DELTA_VALUE)
            Me.columnTS_ACT_AUD_CACHED_RES_NAME = New Global.System.Data.DataColumn("TS_ACT_AUD_CACHED_RES_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_CACHED_RES_NAME)
            Me.columnTS_ACT_AUD_RES_ROLE = New Global.System.Data.DataColumn("TS_ACT_AUD_RES_ROLE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_RES_ROLE)
            Me.columnTS_ACT_AUD_PLAN_DELTA_VALUE = New Global.System.Data.DataColumn("TS_ACT_AUD_PLAN_DELTA_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTS_ACT_AUD_PLAN_DELTA_VALUE)
            Me.columnTS_LINE_UID.AllowDBNull = false
            Me.columnTS_UID.AllowDBNull = false
            Me.columnTS_LINE_CLASS_UID.AllowDBNull = false
            Me.columnTS_LINE_VALIDATION_TYPE.AllowDBNull = false
            Me.columnTS_ACT_AUD_UID.AllowDBNull = false
            Me.columnTS_ACT_AUD_OPERATION_ENUM.AllowDBNull = false
            Me.columnTS_ACT_START_DATE.AllowDBNull = false
            Me.columnTS_ACT_FINISH_DATE.AllowDBNull = false
            Me.columnRES_UID.AllowDBNull = false
            Me.columnTS_ACT_AUD_CACHED_RES_NAME.ReadOnly = true
            Me.columnTS_ACT_AUD_RES_ROLE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAuditExportsRow() As AuditExportsRow
            Return CType(Me.NewRow,AuditExportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AuditExportsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AuditExportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AuditExportsRowChangedEvent) Is Nothing) Then
                RaiseEvent AuditExportsRowChanged(Me, New AuditExportsRowChangeEvent(CType(e.Row,AuditExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AuditExportsRowChangingEvent) Is Nothing) Then
                RaiseEvent AuditExportsRowChanging(Me, New AuditExportsRowChangeEvent(CType(e.Row,AuditExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AuditExportsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AuditExportsRowDeleted(Me, New AuditExportsRowChangeEvent(CType(e.Row,AuditExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AuditExportsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AuditExportsRowDeleting(Me, New AuditExportsRowChangeEvent(CType(e.Row,AuditExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAuditExportsRow(ByVal row As AuditExportsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TimesheetAuditExportDataSet = New TimesheetAuditExportDataSet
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
            attribute2.FixedValue = "AuditExportsDataTable"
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
    Public Class AuditExportsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuditExports As AuditExportsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuditExports = CType(Me.Table,AuditExportsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_LINE_UID() As System.Guid
            Get
                Return CType(Me(Me.tableAuditExports.TS_LINE_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuditExports.TS_LINE_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_UID() As System.Guid
            Get
                Return CType(Me(Me.tableAuditExports.TS_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuditExports.TS_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSN_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.ASSN_UIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSN_UID' in table 'AuditExports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.ASSN_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASK_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TASK_UIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASK_UID' in table 'AuditExports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TASK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_UID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.PROJ_UIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJ_UID' in table 'AuditExports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.PROJ_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_LINE_CLASS_UID() As System.Guid
            Get
                Return CType(Me(Me.tableAuditExports.TS_LINE_CLASS_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuditExports.TS_LINE_CLASS_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_LINE_VALIDATION_TYPE() As Byte
            Get
                Return CType(Me(Me.tableAuditExports.TS_LINE_VALIDATION_TYPEColumn),Byte)
            End Get
            Set
                Me(Me.tableAuditExports.TS_LINE_VALIDATION_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_LINE_CACHED_ASSIGN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_LINE_CACHED_ASSIGN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_LINE_CACHED_ASSIGN_NAME' in table 'AuditExports' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_LINE_CACHED_ASSIGN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_LINE_CACHED_PROJ_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_LINE_CACHED_PROJ_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_LINE_CACHED_PROJ_NAME' in table 'AuditExports' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_LINE_CACHED_PROJ_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_UID() As System.Guid
            Get
                Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_OPERATION_ENUM() As Byte
            Get
                Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_OPERATION_ENUMColumn),Byte)
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_OPERATION_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_START_DATE() As Date
            Get
                Return CType(Me(Me.tableAuditExports.TS_ACT_START_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_START_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_FINISH_DATE() As Date
            Get
                Return CType(Me(Me.tableAuditExports.TS_ACT_FINISH_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_FINISH_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_SEQUENCE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_SEQUENCEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_ACT_AUD_SEQUENCE' in table 'AuditExports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_SEQUENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As System.Guid
            Get
                Return CType(Me(Me.tableAuditExports.RES_UIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuditExports.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_DELTA_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_DELTA_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_ACT_AUD_DELTA_VALUE' in table 'AuditExports' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_DELTA_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_OVT_DELTA_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_OVT_DELTA_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_ACT_AUD_OVT_DELTA_VALUE' in table 'AuditExports' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_OVT_DELTA_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_NONBILL_DELTA_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_NONBILL_DELTA_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_ACT_AUD_NONBILL_DELTA_VALUE' in table 'AuditExports' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_NONBILL_DELTA_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_NONBILL_OVT_DELTA_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_NONBILL_OVT_DELTA_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_ACT_AUD_NONBILL_OVT_DELTA_VALUE' in table 'AuditExports'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_NONBILL_OVT_DELTA_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_CACHED_RES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_CACHED_RES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_ACT_AUD_CACHED_RES_NAME' in table 'AuditExports' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_CACHED_RES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_RES_ROLE() As Byte
            Get
                Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_RES_ROLEColumn),Byte)
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_RES_ROLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TS_ACT_AUD_PLAN_DELTA_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuditExports.TS_ACT_AUD_PLAN_DELTA_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TS_ACT_AUD_PLAN_DELTA_VALUE' in table 'AuditExports' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditExports.TS_ACT_AUD_PLAN_DELTA_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSN_UIDNull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.ASSN_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSN_UIDNull()
            Me(Me.tableAuditExports.ASSN_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASK_UIDNull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TASK_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASK_UIDNull()
            Me(Me.tableAuditExports.TASK_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROJ_UIDNull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.PROJ_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROJ_UIDNull()
            Me(Me.tableAuditExports.PROJ_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_LINE_CACHED_ASSIGN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_LINE_CACHED_ASSIGN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_LINE_CACHED_ASSIGN_NAMENull()
            Me(Me.tableAuditExports.TS_LINE_CACHED_ASSIGN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_LINE_CACHED_PROJ_NAMENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_LINE_CACHED_PROJ_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_LINE_CACHED_PROJ_NAMENull()
            Me(Me.tableAuditExports.TS_LINE_CACHED_PROJ_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_ACT_AUD_SEQUENCENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_ACT_AUD_SEQUENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_ACT_AUD_SEQUENCENull()
            Me(Me.tableAuditExports.TS_ACT_AUD_SEQUENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_ACT_AUD_DELTA_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_ACT_AUD_DELTA_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_ACT_AUD_DELTA_VALUENull()
            Me(Me.tableAuditExports.TS_ACT_AUD_DELTA_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_ACT_AUD_OVT_DELTA_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_ACT_AUD_OVT_DELTA_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_ACT_AUD_OVT_DELTA_VALUENull()
            Me(Me.tableAuditExports.TS_ACT_AUD_OVT_DELTA_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_ACT_AUD_NONBILL_DELTA_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_ACT_AUD_NONBILL_DELTA_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_ACT_AUD_NONBILL_DELTA_VALUENull()
            Me(Me.tableAuditExports.TS_ACT_AUD_NONBILL_DELTA_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_ACT_AUD_NONBILL_OVT_DELTA_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_ACT_AUD_NONBILL_OVT_DELTA_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_ACT_AUD_NONBILL_OVT_DELTA_VALUENull()
            Me(Me.tableAuditExports.TS_ACT_AUD_NONBILL_OVT_DELTA_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_ACT_AUD_CACHED_RES_NAMENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_ACT_AUD_CACHED_RES_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_ACT_AUD_CACHED_RES_NAMENull()
            Me(Me.tableAuditExports.TS_ACT_AUD_CACHED_RES_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTS_ACT_AUD_PLAN_DELTA_VALUENull() As Boolean
            Return Me.IsNull(Me.tableAuditExports.TS_ACT_AUD_PLAN_DELTA_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTS_ACT_AUD_PLAN_DELTA_VALUENull()
            Me(Me.tableAuditExports.TS_ACT_AUD_PLAN_DELTA_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AuditExportsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AuditExportsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AuditExportsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AuditExportsRow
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
