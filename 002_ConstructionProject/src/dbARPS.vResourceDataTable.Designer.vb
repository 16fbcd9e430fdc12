Option Strict Off
Option Explicit On

Partial Public Class dbARPS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of vPositionRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vPositionRowDeleting As vPositionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vPositionRowDeleted As vPositionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddvPositionRow(ByVal row As vPositionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddvPositionRow(ByVal SmetaId As Integer, ByVal Line As Integer, ByVal Number As String, ByVal Code As String, ByVal Measure As String, ByVal Name As String, ByVal FixedExpense As Single, ByVal BasicSalary As Single, ByVal MachMechExplCost As Single, ByVal MachinistSalary As Single, ByVal MaterialCost As Single, ByVal MaterialReturn As Single, ByVal MaterialTransport As Single, ByVal ContractSupervision As Single, ByVal WorkerWork As Single, ByVal MachinistWork As Single, ByVal FixedExpenseWCorr As Single, ByVal BasicSalaryWCorr As Single, ByVal MachMechExplCostWCorr As Single, ByVal MachinistSalaryWCorr As Single, ByVal MaterialCostWCorr As Single, ByVal MaterialReturnWCorr As Single, ByVal MaterialTransportWCorr As Single, ByVal ContractSupervisionWCorr As Single, ByVal WorkerWorkWCorr As Single, ByVal MachinistWorkWCorr As Single, ByVal DeterminantABC As Integer, ByVal WorkVolume As Single, ByVal SubNorm As Single, ByVal NPos As String, ByVal NSmeta As String) As vPositionRow
            Dim rowvPositionRow As vPositionRow = CType(Me.NewRow,vPositionRow)
            Dim columnValuesArray() As Object = New Object() {SmetaId, Line, Number, Code, Measure, Name, FixedExpense, BasicSalary, MachMechExplCost, MachinistSalary, MaterialCost, MaterialReturn, MaterialTransport, ContractSupervision, WorkerWork, MachinistWork, FixedExpenseWCorr, BasicSalaryWCorr, MachMechExplCostWCorr, MachinistSalaryWCorr, MaterialCostWCorr, MaterialReturnWCorr, MaterialTransportWCorr, ContractSupervisionWCorr, WorkerWorkWCorr, MachinistWorkWCorr, DeterminantABC, WorkVolume, SubNorm, NPos, NSmeta}
            rowvPositionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvPositionRow)
            Return rowvPositionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vPositionDataTable = CType(MyBase.Clone,vPositionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vPositionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSmetaId = MyBase.Columns("SmetaId")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnMeasure = MyBase.Columns("Measure")
            Me.columnName = MyBase.Columns("Name")
            Me.columnFixedExpense = MyBase.Columns("FixedExpense")
            Me.columnBasicSalary = MyBase.Columns("BasicSalary")
            Me.columnMachMechExplCost = MyBase.Columns("MachMechExplCost")
            Me.columnMachinistSalary = MyBase.Columns("MachinistSalary")
            Me.columnMaterialCost = MyBase.Columns("MaterialCost")
            Me.columnMaterialReturn = MyBase.Columns("MaterialReturn")
            Me.columnMaterialTransport = MyBase.Columns("MaterialTransport")
            Me.columnContractSupervision = MyBase.Columns("ContractSupervision")
            Me.columnWorkerWork = MyBase.Columns("WorkerWork")
            Me.columnMachinistWork = MyBase.Columns("MachinistWork")
            Me.columnFixedExpenseWCorr = MyBase.Columns("FixedExpenseWCorr")
            Me.columnBasicSalaryWCorr = MyBase.Columns("BasicSalaryWCorr")
            Me.columnMachMechExplCostWCorr = MyBase.Columns("MachMechExplCostWCorr")
            Me.columnMachinistSalaryWCorr = MyBase.Columns("MachinistSalaryWCorr")
            Me.columnMaterialCostWCorr = MyBase.Columns("MaterialCostWCorr")
            Me.columnMaterialReturnWCorr = MyBase.Columns("MaterialReturnWCorr")
            Me.columnMaterialTransportWCorr = MyBase.Columns("MaterialTransportWCorr")
            Me.columnContractSupervisionWCorr = MyBase.Columns("ContractSupervisionWCorr")
            Me.columnWorkerWorkWCorr = MyBase.Columns("WorkerWorkWCorr")
            Me.columnMachinistWorkWCorr = MyBase.Columns("MachinistWorkWCorr")
            Me.columnDeterminantABC = MyBase.Columns("DeterminantABC")
            Me.columnWorkVolume = MyBase.Columns("WorkVolume")
            Me.columnSubNorm = MyBase.Columns("SubNorm")
            Me.columnNPos = MyBase.Columns("NPos")
            Me.columnNSmeta = MyBase.Columns("NSmeta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSmetaId = New Global.System.Data.DataColumn("SmetaId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmetaId)
            Me.columnLine = New Global.System.Data.DataColumn("Line", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnMeasure = New Global.System.Data.DataColumn("Measure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasure)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnFixedExpense = New Global.System.Data.DataColumn("FixedExpense", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedExpense)
            Me.columnBasicSalary = New Global.System.Data.DataColumn("BasicSalary", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasicSalary)
            Me.columnMachMechExplCost = New Global.System.Data.DataColumn("MachMechExplCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachMechExplCost)
            Me.columnMachinistSalary = New Global.System.Data.DataColumn("MachinistSalary", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachinistSalary)
            Me.columnMaterialCost = New Global.System.Data.DataColumn("MaterialCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialCost)
            Me.columnMaterialReturn = New Global.System.Data.DataColumn("MaterialReturn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialReturn)
            Me.columnMaterialTransport = New Global.System.Data.DataColumn("MaterialTransport", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialTransport)
            Me.columnContractSupervision = New Global.System.Data.DataColumn("ContractSupervision", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractSupervision)
            Me.columnWorkerWork = New Global.System.Data.DataColumn("WorkerWork", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkerWork)
            Me.columnMachinistWork = New Global.System.Data.DataColumn("MachinistWork", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachinistWork)
            Me.columnFixedExpenseWCorr = New Global.System.Data.DataColumn("FixedExpenseWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedExpenseWCorr)
            Me.columnBasicSalaryWCorr = New Global.System.Data.DataColumn("BasicSalaryWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasicSalaryWCorr)
            Me.columnMachMechExplCostWCorr = New Global.System.Data.DataColumn("MachMechExplCostWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachMechExplCostWCorr)
            Me.columnMachinistSalaryWCorr = New Global.System.Data.DataColumn("MachinistSalaryWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachinistSalaryWCorr)
            Me.columnMaterialCostWCorr = New Global.System.Data.DataColumn("MaterialCostWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialCostWCorr)
            Me.columnMaterialReturnWCorr = New Global.System.Data.DataColumn("MaterialReturnWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialReturnWCorr)
            Me.columnMaterialTransportWCorr = New Global.System.Data.DataColumn("MaterialTransportWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialTransportWCorr)
            Me.columnContractSupervisionWCorr = New Global.System.Data.DataColumn("ContractSupervisionWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractSupervisionWCorr)
            Me.columnWorkerWorkWCorr = New Global.System.Data.DataColumn("WorkerWorkWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkerWorkWCorr)
            Me.columnMachinistWorkWCorr = New Global.System.Data.DataColumn("MachinistWorkWCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachinistWorkWCorr)
            Me.columnDeterminantABC = New Global.System.Data.DataColumn("DeterminantABC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeterminantABC)
            Me.columnWorkVolume = New Global.System.Data.DataColumn("WorkVolume", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkVolume)
            Me.columnSubNorm = New Global.System.Data.DataColumn("SubNorm", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubNorm)
            Me.columnNPos = New Global.System.Data.DataColumn("NPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPos)
            Me.columnNSmeta = New Global.System.Data.DataColumn("NSmeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSmeta)
            Me.columnNumber.MaxLength = 128
            Me.columnCode.MaxLength = 128
            Me.columnMeasure.MaxLength = 128
            Me.columnName.MaxLength = 256
            Me.columnNPos.MaxLength = 128
            Me.columnNSmeta.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewvPositionRow() As vPositionRow
            Return CType(Me.NewRow,vPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vPositionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vPositionRowChanged(Me, New vPositionRowChangeEvent(CType(e.Row,vPositionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vPositionRowChanging(Me, New vPositionRowChangeEvent(CType(e.Row,vPositionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vPositionRowDeleted(Me, New vPositionRowChangeEvent(CType(e.Row,vPositionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vPositionRowDeleting(Me, New vPositionRowChangeEvent(CType(e.Row,vPositionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovevPositionRow(ByVal row As vPositionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbARPS = New dbARPS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vPositionDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vResourceDataTable
        Inherits Global.System.Data.TypedTableBase(Of vResourceRow)
        
        Private columnSmetaId As Global.System.Data.DataColumn
        
        Private columnLine As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnMeasure As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnTypeId As Global.System.Data.DataColumn
        
        Private columnRatePerVolume As Global.System.Data.DataColumn
        
        Private columnNormPrice As Global.System.Data.DataColumn
        
        Private columnFactPrice As Global.System.Data.DataColumn
        
        Private columnRegionalPrice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vResource"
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
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasure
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatePerVolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatePerVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NormPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FactPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegionalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegionalPrice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vResourceRow
            Get
                Return CType(Me.Rows(index),vResourceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vResourceRowChanging As vResourceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vResourceRowChanged As vResourceRowChangeEventHandler
        
    End Class
    
End Class
