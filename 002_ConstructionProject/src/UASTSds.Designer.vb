Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("UASTSds"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class UASTSds
    Inherits Global.System.Data.DataSet
    
    Private tableCOREN As CORENDataTable
    
    Private tableRAZDEL As RAZDELDataTable
    
    Private tableRESURS As RESURSDataTable
    
    Private tablePROJECT As PROJECTDataTable
    
    Private tableDOCUMS As DOCUMSDataTable
    
    Private tableRASCENKA As RASCENKADataTable
    
    Private tableSTOIMOST As STOIMOSTDataTable
    
    Private tableTASK As TASKDataTable
    
    Private tableTASKLINK As TASKLINKDataTable
    
    Private relationCOREN_RAZDEL As Global.System.Data.DataRelation
    
    Private relationCOREN_RESURS As Global.System.Data.DataRelation
    
    Private relationCOREN_PROJECT As Global.System.Data.DataRelation
    
    Private relationCOREN_DOCUMS As Global.System.Data.DataRelation
    
    Private relationRASCENKA_RESURS As Global.System.Data.DataRelation
    
    Private relationTASK_TASK As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("COREN")) Is Nothing) Then
                MyBase.Tables.Add(New CORENDataTable(ds.Tables("COREN")))
            End If
            If (Not (ds.Tables("RAZDEL")) Is Nothing) Then
                MyBase.Tables.Add(New RAZDELDataTable(ds.Tables("RAZDEL")))
            End If
            If (Not (ds.Tables("RESURS")) Is Nothing) Then
                MyBase.Tables.Add(New RESURSDataTable(ds.Tables("RESURS")))
            End If
            If (Not (ds.Tables("PROJECT")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECTDataTable(ds.Tables("PROJECT")))
            End If
            If (Not (ds.Tables("DOCUMS")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMSDataTable(ds.Tables("DOCUMS")))
            End If
            If (Not (ds.Tables("RASCENKA")) Is Nothing) Then
                MyBase.Tables.Add(New RASCENKADataTable(ds.Tables("RASCENKA")))
            End If
            If (Not (ds.Tables("STOIMOST")) Is Nothing) Then
                MyBase.Tables.Add(New STOIMOSTDataTable(ds.Tables("STOIMOST")))
            End If
            If (Not (ds.Tables("TASK")) Is Nothing) Then
                MyBase.Tables.Add(New TASKDataTable(ds.Tables("TASK")))
            End If
            If (Not (ds.Tables("TASKLINK")) Is Nothing) Then
                MyBase.Tables.Add(New TASKLINKDataTable(ds.Tables("TASKLINK")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COREN() As CORENDataTable
        Get
            Return Me.tableCOREN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RAZDEL() As RAZDELDataTable
        Get
            Return Me.tableRAZDEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RESURS() As RESURSDataTable
        Get
            Return Me.tableRESURS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT() As PROJECTDataTable
        Get
            Return Me.tablePROJECT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DOCUMS() As DOCUMSDataTable
        Get
            Return Me.tableDOCUMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RASCENKA() As RASCENKADataTable
        Get
            Return Me.tableRASCENKA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property STOIMOST() As STOIMOSTDataTable
        Get
            Return Me.tableSTOIMOST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TASK() As TASKDataTable
        Get
            Return Me.tableTASK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TASKLINK() As TASKLINKDataTable
        Get
            Return Me.tableTASKLINK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As UASTSds = CType(MyBase.Clone,UASTSds)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("COREN")) Is Nothing) Then
                MyBase.Tables.Add(New CORENDataTable(ds.Tables("COREN")))
            End If
            If (Not (ds.Tables("RAZDEL")) Is Nothing) Then
                MyBase.Tables.Add(New RAZDELDataTable(ds.Tables("RAZDEL")))
            End If
            If (Not (ds.Tables("RESURS")) Is Nothing) Then
                MyBase.Tables.Add(New RESURSDataTable(ds.Tables("RESURS")))
            End If
            If (Not (ds.Tables("PROJECT")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECTDataTable(ds.Tables("PROJECT")))
            End If
            If (Not (ds.Tables("DOCUMS")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMSDataTable(ds.Tables("DOCUMS")))
            End If
            If (Not (ds.Tables("RASCENKA")) Is Nothing) Then
                MyBase.Tables.Add(New RASCENKADataTable(ds.Tables("RASCENKA")))
            End If
            If (Not (ds.Tables("STOIMOST")) Is Nothing) Then
                MyBase.Tables.Add(New STOIMOSTDataTable(ds.Tables("STOIMOST")))
            End If
            If (Not (ds.Tables("TASK")) Is Nothing) Then
                MyBase.Tables.Add(New TASKDataTable(ds.Tables("TASK")))
            End If
            If (Not (ds.Tables("TASKLINK")) Is Nothing) Then
                MyBase.Tables.Add(New TASKLINKDataTable(ds.Tables("TASKLINK")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCOREN = CType(MyBase.Tables("COREN"),CORENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOREN) Is Nothing) Then
                Me.tableCOREN.InitVars
            End If
        End If
        Me.tableRAZDEL = CType(MyBase.Tables("RAZDEL"),RAZDELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRAZDEL) Is Nothing) Then
                Me.tableRAZDEL.InitVars
            End If
        End If
        Me.tableRESURS = CType(MyBase.Tables("RESURS"),RESURSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRESURS) Is Nothing) Then
                Me.tableRESURS.InitVars
            End If
        End If
        Me.tablePROJECT = CType(MyBase.Tables("PROJECT"),PROJECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT) Is Nothing) Then
                Me.tablePROJECT.InitVars
            End If
        End If
        Me.tableDOCUMS = CType(MyBase.Tables("DOCUMS"),DOCUMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMS) Is Nothing) Then
                Me.tableDOCUMS.InitVars
            End If
        End If
        Me.tableRASCENKA = CType(MyBase.Tables("RASCENKA"),RASCENKADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRASCENKA) Is Nothing) Then
                Me.tableRASCENKA.InitVars
            End If
        End If
        Me.tableSTOIMOST = CType(MyBase.Tables("STOIMOST"),STOIMOSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSTOIMOST) Is Nothing) Then
                Me.tableSTOIMOST.InitVars
            End If
        End If
        Me.tableTASK = CType(MyBase.Tables("TASK"),TASKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTASK) Is Nothing) Then
                Me.tableTASK.InitVars
            End If
        End If
        Me.tableTASKLINK = CType(MyBase.Tables("TASKLINK"),TASKLINKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTASKLINK) Is Nothing) Then
                Me.tableTASKLINK.InitVars
            End If
        End If
        Me.relationCOREN_RAZDEL = Me.Relations("COREN_RAZDEL")
        Me.relationCOREN_RESURS = Me.Relations("COREN_RESURS")
        Me.relationCOREN_PROJECT = Me.Relations("COREN_PROJECT")
        Me.relationCOREN_DOCUMS = Me.Relations("COREN_DOCUMS")
        Me.relationRASCENKA_RESURS = Me.Relations("RASCENKA_RESURS")
        Me.relationTASK_TASK = Me.Relations("TASK_TASK")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "UASTSds"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCOREN = New CORENDataTable()
        MyBase.Tables.Add(Me.tableCOREN)
        Me.tableRAZDEL = New RAZDELDataTable()
        MyBase.Tables.Add(Me.tableRAZDEL)
        Me.tableRESURS = New RESURSDataTable()
        MyBase.Tables.Add(Me.tableRESURS)
        Me.tablePROJECT = New PROJECTDataTable()
        MyBase.Tables.Add(Me.tablePROJECT)
        Me.tableDOCUMS = New DOCUMSDataTable()
        MyBase.Tables.Add(Me.tableDOCUMS)
        Me.tableRASCENKA = New RASCENKADataTable()
        MyBase.Tables.Add(Me.tableRASCENKA)
        Me.tableSTOIMOST = New STOIMOSTDataTable()
        MyBase.Tables.Add(Me.tableSTOIMOST)
        Me.tableTASK = New TASKDataTable()
        MyBase.Tables.Add(Me.tableTASK)
        Me.tableTASKLINK = New TASKLINKDataTable()
        MyBase.Tables.Add(Me.tableTASKLINK)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("COREN_RAZDEL", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableRAZDEL.COREN_IdColumn})
        Me.tableRAZDEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("COREN_RESURS", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableRESURS.COREN_IdColumn})
        Me.tableRESURS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("COREN_PROJECT", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECT.COREN_IdColumn})
        Me.tablePROJECT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("COREN_DOCUMS", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOCUMS.COREN_IdColumn})
        Me.tableDOCUMS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationCOREN_RAZDEL = New Global.System.Data.DataRelation("COREN_RAZDEL", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableRAZDEL.COREN_IdColumn}, false)
        Me.relationCOREN_RAZDEL.Nested = true
        Me.Relations.Add(Me.relationCOREN_RAZDEL)
        Me.relationCOREN_RESURS = New Global.System.Data.DataRelation("COREN_RESURS", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableRESURS.COREN_IdColumn}, false)
        Me.relationCOREN_RESURS.Nested = true
        Me.Relations.Add(Me.relationCOREN_RESURS)
        Me.relationCOREN_PROJECT = New Global.System.Data.DataRelation("COREN_PROJECT", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECT.COREN_IdColumn}, false)
        Me.relationCOREN_PROJECT.Nested = true
        Me.Relations.Add(Me.relationCOREN_PROJECT)
        Me.relationCOREN_DOCUMS = New Global.System.Data.DataRelation("COREN_DOCUMS", New Global.System.Data.DataColumn() {Me.tableCOREN.COREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOCUMS.COREN_IdColumn}, false)
        Me.relationCOREN_DOCUMS.Nested = true
        Me.Relations.Add(Me.relationCOREN_DOCUMS)
        Me.relationRASCENKA_RESURS = New Global.System.Data.DataRelation("RASCENKA_RESURS", New Global.System.Data.DataColumn() {Me.tableRASCENKA.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRESURS.IDPARENTColumn}, false)
        Me.Relations.Add(Me.relationRASCENKA_RESURS)
        Me.relationTASK_TASK = New Global.System.Data.DataRelation("TASK_TASK", New Global.System.Data.DataColumn() {Me.tableTASK.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTASK.IDPARENTColumn}, false)
        Me.Relations.Add(Me.relationTASK_TASK)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCOREN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRAZDEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRESURS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePROJECT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDOCUMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRASCENKA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSTOIMOST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTASK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTASKLINK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As UASTSds = New UASTSds()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CORENDataTable
        Inherits Global.System.Data.TypedTableBase(Of CORENRow)
        
        Private columnCODEF As Global.System.Data.DataColumn
        
        Private columnPK As Global.System.Data.DataColumn
        
        Private columnSN As Global.System.Data.DataColumn
        
        Private columnUSERID As Global.System.Data.DataColumn
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnSTORAGE As Global.System.Data.DataColumn
        
        Private columnSTORAGEID As Global.System.Data.DataColumn
        
        Private columnCOREN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "COREN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CORENRowChanging As CORENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CORENRowChanged As CORENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CORENRowDeleting As CORENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CORENRowDeleted As CORENRowChangeEventHandler
        
    End Class
    
End Class
