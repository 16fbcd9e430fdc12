Option Strict Off
Option Explicit On

Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectResourceCustomFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUSTOM_FIELD_UID As Global.System.Data.DataColumn
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_ID As Global.System.Data.DataColumn
        
        Private columnFIELD_TYPE_ENUM As Global.System.Data.DataColumn
        
        Private columnFLAG_VALUE As Global.System.Data.DataColumn
        
        Private columnTEXT_VALUE As Global.System.Data.DataColumn
        
        Private columnDATE_VALUE As Global.System.Data.DataColumn
        
        Private columnCODE_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_VALUE As Global.System.Data.DataColumn
        
        Private columnNUM_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_FMT As Global.System.Data.DataColumn
        
        Private columnINDICATOR_VALUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectResourceCustomFields"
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
        Public ReadOnly Property CUSTOM_FIELD_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_FIELD_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIELD_TYPE_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_TYPE_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAG_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEXT_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUR_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUR_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUR_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUR_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDICATOR_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDICATOR_VALUE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectResourceCustomFieldsRow
            Get
                Return CType(Me.Rows(index),ProjectResourceCustomFieldsRow)
            End Get
        End Property
        
        Public Event ProjectResourceCustomFieldsRowChanging As ProjectResourceCustomFieldsRowChangeEventHandler
        
        Public Event ProjectResourceCustomFieldsRowChanged As ProjectResourceCustomFieldsRowChangeEventHandler
        
        Public Event ProjectResourceCustomFieldsRowDeleting As ProjectResourceCustomFieldsRowChangeEventHandler
        
        Public Event ProjectResourceCustomFieldsRowDeleted As ProjectResourceCustomFieldsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectResourceCustomFieldsRow(ByVal row As ProjectResourceCustomFieldsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProjectResourceCustomFieldsRow( _
                    ByVal CUSTOM_FIELD_UID As System.Guid,  _
                    ByVal PROJ_UID As System.Guid,  _
                    ByVal RES_UID As System.Guid,  _
                    ByVal MD_PROP_UID As System.Guid,  _
                    ByVal MD_PROP_ID As Integer,  _
                    ByVal FIELD_TYPE_ENUM As Byte,  _
                    ByVal FLAG_VALUE As Boolean,  _
                    ByVal TEXT_VALUE As String,  _
                    ByVal DATE_VALUE As Date,  _
                    ByVal CODE_VALUE As System.Guid,  _
                    ByVal DUR_VALUE As Integer,  _
                    ByVal NUM_VALUE As Decimal,  _
                    ByVal DUR_FMT As Byte,  _
                    ByVal INDICATOR_VALUE As Integer) As ProjectResourceCustomFieldsRow
            Dim rowProjectResourceCustomFieldsRow As ProjectResourceCustomFieldsRow = CType(Me.NewRow,ProjectResourceCustomFieldsRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOM_FIELD_UID, PROJ_UID, RES_UID, MD_PROP_UID, MD_PROP_ID, FIELD_TYPE_ENUM, FLAG_VALUE, TEXT_VALUE, DATE_VALUE, CODE_VALUE, DUR_VALUE, NUM_VALUE, DUR_FMT, INDICATOR_VALUE}
            rowProjectResourceCustomFieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectResourceCustomFieldsRow)
            Return rowProjectResourceCustomFieldsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCUSTOM_FIELD_UID(ByVal CUSTOM_FIELD_UID As System.Guid) As ProjectResourceCustomFieldsRow
            Return CType(Me.Rows.Find(New Object() {CUSTOM_FIELD_UID}),ProjectResourceCustomFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectResourceCustomFieldsDataTable = CType(MyBase.Clone,ProjectResourceCustomFieldsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectResourceCustomFieldsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOM_FIELD_UID = MyBase.Columns("CUSTOM_FIELD_UID")
            Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnMD_PROP_UID = MyBase.Columns("MD_PROP_UID")
            Me.columnMD_PROP_ID = MyBase.Columns("MD_PROP_ID")
            Me.columnFIELD_TYPE_ENUM = MyBase.Columns("FIELD_TYPE_ENUM")
            Me.columnFLAG_VALUE = MyBase.Columns("FLAG_VALUE")
            Me.columnTEXT_VALUE = MyBase.Columns("TEXT_VALUE")
            Me.columnDATE_VALUE = MyBase.Columns("DATE_VALUE")
            Me.columnCODE_VALUE = MyBase.Columns("CODE_VALUE")
            Me.columnDUR_VALUE = MyBase.Columns("DUR_VALUE")
            Me.columnNUM_VALUE = MyBase.Columns("NUM_VALUE")
            Me.columnDUR_FMT = MyBase.Columns("DUR_FMT")
            Me.columnINDICATOR_VALUE = MyBase.Columns("INDICATOR_VALUE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOM_FIELD_UID = New Global.System.Data.DataColumn("CUSTOM_FIELD_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_FIELD_UID)
            Me.columnPROJ_UID = New Global.System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_UID)
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnMD_PROP_UID = New Global.System.Data.DataColumn("MD_PROP_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_UID)
            Me.columnMD_PROP_ID = New Global.System.Data.DataColumn("MD_PROP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_ID)
            Me.columnFIELD_TYPE_ENUM = New Global.System.Data.DataColumn("FIELD_TYPE_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIELD_TYPE_ENUM)
            Me.columnFLAG_VALUE = New Global.System.Data.DataColumn("FLAG_VALUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAG_VALUE)
            Me.columnTEXT_VALUE = New Global.System.Data.DataColumn("TEXT_VALUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT_VALUE)
            Me.columnDATE_VALUE = New Global.System.Data.DataColumn("DATE_VALUE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_VALUE)
            Me.columnCODE_VALUE = New Global.System.Data.DataColumn("CODE_VALUE", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_VALUE)
            Me.columnDUR_VALUE = New Global.System.Data.DataColumn("DUR_VALUE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUR_VALUE)
            Me.columnNUM_VALUE = New Global.System.Data.DataColumn("NUM_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_VALUE)
            Me.columnDUR_FMT = New Global.System.Data.DataColumn("DUR_FMT", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUR_FMT)
            Me.columnINDICATOR_VALUE = New Global.System.Data.DataColumn("INDICATOR_VALUE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDICATOR_VALUE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ProjectResourceCustomFieldsKey", New Global.System.Data.DataColumn() {Me.columnCUSTOM_FIELD_UID}, true))
            Me.columnCUSTOM_FIELD_UID.AllowDBNull = false
            Me.columnCUSTOM_FIELD_UID.Unique = true
            Me.columnPROJ_UID.AllowDBNull = false
            Me.columnRES_UID.AllowDBNull = false
            Me.columnINDICATOR_VALUE.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectResourceCustomFieldsRow() As ProjectResourceCustomFieldsRow
            Return CType(Me.NewRow,ProjectResourceCustomFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectResourceCustomFieldsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectResourceCustomFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectResourceCustomFieldsRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectResourceCustomFieldsRowChanged(Me, New ProjectResourceCustomFieldsRowChangeEvent(CType(e.Row,ProjectResourceCustomFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectResourceCustomFieldsRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectResourceCustomFieldsRowChanging(Me, New ProjectResourceCustomFieldsRowChangeEvent(CType(e.Row,ProjectResourceCustomFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectResourceCustomFieldsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectResourceCustomFieldsRowDeleted(Me, New ProjectResourceCustomFieldsRowChangeEvent(CType(e.Row,ProjectResourceCustomFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectResourceCustomFieldsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectResourceCustomFieldsRowDeleting(Me, New ProjectResourceCustomFieldsRowChangeEvent(CType(e.Row,ProjectResourceCustomFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProjectResourceCustomFieldsRow(ByVal row As ProjectResourceCustomFieldsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ProjectDataSet = New ProjectDataSet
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
            attribute2.FixedValue = "ProjectResourceCustomFieldsDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AssignmentCustomFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUSTOM_FIELD_UID As Global.System.Data.DataColumn
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnASSN_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_ID As Global.System.Data.DataColumn
        
        Private columnFIELD_TYPE_ENUM As Global.System.Data.DataColumn
        
        Private columnFLAG_VALUE As Global.System.Data.DataColumn
        
        Private columnTEXT_VALUE As Global.System.Data.DataColumn
        
        Private columnDATE_VALUE As Global.System.Data.DataColumn
        
        Private columnCODE_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_VALUE As Global.System.Data.DataColumn
        
        Private columnNUM_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_FMT As Global.System.Data.DataColumn
        
        Private columnINDICATOR_VALUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AssignmentCustomFields"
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
        Public ReadOnly Property CUSTOM_FIELD_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_FIELD_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASSN_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIELD_TYPE_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_TYPE_ENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAG_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEXT_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUR_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUR_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUR_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUR_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDICATOR_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDICATOR_VALUE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AssignmentCustomFieldsRow
            Get
                Return CType(Me.Rows(index),AssignmentCustomFieldsRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
