Option Strict Off
Option Explicit On

Namespace ResourceWS
Partial Public Class ResourceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ResourceCustomFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property FLAG_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MD_PROP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_PROP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEXT_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIELD_TYPE_ENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_TYPE_ENUM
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResourceCustomFieldsRow
            Get
                Return CType(Me.Rows(index),ResourceCustomFieldsRow)
            End Get
        End Property
        
        Public Event ResourceCustomFieldsRowChanging As ResourceCustomFieldsRowChangeEventHandler
        
        Public Event ResourceCustomFieldsRowChanged As ResourceCustomFieldsRowChangeEventHandler
        
        Public Event ResourceCustomFieldsRowDeleting As ResourceCustomFieldsRowChangeEventHandler
        
        Public Event ResourceCustomFieldsRowDeleted As ResourceCustomFieldsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResourceCustomFieldsRow(ByVal row As ResourceCustomFieldsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResourceCustomFieldsRow(ByVal CUSTOM_FIELD_UID As System.Guid, ByVal parentResourcesRowByResourcesResourceCustomFields As ResourcesRow, ByVal MD_PROP_UID As System.Guid, ByVal FLAG_VALUE As Boolean, ByVal MD_PROP_ID As Integer, ByVal MD_PROP_NAME As String, ByVal TEXT_VALUE As String, ByVal FIELD_TYPE_ENUM As Byte, ByVal DATE_VALUE As Date, ByVal CODE_VALUE As System.Guid, ByVal DUR_VALUE As Integer, ByVal NUM_VALUE As Decimal, ByVal DUR_FMT As Byte) As ResourceCustomFieldsRow
            Dim rowResourceCustomFieldsRow As ResourceCustomFieldsRow = CType(Me.NewRow,ResourceCustomFieldsRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOM_FIELD_UID, Nothing, MD_PROP_UID, FLAG_VALUE, MD_PROP_ID, MD_PROP_NAME, TEXT_VALUE, FIELD_TYPE_ENUM, DATE_VALUE, CODE_VALUE, DUR_VALUE, NUM_VALUE, DUR_FMT}
            If (Not (parentResourcesRowByResourcesResourceCustomFields) Is Nothing) Then
                columnValuesArray(1) = parentResourcesRowByResourcesResourceCustomFields(0)
            End If
            rowResourceCustomFieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResourceCustomFieldsRow)
            Return rowResourceCustomFieldsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCUSTOM_FIELD_UID(ByVal CUSTOM_FIELD_UID As System.Guid) As ResourceCustomFieldsRow
            Return CType(Me.Rows.Find(New Object() {CUSTOM_FIELD_UID}),ResourceCustomFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResourceCustomFieldsDataTable = CType(MyBase.Clone,ResourceCustomFieldsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResourceCustomFieldsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOM_FIELD_UID = MyBase.Columns("CUSTOM_FIELD_UID")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnMD_PROP_UID = MyBase.Columns("MD_PROP_UID")
            Me.columnFLAG_VALUE = MyBase.Columns("FLAG_VALUE")
            Me.columnMD_PROP_ID = MyBase.Columns("MD_PROP_ID")
            Me.columnMD_PROP_NAME = MyBase.Columns("MD_PROP_NAME")
            Me.columnTEXT_VALUE = MyBase.Columns("TEXT_VALUE")
            Me.columnFIELD_TYPE_ENUM = MyBase.Columns("FIELD_TYPE_ENUM")
            Me.columnDATE_VALUE = MyBase.Columns("DATE_VALUE")
            Me.columnCODE_VALUE = MyBase.Columns("CODE_VALUE")
            Me.columnDUR_VALUE = MyBase.Columns("DUR_VALUE")
            Me.columnNUM_VALUE = MyBase.Columns("NUM_VALUE")
            Me.columnDUR_FMT = MyBase.Columns("DUR_FMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOM_FIELD_UID = New Global.System.Data.DataColumn("CUSTOM_FIELD_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_FIELD_UID)
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnMD_PROP_UID = New Global.System.Data.DataColumn("MD_PROP_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_UID)
            Me.columnFLAG_VALUE = New Global.System.Data.DataColumn("FLAG_VALUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAG_VALUE)
            Me.columnMD_PROP_ID = New Global.System.Data.DataColumn("MD_PROP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_ID)
            Me.columnMD_PROP_NAME = New Global.System.Data.DataColumn("MD_PROP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_PROP_NAME)
            Me.columnTEXT_VALUE = New Global.System.Data.DataColumn("TEXT_VALUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT_VALUE)
            Me.columnFIELD_TYPE_ENUM = New Global.System.Data.DataColumn("FIELD_TYPE_ENUM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIELD_TYPE_ENUM)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ResourceDataSetKey3", New Global.System.Data.DataColumn() {Me.columnCUSTOM_FIELD_UID}, true))
            Me.columnCUSTOM_FIELD_UID.AllowDBNull = false
            Me.columnCUSTOM_FIELD_UID.Unique = true
            Me.columnRES_UID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResourceCustomFieldsRow() As ResourceCustomFieldsRow
            Return CType(Me.NewRow,ResourceCustomFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResourceCustomFieldsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResourceCustomFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ResourceCustomFieldsRowChanged(Me, New ResourceCustomFieldsRowChangeEvent(CType(e.Row,ResourceCustomFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ResourceCustomFieldsRowChanging(Me, New ResourceCustomFieldsRowChangeEvent(CType(e.Row,ResourceCustomFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ResourceCustomFieldsRowDeleted(Me, New ResourceCustomFieldsRowChangeEvent(CType(e.Row,ResourceCustomFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ResourceCustomFieldsRowDeleting(Me, New ResourceCustomFieldsRowChangeEvent(CType(e.Row,ResourceCustomFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResourceCustomFieldsRow(ByVal row As ResourceCustomFieldsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ResourceDataSet = New ResourceDataSet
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
            attribute2.FixedValue = "ResourceCustomFieldsDataTable"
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
    Partial Public Class CalendarExceptionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnStart As Global.System.Data.DataColumn
        
        Private columnFinish As Global.System.Data.DataColumn
        
        Private columnShift1Start As Global.System.Data.DataColumn
        
        Private columnShift1Finish As Global.System.Data.DataColumn
        
        Private columnShift2Start As Global.System.Data.DataColumn
        
        Private columnShift2Finish As Global.System.Data.DataColumn
        
        Private columnShift3Start As Global.System.Data.DataColumn
        
        Private columnShift3Finish As Global.System.Data.DataColumn
        
        Private columnShift4Start As Global.System.Data.DataColumn
        
        Private columnShift4Finish As Global.System.Data.DataColumn
        
        Private columnShift5Start As Global.System.Data.DataColumn
        
        Private columnShift5Finish As Global.System.Data.DataColumn
        
        Private columnRecurrenceType As Global.System.Data.DataColumn
        
        Private columnRecurrenceFrequency As Global.System.Data.DataColumn
        
        Private columnRecurrenceDays As Global.System.Data.DataColumn
        
        Private columnRecurrenceMonthDay As Global.System.Data.DataColumn
        
        Private columnRecurrenceMonth As Global.System.Data.DataColumn
        
        Private columnRecurrencePosition As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CalendarExceptions"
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
        Public ReadOnly Property RES_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift1StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift1Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift1FinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift1Finish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift2StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift2Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift2FinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift2Finish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift3StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift3Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift3FinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift3Finish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift4StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift4Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift4FinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift4Finish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift5StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift5Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shift5FinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift5Finish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecurrenceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurrenceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecurrenceFrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurrenceFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecurrenceDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurrenceDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecurrenceMonthDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurrenceMonthDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecurrenceMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurrenceMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecurrencePositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurrencePosition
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CalendarExceptionsRow
            Get
                Return CType(Me.Rows(index),CalendarExceptionsRow)
            End Get
        End Property
        
        Public Event CalendarExceptionsRowChanging As CalendarExceptionsRowChangeEventHandler
        
        Public Event CalendarExceptionsRowChanged As CalendarExceptionsRowChangeEventHandler
        
        Public Event CalendarExceptionsRowDeleting As CalendarExceptionsRowChangeEventHandler
        
        Public Event CalendarExceptionsRowDeleted As CalendarExceptionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCalendarExceptionsRow(ByVal row As CalendarExceptionsRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
