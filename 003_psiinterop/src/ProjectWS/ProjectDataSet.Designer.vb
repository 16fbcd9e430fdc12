Namespace ProjectWS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProjectDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableProject As ProjectDataTable
    
    Private tableTask As TaskDataTable
    
    Private tableProjectResource As ProjectResourceDataTable
    
    Private tableAssignment As AssignmentDataTable
    
    Private tableDependency As DependencyDataTable
    
    Private tableProjectCustomFields As ProjectCustomFieldsDataTable
    
    Private tableTaskCustomFields As TaskCustomFieldsDataTable
    
    Private tableProjectResourceCustomFields As ProjectResourceCustomFieldsDataTable
    
    Private tableAssignmentCustomFields As AssignmentCustomFieldsDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Project")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDataTable(ds.Tables("Project")))
            End If
            If (Not (ds.Tables("Task")) Is Nothing) Then
                MyBase.Tables.Add(New TaskDataTable(ds.Tables("Task")))
            End If
            If (Not (ds.Tables("ProjectResource")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectResourceDataTable(ds.Tables("ProjectResource")))
            End If
            If (Not (ds.Tables("Assignment")) Is Nothing) Then
                MyBase.Tables.Add(New AssignmentDataTable(ds.Tables("Assignment")))
            End If
            If (Not (ds.Tables("Dependency")) Is Nothing) Then
                MyBase.Tables.Add(New DependencyDataTable(ds.Tables("Dependency")))
            End If
            If (Not (ds.Tables("ProjectCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectCustomFieldsDataTable(ds.Tables("ProjectCustomFields")))
            End If
            If (Not (ds.Tables("TaskCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New TaskCustomFieldsDataTable(ds.Tables("TaskCustomFields")))
            End If
            If (Not (ds.Tables("ProjectResourceCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectResourceCustomFieldsDataTable(ds.Tables("ProjectResourceCustomFields")))
            End If
            If (Not (ds.Tables("AssignmentCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New AssignmentCustomFieldsDataTable(ds.Tables("AssignmentCustomFields")))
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
    Public ReadOnly Property Project() As ProjectDataTable
        Get
            Return Me.tableProject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Task() As TaskDataTable
        Get
            Return Me.tableTask
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectResource() As ProjectResourceDataTable
        Get
            Return Me.tableProjectResource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Assignment() As AssignmentDataTable
        Get
            Return Me.tableAssignment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dependency() As DependencyDataTable
        Get
            Return Me.tableDependency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectCustomFields() As ProjectCustomFieldsDataTable
        Get
            Return Me.tableProjectCustomFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TaskCustomFields() As TaskCustomFieldsDataTable
        Get
            Return Me.tableTaskCustomFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectResourceCustomFields() As ProjectResourceCustomFieldsDataTable
        Get
            Return Me.tableProjectResourceCustomFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AssignmentCustomFields() As AssignmentCustomFieldsDataTable
        Get
            Return Me.tableAssignmentCustomFields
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
        Dim cln As ProjectDataSet = CType(MyBase.Clone,ProjectDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Project")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDataTable(ds.Tables("Project")))
            End If
            If (Not (ds.Tables("Task")) Is Nothing) Then
                MyBase.Tables.Add(New TaskDataTable(ds.Tables("Task")))
            End If
            If (Not (ds.Tables("ProjectResource")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectResourceDataTable(ds.Tables("ProjectResource")))
            End If
            If (Not (ds.Tables("Assignment")) Is Nothing) Then
                MyBase.Tables.Add(New AssignmentDataTable(ds.Tables("Assignment")))
            End If
            If (Not (ds.Tables("Dependency")) Is Nothing) Then
                MyBase.Tables.Add(New DependencyDataTable(ds.Tables("Dependency")))
            End If
            If (Not (ds.Tables("ProjectCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectCustomFieldsDataTable(ds.Tables("ProjectCustomFields")))
            End If
            If (Not (ds.Tables("TaskCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New TaskCustomFieldsDataTable(ds.Tables("TaskCustomFields")))
            End If
            If (Not (ds.Tables("ProjectResourceCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectResourceCustomFieldsDataTable(ds.Tables("ProjectResourceCustomFields")))
            End If
            If (Not (ds.Tables("AssignmentCustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New AssignmentCustomFieldsDataTable(ds.Tables("AssignmentCustomFields")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableProject = CType(MyBase.Tables("Project"),ProjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProject) Is Nothing) Then
                Me.tableProject.InitVars
            End If
        End If
        Me.tableTask = CType(MyBase.Tables("Task"),TaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTask) Is Nothing) Then
                Me.tableTask.InitVars
            End If
        End If
        Me.tableProjectResource = CType(MyBase.Tables("ProjectResource"),ProjectResourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectResource) Is Nothing) Then
                Me.tableProjectResource.InitVars
            End If
        End If
        Me.tableAssignment = CType(MyBase.Tables("Assignment"),AssignmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssignment) Is Nothing) Then
                Me.tableAssignment.InitVars
            End If
        End If
        Me.tableDependency = CType(MyBase.Tables("Dependency"),DependencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDependency) Is Nothing) Then
                Me.tableDependency.InitVars
            End If
        End If
        Me.tableProjectCustomFields = CType(MyBase.Tables("ProjectCustomFields"),ProjectCustomFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectCustomFields) Is Nothing) Then
                Me.tableProjectCustomFields.InitVars
            End If
        End If
        Me.tableTaskCustomFields = CType(MyBase.Tables("TaskCustomFields"),TaskCustomFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaskCustomFields) Is Nothing) Then
                Me.tableTaskCustomFields.InitVars
            End If
        End If
        Me.tableProjectResourceCustomFields = CType(MyBase.Tables("ProjectResourceCustomFields"),ProjectResourceCustomFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectResourceCustomFields) Is Nothing) Then
                Me.tableProjectResourceCustomFields.InitVars
            End If
        End If
        Me.tableAssignmentCustomFields = CType(MyBase.Tables("AssignmentCustomFields"),AssignmentCustomFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssignmentCustomFields) Is Nothing) Then
                Me.tableAssignmentCustomFields.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ProjectDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectDataSet/"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProject = New ProjectDataTable()
        MyBase.Tables.Add(Me.tableProject)
        Me.tableTask = New TaskDataTable()
        MyBase.Tables.Add(Me.tableTask)
        Me.tableProjectResource = New ProjectResourceDataTable()
        MyBase.Tables.Add(Me.tableProjectResource)
        Me.tableAssignment = New AssignmentDataTable()
        MyBase.Tables.Add(Me.tableAssignment)
        Me.tableDependency = New DependencyDataTable()
        MyBase.Tables.Add(Me.tableDependency)
        Me.tableProjectCustomFields = New ProjectCustomFieldsDataTable()
        MyBase.Tables.Add(Me.tableProjectCustomFields)
        Me.tableTaskCustomFields = New TaskCustomFieldsDataTable()
        MyBase.Tables.Add(Me.tableTaskCustomFields)
        Me.tableProjectResourceCustomFields = New ProjectResourceCustomFieldsDataTable()
        MyBase.Tables.Add(Me.tableProjectResourceCustomFields)
        Me.tableAssignmentCustomFields = New AssignmentCustomFieldsDataTable()
        MyBase.Tables.Add(Me.tableAssignmentCustomFields)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProject() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTask() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProjectResource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssignment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDependency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProjectCustomFields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTaskCustomFields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProjectResourceCustomFields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssignmentCustomFields() As Boolean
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
        Dim ds As ProjectDataSet = New ProjectDataSet()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProjectDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnPROJ_NAME As Global.System.Data.DataColumn
        
        Private columnPROJ_TYPE As Global.System.Data.DataColumn
        
        Private columnPROJ_PROP_AUTHOR As Global.System.Data.DataColumn
        
        Private columnCAL_UID As Global.System.Data.DataColumn
        
        Private columnCAL_NAME As Global.System.Data.DataColumn
        
        Private columnPROJ_PROP_CATEGORY As Global.System.Data.DataColumn
        
        Private columnPROJ_PROP_COMPANY As Global.System.Data.DataColumn
        
        Private columnPROJ_PROP_KEYWORDS As Global.System.Data.DataColumn
        
        Private columnPROJ_PROP_MANAGER As Global.System.Data.DataColumn
        
        Private columnPROJ_PROP_SUBJECT As Global.System.Data.DataColumn
        
        Private columnPROJ_PROP_TITLE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CALC_ACT_COSTS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CRITICAL_SLACK_LIMIT As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_DIGITS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_POSITION As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_SYMBOL As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_CODE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN As Global.System.Data.DataColumn
        
        Private columnPROJ_INFO_CURRENT_DATE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DEF_FINISH_TIME As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DEF_FIX_COST_ACCRUAL As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DEF_OVT_RATE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DEF_STD_RATE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DEF_START_TIME As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DEF_TASK_TYPE As Global.System.Data.DataColumn
        
        Private columnWPROJ_TRACKING_METHOD As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DUR_ENTRY_FMT As Global.System.Data.DataColumn
        
        Private columnPROJ_INFO_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_HONOR_CONSTRAINTS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_MULT_CRITICAL_PATHS As Global.System.Data.DataColumn
        
        Private columnPROJ_INFO_SCHED_FROM As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_SPLIT_IN_PROGRESS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_SPREAD_ACT_COSTS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_SPREAD_PCT_COMP As Global.System.Data.DataColumn
        
        Private columnPROJ_INFO_START_DATE As Global.System.Data.DataColumn
        
        Private columnPROJ_INFO_STATUS_DATE As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_TASK_UPDATES_RES As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_WORK_ENTRY_FMT As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_NEW_TASK_EST As Global.System.Data.DataColumn
        
        Private columnPROJ_PROTECTED_ACTUALS_SYNCH As Global.System.Data.DataColumn
        
        Private columnProjectOptionDefaultOvertimeRateFormat As Global.System.Data.DataColumn
        
        Private columnProjectOptionDefaultStandardRateFormat As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_FY_START_MONTH As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_FY_USE_START_YR As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_MINUTES_PER_DAY As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_MINUTES_PER_WEEK As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_DAYS_PER_MONTH As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_MOVE_ACTUAL_IF_LATER As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_MOVE_REMAINING_TO_STATUS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_SHOW_EST_DUR As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_WEEK_START_DAY As Global.System.Data.DataColumn
        
        Private columnWPROJ_ISSUE_LIST_NAME As Global.System.Data.DataColumn
        
        Private columnWPROJ_RISK_LIST_NAME As Global.System.Data.DataColumn
        
        Private columnWPROJ_STS_SUBWEB_NAME As Global.System.Data.DataColumn
        
        Private columnWSTS_SERVER_UID As Global.System.Data.DataColumn
        
        Private columnProjectOwnerID As Global.System.Data.DataColumn
        
        Private columnPROJ_CHECKOUTBY As Global.System.Data.DataColumn
        
        Private columnPROJ_CHECKOUTDATE As Global.System.Data.DataColumn
        
        Private columnPROJ_SESSION_UID As Global.System.Data.DataColumn
        
        Private columnPROJ_SESSION_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnPROJ_STALE_FLAGS As Global.System.Data.DataColumn
        
        Private columnWPROJ_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnWPROJ_LAST_PUB As Global.System.Data.DataColumn
        
        Private columnPROJ_LAST_SAVED As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        Public Event ProjectRowChanging As ProjectRowChangeEventHandler
        
        Public Event ProjectRowChanged As ProjectRowChangeEventHandler
        
        Public Event ProjectRowDeleting As ProjectRowChangeEventHandler
        
        Public Event ProjectRowDeleted As ProjectRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Project"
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
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_PROP_AUTHORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_PROP_AUTHOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAL_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAL_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAL_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAL_NAME
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
