Option Strict Off
Option Explicit On

Partial Public Class dsSmetaSS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableChapter_GetBySmetaId = CType(MyBase.Tables("Chapter_GetBySmetaId"),Chapter_GetBySmetaIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChapter_GetBySmetaId) Is Nothing) Then
                Me.tableChapter_GetBySmetaId.InitVars
            End If
        End If
        Me.tableCoeff_GetByParent = CType(MyBase.Tables("Coeff_GetByParent"),Coeff_GetByParentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoeff_GetByParent) Is Nothing) Then
                Me.tableCoeff_GetByParent.InitVars
            End If
        End If
        Me.tableComment_GetByParent = CType(MyBase.Tables("Comment_GetByParent"),Comment_GetByParentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComment_GetByParent) Is Nothing) Then
                Me.tableComment_GetByParent.InitVars
            End If
        End If
        Me.tableLimit_GetByParent = CType(MyBase.Tables("Limit_GetByParent"),Limit_GetByParentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLimit_GetByParent) Is Nothing) Then
                Me.tableLimit_GetByParent.InitVars
            End If
        End If
        Me.tableSmeta_GetByProjectCode = CType(MyBase.Tables("Smeta_GetByProjectCode"),Smeta_GetByProjectCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSmeta_GetByProjectCode) Is Nothing) Then
                Me.tableSmeta_GetByProjectCode.InitVars
            End If
        End If
        Me.tableResourceCountMeasureCoeff_SelectBySmetaId = CType(MyBase.Tables("ResourceCountMeasureCoeff_SelectBySmetaId"),ResourceCountMeasureCoeff_SelectBySmetaIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResourceCountMeasureCoeff_SelectBySmetaId) Is Nothing) Then
                Me.tableResourceCountMeasureCoeff_SelectBySmetaId.InitVars
            End If
        End If
        Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId = CType(MyBase.Tables("WorkVolumeMeasureCoeff_SelectBySmetaId"),WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId) Is Nothing) Then
                Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.InitVars
            End If
        End If
        Me.tableSmetaSettings_SelectBySmetaId = CType(MyBase.Tables("SmetaSettings_SelectBySmetaId"),SmetaSettings_SelectBySmetaIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSmetaSettings_SelectBySmetaId) Is Nothing) Then
                Me.tableSmetaSettings_SelectBySmetaId.InitVars
            End If
        End If
        Me.tableSmeta_GetBySmetaId = CType(MyBase.Tables("Smeta_GetBySmetaId"),Smeta_GetBySmetaIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSmeta_GetBySmetaId) Is Nothing) Then
                Me.tableSmeta_GetBySmetaId.InitVars
            End If
        End If
        Me.tablePosition_Compare = CType(MyBase.Tables("Position_Compare"),Position_CompareDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosition_Compare) Is Nothing) Then
                Me.tablePosition_Compare.InitVars
            End If
        End If
        Me.tablePosition_GetBySmetaId = CType(MyBase.Tables("Position_GetBySmetaId"),Position_GetBySmetaIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosition_GetBySmetaId) Is Nothing) Then
                Me.tablePosition_GetBySmetaId.InitVars
            End If
        End If
        Me.tableUpdateStatus_SelectUserAllowed = CType(MyBase.Tables("UpdateStatus_SelectUserAllowed"),UpdateStatus_SelectUserAllowedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUpdateStatus_SelectUserAllowed) Is Nothing) Then
                Me.tableUpdateStatus_SelectUserAllowed.InitVars
            End If
        End If
        Me.tableSObjects_GetByParentId = CType(MyBase.Tables("SObjects_GetByParentId"),SObjects_GetByParentIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSObjects_GetByParentId) Is Nothing) Then
                Me.tableSObjects_GetByParentId.InitVars
            End If
        End If
        Me.tablePosition_GetByChapterId = CType(MyBase.Tables("Position_GetByChapterId"),Position_GetByChapterIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosition_GetByChapterId) Is Nothing) Then
                Me.tablePosition_GetByChapterId.InitVars
            End If
        End If
        Me.tableSObjectTree_GetByVersionId = CType(MyBase.Tables("SObjectTree_GetByVersionId"),SObjectTree_GetByVersionIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSObjectTree_GetByVersionId) Is Nothing) Then
                Me.tableSObjectTree_GetByVersionId.InitVars
            End If
        End If
        Me.tableResource_GetByPositionId = CType(MyBase.Tables("Resource_GetByPositionId"),Resource_GetByPositionIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResource_GetByPositionId) Is Nothing) Then
                Me.tableResource_GetByPositionId.InitVars
            End If
        End If
        Me.tableSObjects_SelectByParentId = CType(MyBase.Tables("SObjects_SelectByParentId"),SObjects_SelectByParentIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSObjects_SelectByParentId) Is Nothing) Then
                Me.tableSObjects_SelectByParentId.InitVars
            End If
        End If
        Me.tableSmeta_SelectBySObjectId = CType(MyBase.Tables("Smeta_SelectBySObjectId"),Smeta_SelectBySObjectIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSmeta_SelectBySObjectId) Is Nothing) Then
                Me.tableSmeta_SelectBySObjectId.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSmetaSS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSmetaSS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChapter_GetBySmetaId = New Chapter_GetBySmetaIdDataTable()
        MyBase.Tables.Add(Me.tableChapter_GetBySmetaId)
        Me.tableCoeff_GetByParent = New Coeff_GetByParentDataTable()
        MyBase.Tables.Add(Me.tableCoeff_GetByParent)
        Me.tableComment_GetByParent = New Comment_GetByParentDataTable()
        MyBase.Tables.Add(Me.tableComment_GetByParent)
        Me.tableLimit_GetByParent = New Limit_GetByParentDataTable()
        MyBase.Tables.Add(Me.tableLimit_GetByParent)
        Me.tableSmeta_GetByProjectCode = New Smeta_GetByProjectCodeDataTable()
        MyBase.Tables.Add(Me.tableSmeta_GetByProjectCode)
        Me.tableResourceCountMeasureCoeff_SelectBySmetaId = New ResourceCountMeasureCoeff_SelectBySmetaIdDataTable()
        MyBase.Tables.Add(Me.tableResourceCountMeasureCoeff_SelectBySmetaId)
        Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId = New WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable()
        MyBase.Tables.Add(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId)
        Me.tableSmetaSettings_SelectBySmetaId = New SmetaSettings_SelectBySmetaIdDataTable()
        MyBase.Tables.Add(Me.tableSmetaSettings_SelectBySmetaId)
        Me.tableSmeta_GetBySmetaId = New Smeta_GetBySmetaIdDataTable()
        MyBase.Tables.Add(Me.tableSmeta_GetBySmetaId)
        Me.tablePosition_Compare = New Position_CompareDataTable()
        MyBase.Tables.Add(Me.tablePosition_Compare)
        Me.tablePosition_GetBySmetaId = New Position_GetBySmetaIdDataTable()
        MyBase.Tables.Add(Me.tablePosition_GetBySmetaId)
        Me.tableUpdateStatus_SelectUserAllowed = New UpdateStatus_SelectUserAllowedDataTable()
        MyBase.Tables.Add(Me.tableUpdateStatus_SelectUserAllowed)
        Me.tableSObjects_GetByParentId = New SObjects_GetByParentIdDataTable()
        MyBase.Tables.Add(Me.tableSObjects_GetByParentId)
        Me.tablePosition_GetByChapterId = New Position_GetByChapterIdDataTable()
        MyBase.Tables.Add(Me.tablePosition_GetByChapterId)
        Me.tableSObjectTree_GetByVersionId = New SObjectTree_GetByVersionIdDataTable()
        MyBase.Tables.Add(Me.tableSObjectTree_GetByVersionId)
        Me.tableResource_GetByPositionId = New Resource_GetByPositionIdDataTable()
        MyBase.Tables.Add(Me.tableResource_GetByPositionId)
        Me.tableSObjects_SelectByParentId = New SObjects_SelectByParentIdDataTable()
        MyBase.Tables.Add(Me.tableSObjects_SelectByParentId)
        Me.tableSmeta_SelectBySObjectId = New Smeta_SelectBySObjectIdDataTable()
        MyBase.Tables.Add(Me.tableSmeta_SelectBySObjectId)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeChapter_GetBySmetaId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCoeff_GetByParent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComment_GetByParent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLimit_GetByParent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSmeta_GetByProjectCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeResourceCountMeasureCoeff_SelectBySmetaId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeWorkVolumeMeasureCoeff_SelectBySmetaId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSmetaSettings_SelectBySmetaId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSmeta_GetBySmetaId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePosition_Compare() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePosition_GetBySmetaId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeUpdateStatus_SelectUserAllowed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSObjects_GetByParentId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePosition_GetByChapterId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSObjectTree_GetByVersionId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeResource_GetByPositionId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSObjects_SelectByParentId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSmeta_SelectBySObjectId() As Boolean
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
        Dim ds As dsSmetaSS = New dsSmetaSS()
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
    Partial Public Class Chapter_GetBySmetaIdDataTable
        Inherits Global.System.Data.TypedTableBase(Of Chapter_GetBySmetaIdRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnscode As Global.System.Data.DataColumn
        
        Private columnparentId As Global.System.Data.DataColumn
        
        Private columnSmetaId As Global.System.Data.DataColumn
        
        Private columnLine As Global.System.Data.DataColumn
        
        Private columnLevel As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Chapter_GetBySmetaId"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property scodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnscode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parentIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparentId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SmetaIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmetaId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Chapter_GetBySmetaIdRow
            Get
                Return CType(Me.Rows(index),Chapter_GetBySmetaIdRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Chapter_GetBySmetaIdRowChanging As Chapter_GetBySmetaIdRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Chapter_GetBySmetaIdRowChanged As Chapter_GetBySmetaIdRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Chapter_GetBySmetaIdRowDeleting As Chapter_GetBySmetaIdRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Chapter_GetBySmetaIdRowDeleted As Chapter_GetBySmetaIdRowChangeEventHandler
        
    End Class
    
End Class
