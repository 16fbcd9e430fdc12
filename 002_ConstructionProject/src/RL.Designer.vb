Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RL"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Private tableTASKS_RM As TASKS_RMDataTable
    
    Private tableASSIGNMENTS_RM_ByTaskGuid As ASSIGNMENTS_RM_ByTaskGuidDataTable
    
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
            If (Not (ds.Tables("TASKS_RM")) Is Nothing) Then
                MyBase.Tables.Add(New TASKS_RMDataTable(ds.Tables("TASKS_RM")))
            End If
            If (Not (ds.Tables("ASSIGNMENTS_RM_ByTaskGuid")) Is Nothing) Then
                MyBase.Tables.Add(New ASSIGNMENTS_RM_ByTaskGuidDataTable(ds.Tables("ASSIGNMENTS_RM_ByTaskGuid")))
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
    Public ReadOnly Property TASKS_RM() As TASKS_RMDataTable
        Get
            Return Me.tableTASKS_RM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ASSIGNMENTS_RM_ByTaskGuid() As ASSIGNMENTS_RM_ByTaskGuidDataTable
        Get
            Return Me.tableASSIGNMENTS_RM_ByTaskGuid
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
        Dim cln As RL = CType(MyBase.Clone,RL)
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
            If (Not (ds.Tables("TASKS_RM")) Is Nothing) Then
                MyBase.Tables.Add(New TASKS_RMDataTable(ds.Tables("TASKS_RM")))
            End If
            If (Not (ds.Tables("ASSIGNMENTS_RM_ByTaskGuid")) Is Nothing) Then
                MyBase.Tables.Add(New ASSIGNMENTS_RM_ByTaskGuidDataTable(ds.Tables("ASSIGNMENTS_RM_ByTaskGuid")))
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
        Me.tableTASKS_RM = CType(MyBase.Tables("TASKS_RM"),TASKS_RMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTASKS_RM) Is Nothing) Then
                Me.tableTASKS_RM.InitVars
            End If
        End If
        Me.tableASSIGNMENTS_RM_ByTaskGuid = CType(MyBase.Tables("ASSIGNMENTS_RM_ByTaskGuid"),ASSIGNMENTS_RM_ByTaskGuidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableASSIGNMENTS_RM_ByTaskGuid) Is Nothing) Then
                Me.tableASSIGNMENTS_RM_ByTaskGuid.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RL"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RL.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTASKS_RM = New TASKS_RMDataTable()
        MyBase.Tables.Add(Me.tableTASKS_RM)
        Me.tableASSIGNMENTS_RM_ByTaskGuid = New ASSIGNMENTS_RM_ByTaskGuidDataTable()
        MyBase.Tables.Add(Me.tableASSIGNMENTS_RM_ByTaskGuid)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTASKS_RM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeASSIGNMENTS_RM_ByTaskGuid() As Boolean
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
        Dim ds As RL = New RL()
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
    Partial Public Class TASKS_RMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_RMRow)
        
        Private columnPROJ_ID As Global.System.Data.DataColumn
        
        Private columnTASK_UID As Global.System.Data.DataColumn
        
        Private columnTASK_ID As Global.System.Data.DataColumn
        
        Private columnTASK_PARENT_UID As Global.System.Data.DataColumn
        
        Private columnTASK_GUID As Global.System.Data.DataColumn
        
        Private columnTASK_START_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnTASK_WBS As Global.System.Data.DataColumn
        
        Private columnTASK_NAME As Global.System.Data.DataColumn
        
        Private columnTASK_RES_NAME As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINE_LEVEL As Global.System.Data.DataColumn
        
        Private columnTASK_OUTLINE_NUM As Global.System.Data.DataColumn
        
        Private columnTASK_PCT_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_PCT_WORK_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_PHY_PCT_COMP As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_START As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_REM_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_ACT_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_REM_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_FIXED_COST As Global.System.Data.DataColumn
        
        Private columnTASK_COST As Global.System.Data.DataColumn
        
        Private columnTASK_COST1 As Global.System.Data.DataColumn
        
        Private columnTASK_COST2 As Global.System.Data.DataColumn
        
        Private columnTASK_COST3 As Global.System.Data.DataColumn
        
        Private columnTASK_COST4 As Global.System.Data.DataColumn
        
        Private columnTASK_COST5 As Global.System.Data.DataColumn
        
        Private columnTASK_COST6 As Global.System.Data.DataColumn
        
        Private columnTASK_COST7 As Global.System.Data.DataColumn
        
        Private columnTASK_COST8 As Global.System.Data.DataColumn
        
        Private columnTASK_COST9 As Global.System.Data.DataColumn
        
        Private columnTASK_COST10 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG1 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG2 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG3 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG4 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG5 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG6 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG7 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG8 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG9 As Global.System.Data.DataColumn
        
        Private columnTASK_FLAG10 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM1 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM2 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM3 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM4 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM5 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM6 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM7 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM8 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM9 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM10 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM11 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM12 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM13 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM14 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM15 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM16 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM17 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM18 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM19 As Global.System.Data.DataColumn
        
        Private columnTASK_NUM20 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE1 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE2 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE3 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE4 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE5 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE6 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE7 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE8 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE9 As Global.System.Data.DataColumn
        
        Private columnTASK_DATE10 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT1 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT2 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT3 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT4 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT5 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT6 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT7 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT8 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT9 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT10 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT11 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT12 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT13 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT14 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT15 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT16 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT17 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT18 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT19 As Global.System.Data.DataColumn
        
        Private columnTASK_TEXT20 As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_DUR As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_START As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_FINISH As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_WORK As Global.System.Data.DataColumn
        
        Private columnTASK_BASE_COST As Global.System.Data.DataColumn
        
        Private columnTASK_DEADLINE As Global.System.Data.DataColumn
        
        Private columnTASK_NOTES As Global.System.Data.DataColumn
        
        Private columnTASK_IS_MILESTONE As Global.System.Data.DataColumn
        
        Private columnTASK_IS_SUMMARY As Global.System.Data.DataColumn
        
        Private columnTASK_IS_SUBPROJ As Global.System.Data.DataColumn
        
        Private columnchange_flag As Global.System.Data.DataColumn
        
        Private columnPM_TASK_GUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TASKS_RM"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROJ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PARENT_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PARENT_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_START_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_START_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_FINISH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FINISH_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_WBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_RES_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINE_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINE_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_OUTLINE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_OUTLINE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PCT_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PCT_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PCT_WORK_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PCT_WORK_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_PHY_PCT_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_PHY_PCT_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_REM_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_ACT_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_ACT_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_REM_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_REM_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_FIXED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_FIXED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_COST1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_COST1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_COST2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_COST2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_RMRowChanging As TASKS_RMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_RMRowChanged As TASKS_RMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_RMRowDeleting As TASKS_RMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKS_RMRowDeleted As TASKS_RMRowChangeEventHandler
        
    End Class
    
End Class
