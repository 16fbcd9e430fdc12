Option Strict Off
Option Explicit On

Namespace ResourceWS
Partial Public Class ResourceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalendarExceptionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCalendarExceptionsRow(ByVal parentResourcesRowByResourcesCalendarExceptions As ResourcesRow, ByVal Name As String, ByVal Start As Date, ByVal Finish As Date, ByVal Shift1Start As Integer, ByVal Shift1Finish As Integer, ByVal Shift2Start As Integer, ByVal Shift2Finish As Integer, ByVal Shift3Start As Integer, ByVal Shift3Finish As Integer, ByVal Shift4Start As Integer, ByVal Shift4Finish As Integer, ByVal Shift5Start As Integer, ByVal Shift5Finish As Integer, ByVal RecurrenceType As Integer, ByVal RecurrenceFrequency As Integer, ByVal RecurrenceDays As Integer, ByVal RecurrenceMonthDay As Integer, ByVal RecurrenceMonth As Integer, ByVal RecurrencePosition As Integer) As CalendarExceptionsRow
            Dim rowCalendarExceptionsRow As CalendarExceptionsRow = CType(Me.NewRow,CalendarExceptionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Start, Finish, Shift1Start, Shift1Finish, Shift2Start, Shift2Finish, Shift3Start, Shift3Finish, Shift4Start, Shift4Finish, Shift5Start, Shift5Finish, RecurrenceType, RecurrenceFrequency, RecurrenceDays, RecurrenceMonthDay, RecurrenceMonth, RecurrencePosition}
            If (Not (parentResourcesRowByResourcesCalendarExceptions) Is Nothing) Then
                columnValuesArray(0) = parentResourcesRowByResourcesCalendarExceptions(0)
            End If
            rowCalendarExceptionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCalendarExceptionsRow)
            Return rowCalendarExceptionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CalendarExceptionsDataTable = CType(MyBase.Clone,CalendarExceptionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CalendarExceptionsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnStart = MyBase.Columns("Start")
            Me.columnFinish = MyBase.Columns("Finish")
            Me.columnShift1Start = MyBase.Columns("Shift1Start")
            Me.columnShift1Finish = MyBase.Columns("Shift1Finish")
            Me.columnShift2Start = MyBase.Columns("Shift2Start")
            Me.columnShift2Finish = MyBase.Columns("Shift2Finish")
            Me.columnShift3Start = MyBase.Columns("Shift3Start")
            Me.columnShift3Finish = MyBase.Columns("Shift3Finish")
            Me.columnShift4Start = MyBase.Columns("Shift4Start")
            Me.columnShift4Finish = MyBase.Columns("Shift4Finish")
            Me.columnShift5Start = MyBase.Columns("Shift5Start")
            Me.columnShift5Finish = MyBase.Columns("Shift5Finish")
            Me.columnRecurrenceType = MyBase.Columns("RecurrenceType")
            Me.columnRecurrenceFrequency = MyBase.Columns("RecurrenceFrequency")
            Me.columnRecurrenceDays = MyBase.Columns("RecurrenceDays")
            Me.columnRecurrenceMonthDay = MyBase.Columns("RecurrenceMonthDay")
            Me.columnRecurrenceMonth = MyBase.Columns("RecurrenceMonth")
            Me.columnRecurrencePosition = MyBase.Columns("RecurrencePosition")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnStart = New Global.System.Data.DataColumn("Start", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart)
            Me.columnFinish = New Global.System.Data.DataColumn("Finish", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinish)
            Me.columnShift1Start = New Global.System.Data.DataColumn("Shift1Start", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift1Start)
            Me.columnShift1Finish = New Global.System.Data.DataColumn("Shift1Finish", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift1Finish)
            Me.columnShift2Start = New Global.System.Data.DataColumn("Shift2Start", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift2Start)
            Me.columnShift2Finish = New Global.System.Data.DataColumn("Shift2Finish", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift2Finish)
            Me.columnShift3Start = New Global.System.Data.DataColumn("Shift3Start", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift3Start)
            Me.columnShift3Finish = New Global.System.Data.DataColumn("Shift3Finish", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift3Finish)
            Me.columnShift4Start = New Global.System.Data.DataColumn("Shift4Start", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift4Start)
            Me.columnShift4Finish = New Global.System.Data.DataColumn("Shift4Finish", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift4Finish)
            Me.columnShift5Start = New Global.System.Data.DataColumn("Shift5Start", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift5Start)
            Me.columnShift5Finish = New Global.System.Data.DataColumn("Shift5Finish", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift5Finish)
            Me.columnRecurrenceType = New Global.System.Data.DataColumn("RecurrenceType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurrenceType)
            Me.columnRecurrenceFrequency = New Global.System.Data.DataColumn("RecurrenceFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurrenceFrequency)
            Me.columnRecurrenceDays = New Global.System.Data.DataColumn("RecurrenceDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurrenceDays)
            Me.columnRecurrenceMonthDay = New Global.System.Data.DataColumn("RecurrenceMonthDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurrenceMonthDay)
            Me.columnRecurrenceMonth = New Global.System.Data.DataColumn("RecurrenceMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurrenceMonth)
            Me.columnRecurrencePosition = New Global.System.Data.DataColumn("RecurrencePosition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurrencePosition)
            Me.columnRES_UID.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnStart.AllowDBNull = false
            Me.columnFinish.AllowDBNull = false
            Me.columnRecurrenceType.AllowDBNull = false
            Me.columnRecurrenceFrequency.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCalendarExceptionsRow() As CalendarExceptionsRow
            Return CType(Me.NewRow,CalendarExceptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CalendarExceptionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CalendarExceptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CalendarExceptionsRowChangedEvent) Is Nothing) Then
                RaiseEvent CalendarExceptionsRowChanged(Me, New CalendarExceptionsRowChangeEvent(CType(e.Row,CalendarExceptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CalendarExceptionsRowChangingEvent) Is Nothing) Then
                RaiseEvent CalendarExceptionsRowChanging(Me, New CalendarExceptionsRowChangeEvent(CType(e.Row,CalendarExceptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CalendarExceptionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CalendarExceptionsRowDeleted(Me, New CalendarExceptionsRowChangeEvent(CType(e.Row,CalendarExceptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CalendarExceptionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CalendarExceptionsRowDeleting(Me, New CalendarExceptionsRowChangeEvent(CType(e.Row,CalendarExceptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCalendarExceptionsRow(ByVal row As CalendarExceptionsRow)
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
            attribute2.FixedValue = "CalendarExceptionsDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ResourceRatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnRES_RATE_TABLE As Global.System.Data.DataColumn
        
        Private columnRES_RATE_EFFECTIVE_DATE As Global.System.Data.DataColumn
        
        Private columnRES_STD_RATE As Global.System.Data.DataColumn
        
        Private columnRES_OVT_RATE As Global.System.Data.DataColumn
        
        Private columnRES_COST_PER_USE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ResourceRates"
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
        Public ReadOnly Property RES_RATE_TABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_RATE_TABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_RATE_EFFECTIVE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_RATE_EFFECTIVE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_STD_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_STD_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_OVT_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OVT_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_COST_PER_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_PER_USE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResourceRatesRow
            Get
                Return CType(Me.Rows(index),ResourceRatesRow)
            End Get
        End Property
        
        Public Event ResourceRatesRowChanging As ResourceRatesRowChangeEventHandler
        
        Public Event ResourceRatesRowChanged As ResourceRatesRowChangeEventHandler
        
        Public Event ResourceRatesRowDeleting As ResourceRatesRowChangeEventHandler
        
        Public Event ResourceRatesRowDeleted As ResourceRatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResourceRatesRow(ByVal row As ResourceRatesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResourceRatesRow(ByVal parentResourcesRowByResourcesResourceRates As ResourcesRow, ByVal RES_RATE_TABLE As Integer, ByVal RES_RATE_EFFECTIVE_DATE As Date, ByVal RES_STD_RATE As Double, ByVal RES_OVT_RATE As Double, ByVal RES_COST_PER_USE As Double) As ResourceRatesRow
            Dim rowResourceRatesRow As ResourceRatesRow = CType(Me.NewRow,ResourceRatesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RES_RATE_TABLE, RES_RATE_EFFECTIVE_DATE, RES_STD_RATE, RES_OVT_RATE, RES_COST_PER_USE}
            If (Not (parentResourcesRowByResourcesResourceRates) Is Nothing) Then
                columnValuesArray(0) = parentResourcesRowByResourcesResourceRates(0)
            End If
            rowResourceRatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResourceRatesRow)
            Return rowResourceRatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResourceRatesDataTable = CType(MyBase.Clone,ResourceRatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResourceRatesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnRES_RATE_TABLE = MyBase.Columns("RES_RATE_TABLE")
            Me.columnRES_RATE_EFFECTIVE_DATE = MyBase.Columns("RES_RATE_EFFECTIVE_DATE")
            Me.columnRES_STD_RATE = MyBase.Columns("RES_STD_RATE")
            Me.columnRES_OVT_RATE = MyBase.Columns("RES_OVT_RATE")
            Me.columnRES_COST_PER_USE = MyBase.Columns("RES_COST_PER_USE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnRES_RATE_TABLE = New Global.System.Data.DataColumn("RES_RATE_TABLE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_RATE_TABLE)
            Me.columnRES_RATE_EFFECTIVE_DATE = New Global.System.Data.DataColumn("RES_RATE_EFFECTIVE_DATE", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_RATE_EFFECTIVE_DATE)
            Me.columnRES_STD_RATE = New Global.System.Data.DataColumn("RES_STD_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_STD_RATE)
            Me.columnRES_OVT_RATE = New Global.System.Data.DataColumn("RES_OVT_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_OVT_RATE)
            Me.columnRES_COST_PER_USE = New Global.System.Data.DataColumn("RES_COST_PER_USE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_COST_PER_USE)
            Me.columnRES_UID.AllowDBNull = false
            Me.columnRES_RATE_TABLE.AllowDBNull = false
            Me.columnRES_RATE_TABLE.DefaultValue = CType(0,Integer)
            Me.columnRES_STD_RATE.DefaultValue = CType(0,Double)
            Me.columnRES_OVT_RATE.DefaultValue = CType(0,Double)
            Me.columnRES_COST_PER_USE.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResourceRatesRow() As ResourceRatesRow
            Return CType(Me.NewRow,ResourceRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResourceRatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResourceRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ResourceRatesRowChangedEvent) Is Nothing) Then
                RaiseEvent ResourceRatesRowChanged(Me, New ResourceRatesRowChangeEvent(CType(e.Row,ResourceRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ResourceRatesRowChangingEvent) Is Nothing) Then
                RaiseEvent ResourceRatesRowChanging(Me, New ResourceRatesRowChangeEvent(CType(e.Row,ResourceRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ResourceRatesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ResourceRatesRowDeleted(Me, New ResourceRatesRowChangeEvent(CType(e.Row,ResourceRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ResourceRatesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ResourceRatesRowDeleting(Me, New ResourceRatesRowChangeEvent(CType(e.Row,ResourceRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResourceRatesRow(ByVal row As ResourceRatesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
