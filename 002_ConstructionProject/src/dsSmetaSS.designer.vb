Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSmetaSS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSmetaSS
    Inherits Global.System.Data.DataSet
    
    Private tableChapter_GetBySmetaId As Chapter_GetBySmetaIdDataTable
    
    Private tableCoeff_GetByParent As Coeff_GetByParentDataTable
    
    Private tableComment_GetByParent As Comment_GetByParentDataTable
    
    Private tableLimit_GetByParent As Limit_GetByParentDataTable
    
    Private tableSmeta_GetByProjectCode As Smeta_GetByProjectCodeDataTable
    
    Private tableResourceCountMeasureCoeff_SelectBySmetaId As ResourceCountMeasureCoeff_SelectBySmetaIdDataTable
    
    Private tableWorkVolumeMeasureCoeff_SelectBySmetaId As WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable
    
    Private tableSmetaSettings_SelectBySmetaId As SmetaSettings_SelectBySmetaIdDataTable
    
    Private tableSmeta_GetBySmetaId As Smeta_GetBySmetaIdDataTable
    
    Private tablePosition_Compare As Position_CompareDataTable
    
    Private tablePosition_GetBySmetaId As Position_GetBySmetaIdDataTable
    
    Private tableUpdateStatus_SelectUserAllowed As UpdateStatus_SelectUserAllowedDataTable
    
    Private tableSObjects_GetByParentId As SObjects_GetByParentIdDataTable
    
    Private tablePosition_GetByChapterId As Position_GetByChapterIdDataTable
    
    Private tableSObjectTree_GetByVersionId As SObjectTree_GetByVersionIdDataTable
    
    Private tableResource_GetByPositionId As Resource_GetByPositionIdDataTable
    
    Private tableSObjects_SelectByParentId As SObjects_SelectByParentIdDataTable
    
    Private tableSmeta_SelectBySObjectId As Smeta_SelectBySObjectIdDataTable
    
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
            If (Not (ds.Tables("Chapter_GetBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New Chapter_GetBySmetaIdDataTable(ds.Tables("Chapter_GetBySmetaId")))
            End If
            If (Not (ds.Tables("Coeff_GetByParent")) Is Nothing) Then
                MyBase.Tables.Add(New Coeff_GetByParentDataTable(ds.Tables("Coeff_GetByParent")))
            End If
            If (Not (ds.Tables("Comment_GetByParent")) Is Nothing) Then
                MyBase.Tables.Add(New Comment_GetByParentDataTable(ds.Tables("Comment_GetByParent")))
            End If
            If (Not (ds.Tables("Limit_GetByParent")) Is Nothing) Then
                MyBase.Tables.Add(New Limit_GetByParentDataTable(ds.Tables("Limit_GetByParent")))
            End If
            If (Not (ds.Tables("Smeta_GetByProjectCode")) Is Nothing) Then
                MyBase.Tables.Add(New Smeta_GetByProjectCodeDataTable(ds.Tables("Smeta_GetByProjectCode")))
            End If
            If (Not (ds.Tables("ResourceCountMeasureCoeff_SelectBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New ResourceCountMeasureCoeff_SelectBySmetaIdDataTable(ds.Tables("ResourceCountMeasureCoeff_SelectBySmetaId")))
            End If
            If (Not (ds.Tables("WorkVolumeMeasureCoeff_SelectBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable(ds.Tables("WorkVolumeMeasureCoeff_SelectBySmetaId")))
            End If
            If (Not (ds.Tables("SmetaSettings_SelectBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New SmetaSettings_SelectBySmetaIdDataTable(ds.Tables("SmetaSettings_SelectBySmetaId")))
            End If
            If (Not (ds.Tables("Smeta_GetBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New Smeta_GetBySmetaIdDataTable(ds.Tables("Smeta_GetBySmetaId")))
            End If
            If (Not (ds.Tables("Position_Compare")) Is Nothing) Then
                MyBase.Tables.Add(New Position_CompareDataTable(ds.Tables("Position_Compare")))
            End If
            If (Not (ds.Tables("Position_GetBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New Position_GetBySmetaIdDataTable(ds.Tables("Position_GetBySmetaId")))
            End If
            If (Not (ds.Tables("UpdateStatus_SelectUserAllowed")) Is Nothing) Then
                MyBase.Tables.Add(New UpdateStatus_SelectUserAllowedDataTable(ds.Tables("UpdateStatus_SelectUserAllowed")))
            End If
            If (Not (ds.Tables("SObjects_GetByParentId")) Is Nothing) Then
                MyBase.Tables.Add(New SObjects_GetByParentIdDataTable(ds.Tables("SObjects_GetByParentId")))
            End If
            If (Not (ds.Tables("Position_GetByChapterId")) Is Nothing) Then
                MyBase.Tables.Add(New Position_GetByChapterIdDataTable(ds.Tables("Position_GetByChapterId")))
            End If
            If (Not (ds.Tables("SObjectTree_GetByVersionId")) Is Nothing) Then
                MyBase.Tables.Add(New SObjectTree_GetByVersionIdDataTable(ds.Tables("SObjectTree_GetByVersionId")))
            End If
            If (Not (ds.Tables("Resource_GetByPositionId")) Is Nothing) Then
                MyBase.Tables.Add(New Resource_GetByPositionIdDataTable(ds.Tables("Resource_GetByPositionId")))
            End If
            If (Not (ds.Tables("SObjects_SelectByParentId")) Is Nothing) Then
                MyBase.Tables.Add(New SObjects_SelectByParentIdDataTable(ds.Tables("SObjects_SelectByParentId")))
            End If
            If (Not (ds.Tables("Smeta_SelectBySObjectId")) Is Nothing) Then
                MyBase.Tables.Add(New Smeta_SelectBySObjectIdDataTable(ds.Tables("Smeta_SelectBySObjectId")))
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
    Public ReadOnly Property Chapter_GetBySmetaId() As Chapter_GetBySmetaIdDataTable
        Get
            Return Me.tableChapter_GetBySmetaId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Coeff_GetByParent() As Coeff_GetByParentDataTable
        Get
            Return Me.tableCoeff_GetByParent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comment_GetByParent() As Comment_GetByParentDataTable
        Get
            Return Me.tableComment_GetByParent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Limit_GetByParent() As Limit_GetByParentDataTable
        Get
            Return Me.tableLimit_GetByParent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Smeta_GetByProjectCode() As Smeta_GetByProjectCodeDataTable
        Get
            Return Me.tableSmeta_GetByProjectCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResourceCountMeasureCoeff_SelectBySmetaId() As ResourceCountMeasureCoeff_SelectBySmetaIdDataTable
        Get
            Return Me.tableResourceCountMeasureCoeff_SelectBySmetaId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkVolumeMeasureCoeff_SelectBySmetaId() As WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable
        Get
            Return Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SmetaSettings_SelectBySmetaId() As SmetaSettings_SelectBySmetaIdDataTable
        Get
            Return Me.tableSmetaSettings_SelectBySmetaId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Smeta_GetBySmetaId() As Smeta_GetBySmetaIdDataTable
        Get
            Return Me.tableSmeta_GetBySmetaId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Position_Compare() As Position_CompareDataTable
        Get
            Return Me.tablePosition_Compare
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Position_GetBySmetaId() As Position_GetBySmetaIdDataTable
        Get
            Return Me.tablePosition_GetBySmetaId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UpdateStatus_SelectUserAllowed() As UpdateStatus_SelectUserAllowedDataTable
        Get
            Return Me.tableUpdateStatus_SelectUserAllowed
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SObjects_GetByParentId() As SObjects_GetByParentIdDataTable
        Get
            Return Me.tableSObjects_GetByParentId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Position_GetByChapterId() As Position_GetByChapterIdDataTable
        Get
            Return Me.tablePosition_GetByChapterId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SObjectTree_GetByVersionId() As SObjectTree_GetByVersionIdDataTable
        Get
            Return Me.tableSObjectTree_GetByVersionId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Resource_GetByPositionId() As Resource_GetByPositionIdDataTable
        Get
            Return Me.tableResource_GetByPositionId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SObjects_SelectByParentId() As SObjects_SelectByParentIdDataTable
        Get
            Return Me.tableSObjects_SelectByParentId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Smeta_SelectBySObjectId() As Smeta_SelectBySObjectIdDataTable
        Get
            Return Me.tableSmeta_SelectBySObjectId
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
        Dim cln As dsSmetaSS = CType(MyBase.Clone,dsSmetaSS)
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
            If (Not (ds.Tables("Chapter_GetBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New Chapter_GetBySmetaIdDataTable(ds.Tables("Chapter_GetBySmetaId")))
            End If
            If (Not (ds.Tables("Coeff_GetByParent")) Is Nothing) Then
                MyBase.Tables.Add(New Coeff_GetByParentDataTable(ds.Tables("Coeff_GetByParent")))
            End If
            If (Not (ds.Tables("Comment_GetByParent")) Is Nothing) Then
                MyBase.Tables.Add(New Comment_GetByParentDataTable(ds.Tables("Comment_GetByParent")))
            End If
            If (Not (ds.Tables("Limit_GetByParent")) Is Nothing) Then
                MyBase.Tables.Add(New Limit_GetByParentDataTable(ds.Tables("Limit_GetByParent")))
            End If
            If (Not (ds.Tables("Smeta_GetByProjectCode")) Is Nothing) Then
                MyBase.Tables.Add(New Smeta_GetByProjectCodeDataTable(ds.Tables("Smeta_GetByProjectCode")))
            End If
            If (Not (ds.Tables("ResourceCountMeasureCoeff_SelectBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New ResourceCountMeasureCoeff_SelectBySmetaIdDataTable(ds.Tables("ResourceCountMeasureCoeff_SelectBySmetaId")))
            End If
            If (Not (ds.Tables("WorkVolumeMeasureCoeff_SelectBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable(ds.Tables("WorkVolumeMeasureCoeff_SelectBySmetaId")))
            End If
            If (Not (ds.Tables("SmetaSettings_SelectBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New SmetaSettings_SelectBySmetaIdDataTable(ds.Tables("SmetaSettings_SelectBySmetaId")))
            End If
            If (Not (ds.Tables("Smeta_GetBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New Smeta_GetBySmetaIdDataTable(ds.Tables("Smeta_GetBySmetaId")))
            End If
            If (Not (ds.Tables("Position_Compare")) Is Nothing) Then
                MyBase.Tables.Add(New Position_CompareDataTable(ds.Tables("Position_Compare")))
            End If
            If (Not (ds.Tables("Position_GetBySmetaId")) Is Nothing) Then
                MyBase.Tables.Add(New Position_GetBySmetaIdDataTable(ds.Tables("Position_GetBySmetaId")))
            End If
            If (Not (ds.Tables("UpdateStatus_SelectUserAllowed")) Is Nothing) Then
                MyBase.Tables.Add(New UpdateStatus_SelectUserAllowedDataTable(ds.Tables("UpdateStatus_SelectUserAllowed")))
            End If
            If (Not (ds.Tables("SObjects_GetByParentId")) Is Nothing) Then
                MyBase.Tables.Add(New SObjects_GetByParentIdDataTable(ds.Tables("SObjects_GetByParentId")))
            End If
            If (Not (ds.Tables("Position_GetByChapterId")) Is Nothing) Then
                MyBase.Tables.Add(New Position_GetByChapterIdDataTable(ds.Tables("Position_GetByChapterId")))
            End If
            If (Not (ds.Tables("SObjectTree_GetByVersionId")) Is Nothing) Then
                MyBase.Tables.Add(New SObjectTree_GetByVersionIdDataTable(ds.Tables("SObjectTree_GetByVersionId")))
            End If
            If (Not (ds.Tables("Resource_GetByPositionId")) Is Nothing) Then
                MyBase.Tables.Add(New Resource_GetByPositionIdDataTable(ds.Tables("Resource_GetByPositionId")))
            End If
            If (Not (ds.Tables("SObjects_SelectByParentId")) Is Nothing) Then
                MyBase.Tables.Add(New SObjects_SelectByParentIdDataTable(ds.Tables("SObjects_SelectByParentId")))
            End If
            If (Not (ds.Tables("Smeta_SelectBySObjectId")) Is Nothing) Then
                MyBase.Tables.Add(New Smeta_SelectBySObjectIdDataTable(ds.Tables("Smeta_SelectBySObjectId")))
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
    
End Class
