Namespace LookupTableWS
Partial Public Class LookupTableMultiLangDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LookupTableStructuresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event LookupTableStructuresRowChanged As LookupTableStructuresRowChangeEventHandler
        
        Public Event LookupTableStructuresRowDeleting As LookupTableStructuresRowChangeEventHandler
        
        Public Event LookupTableStructuresRowDeleted As LookupTableStructuresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLookupTableStructuresRow(ByVal row As LookupTableStructuresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLookupTableStructuresRow(ByVal LT_STRUCT_UID As System.Guid, ByVal parentLookupTablesRowByLookupTablesLookupTableStructures As LookupTablesRow, ByVal parentLookupTableStructuresRowByLookupTableStructuresLookupTableStructures As LookupTableStructuresRow, ByVal LT_STRUCT_COOKIE As String) As LookupTableStructuresRow
            Dim rowLookupTableStructuresRow As LookupTableStructuresRow = CType(Me.NewRow,LookupTableStructuresRow)
            Dim columnValuesArray() As Object = New Object() {LT_STRUCT_UID, Nothing, Nothing, LT_STRUCT_COOKIE}
            If (Not (parentLookupTablesRowByLookupTablesLookupTableStructures) Is Nothing) Then
                columnValuesArray(1) = parentLookupTablesRowByLookupTablesLookupTableStructures(0)
            End If
            If (Not (parentLookupTableStructuresRowByLookupTableStructuresLookupTableStructures) Is Nothing) Then
                columnValuesArray(2) = parentLookupTableStructuresRowByLookupTableStructuresLookupTableStructures(0)
            End If
            rowLookupTableStructuresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLookupTableStructuresRow)
            Return rowLookupTableStructuresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLT_STRUCT_UID(ByVal LT_STRUCT_UID As System.Guid) As LookupTableStructuresRow
            Return CType(Me.Rows.Find(New Object() {LT_STRUCT_UID}),LookupTableStructuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LookupTableStructuresDataTable = CType(MyBase.Clone,LookupTableStructuresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LookupTableStructuresDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLT_STRUCT_UID = MyBase.Columns("LT_STRUCT_UID")
            Me.columnLT_UID = MyBase.Columns("LT_UID")
            Me.columnLT_PARENT_STRUCT_UID = MyBase.Columns("LT_PARENT_STRUCT_UID")
            Me.columnLT_STRUCT_COOKIE = MyBase.Columns("LT_STRUCT_COOKIE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLT_STRUCT_UID = New Global.System.Data.DataColumn("LT_STRUCT_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLT_STRUCT_UID)
            Me.columnLT_UID = New Global.System.Data.DataColumn("LT_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLT_UID)
            Me.columnLT_PARENT_STRUCT_UID = New Global.System.Data.DataColumn("LT_PARENT_STRUCT_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLT_PARENT_STRUCT_UID)
            Me.columnLT_STRUCT_COOKIE = New Global.System.Data.DataColumn("LT_STRUCT_COOKIE", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLT_STRUCT_COOKIE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("LookupTableMultiLangDataSetKey4", New Global.System.Data.DataColumn() {Me.columnLT_STRUCT_UID}, true))
            Me.columnLT_STRUCT_UID.AllowDBNull = false
            Me.columnLT_STRUCT_UID.Unique = true
            Me.columnLT_UID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLookupTableStructuresRow() As LookupTableStructuresRow
            Return CType(Me.NewRow,LookupTableStructuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LookupTableStructuresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LookupTableStructuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LookupTableStructuresRowChanged(Me, New LookupTableStructuresRowChangeEvent(CType(e.Row,LookupTableStructuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LookupTableStructuresRowChanging(Me, New LookupTableStructuresRowChangeEvent(CType(e.Row,LookupTableStructuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LookupTableStructuresRowDeleted(Me, New LookupTableStructuresRowChangeEvent(CType(e.Row,LookupTableStructuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LookupTableStructuresRowDeleting(Me, New LookupTableStructuresRowChangeEvent(CType(e.Row,LookupTableStructuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLookupTableStructuresRow(ByVal row As LookupTableStructuresRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As LookupTableMultiLangDataSet = New LookupTableMultiLangDataSet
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
            attribute2.FixedValue = "LookupTableStructuresDataTable"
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
    Partial Public Class LookupTableValuesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLT_STRUCT_UID As Global.System.Data.DataColumn
        
        Private columnLCID As Global.System.Data.DataColumn
        
        Private columnLT_UID As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_DUR As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_NUM As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_DUR_FMT As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_DATE As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_TEXT As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_PHONETIC As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_FULL As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_DESC As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_SORT_INDEX As Global.System.Data.DataColumn
        
        Private columnLT_VALUE_LOCALIZED_COOKIE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LookupTableValues"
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
        Public ReadOnly Property LT_STRUCT_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_STRUCT_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LCIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_DURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_DUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_DUR_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_DUR_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_TEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_TEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_PHONETICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_PHONETIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_FULLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_FULL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_SORT_INDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_SORT_INDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LT_VALUE_LOCALIZED_COOKIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_VALUE_LOCALIZED_COOKIE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LookupTableValuesRow
            Get
                Return CType(Me.Rows(index),LookupTableValuesRow)
            End Get
        End Property
        
        Public Event LookupTableValuesRowChanging As LookupTableValuesRowChangeEventHandler
        
        Public Event LookupTableValuesRowChanged As LookupTableValuesRowChangeEventHandler
        
        Public Event LookupTableValuesRowDeleting As LookupTableValuesRowChangeEventHandler
        
        Public Event LookupTableValuesRowDeleted As LookupTableValuesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLookupTableValuesRow(ByVal row As LookupTableValuesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLookupTableValuesRow(ByVal parentLookupTableStructuresRowByLookupTableStructuresLookupTableValues As LookupTableStructuresRow, ByVal LCID As Integer, ByVal LT_UID As System.Guid, ByVal LT_VALUE_DUR As Integer, ByVal LT_VALUE_NUM As Decimal, ByVal LT_VALUE_DUR_FMT As Byte, ByVal LT_VALUE_DATE As Date, ByVal LT_VALUE_TEXT As String, ByVal LT_VALUE_PHONETIC As String, ByVal LT_VALUE_FULL As String, ByVal LT_VALUE_DESC As String, ByVal LT_VALUE_SORT_INDEX As Decimal, ByVal LT_VALUE_LOCALIZED_COOKIE As String) As LookupTableValuesRow
            Dim rowLookupTableValuesRow As LookupTableValuesRow = CType(Me.NewRow,LookupTableValuesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LCID, LT_UID, LT_VALUE_DUR, LT_VALUE_NUM, LT_VALUE_DUR_FMT, LT_VALUE_DATE, LT_VALUE_TEXT, LT_VALUE_PHONETIC, LT_VALUE_FULL, LT_VALUE_DESC, LT_VALUE_SORT_INDEX, LT_VALUE_LOCALIZED_COOKIE}
            If (Not (parentLookupTableStructuresRowByLookupTableStructuresLookupTableValues) Is Nothing) Then
                columnValuesArray(0) = parentLookupTableStructuresRowByLookupTableStructuresLookupTableValues(0)
            End If
            rowLookupTableValuesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLookupTableValuesRow)
            Return rowLookupTableValuesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLT_STRUCT_UIDLCID(ByVal LT_STRUCT_UID As System.Guid, ByVal LCID As Integer) As LookupTableValuesRow
            Return CType(Me.Rows.Find(New Object() {LT_STRUCT_UID, LCID}),LookupTableValuesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LookupTableValuesDataTable = CType(MyBase.Clone,LookupTableValuesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LookupTableValuesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLT_STRUCT_UID = MyBase.Columns("LT_STRUCT_UID")
            Me.columnLCID = MyBase.Columns("LCID")
            Me.columnLT_UID = MyBase.Columns("LT_UID")
            Me.columnLT_VALUE_DUR = MyBase.Columns("LT_VALUE_DUR")
            Me.columnLT_VALUE_NUM = MyBase.Columns("LT_VALUE_NUM")
            Me.columnLT_VALUE_DUR_FMT = MyBase.Columns("LT_VALUE_DUR_FMT")
            Me.columnLT_VALUE_DATE = MyBase.Columns("LT_VALUE_DATE")
            Me.columnLT_VALUE_TEXT = MyBase.Columns("LT_VALUE_TEXT")
            Me.columnLT_VALUE_PHONETIC = MyBase.Columns("LT_VALUE_PHONETIC")
            Me.columnLT_VALUE_FULL = MyBase.Columns("LT_VALUE_FULL")
            Me.columnLT_VALUE_DESC = MyBase.Columns("LT_VALUE_DESC")
            Me.columnLT_VALUE_SORT_INDEX = MyBase.Columns("LT_VALUE_SORT_INDEX")
            Me.columnLT_VALUE_LOCALIZED_COOKIE = MyBase.Columns("LT_VALUE_LOCALIZED_COOKIE")
        End Sub
        
    End Class
    
End Class
End Namespace
