Option Strict Off
Option Explicit On

Partial Public Class dsSmetaSS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Position_GetByChapterIdDataTable
        Inherits Global.System.Data.TypedTableBase(Of Position_GetByChapterIdRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaterialTransportWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterialTransportWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractSupervisionWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractSupervisionWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WorkerWorkWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkerWorkWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MachinistWorkWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMachinistWorkWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverheadsWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverheadsWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProfitWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfitWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalFixedExpenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalFixedExpense
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalBasicSalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBasicSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalMachMechExplCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMachMechExplCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalMachinistSalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMachinistSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalMaterialCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMaterialCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalEquipmentCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalEquipmentCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalMaterialReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMaterialReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalMaterialTransportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMaterialTransport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalContractSupervisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalContractSupervision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalWorkerWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWorkerWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalMachinistWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMachinistWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalOverheadsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalOverheads
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeterminantABCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeterminantABC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WorkVolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubNormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubNorm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NSmetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSmeta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KROSSPosIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKROSSPosId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastLocalSmetaPosIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastLocalSmetaPosId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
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
        Public ReadOnly Property DirectCostsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectCosts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DirectCostsWCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectCostsWCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalDirectCostsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDirectCosts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrevScodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrevScode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NextScodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextScode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Position_GetByChapterIdRow
            Get
                Return CType(Me.Rows(index),Position_GetByChapterIdRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Position_GetByChapterIdRowChanging As Position_GetByChapterIdRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Position_GetByChapterIdRowChanged As Position_GetByChapterIdRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Position_GetByChapterIdRowDeleting As Position_GetByChapterIdRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Position_GetByChapterIdRowDeleted As Position_GetByChapterIdRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPosition_GetByChapterIdRow(ByVal row As Position_GetByChapterIdRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPosition_GetByChapterIdRow( _
                    ByVal scode As String,  _
                    ByVal chapterId As Integer,  _
                    ByVal isResource As Boolean,  _
                    ByVal prevNotLinkedPosId As Integer,  _
                    ByVal prevNotLinkedPosScode As String,  _
                    ByVal SmetaId As Integer,  _
                    ByVal Line As Integer,  _
                    ByVal Number As String,  _
                    ByVal Code As String,  _
                    ByVal Measure As String,  _
                    ByVal Name As String,  _
                    ByVal FixedExpense As Decimal,  _
                    ByVal BasicSalary As Decimal,  _
                    ByVal MachMechExplCost As Decimal,  _
                    ByVal MachinistSalary As Decimal,  _
                    ByVal MaterialCost As Decimal,  _
                    ByVal EquipmentCost As Decimal,  _
                    ByVal MaterialReturn As Decimal,  _
                    ByVal MaterialTransport As Decimal,  _
                    ByVal ContractSupervision As Decimal,  _
                    ByVal WorkerWork As Decimal,  _
                    ByVal MachinistWork As Decimal,  _
                    ByVal Overheads As Decimal,  _
                    ByVal Profit As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal FixedExpenseWCorr As Decimal,  _
                    ByVal BasicSalaryWCorr As Decimal,  _
                    ByVal MachMechExplCostWCorr As Decimal,  _
                    ByVal MachinistSalaryWCorr As Decimal,  _
                    ByVal MaterialCostWCorr As Decimal,  _
                    ByVal EquipmentCostWCorr As Decimal,  _
                    ByVal MaterialReturnWCorr As Decimal,  _
                    ByVal MaterialTransportWCorr As Decimal,  _
                    ByVal ContractSupervisionWCorr As Decimal,  _
                    ByVal WorkerWorkWCorr As Decimal,  _
                    ByVal MachinistWorkWCorr As Decimal,  _
                    ByVal OverheadsWCorr As Decimal,  _
                    ByVal ProfitWCorr As Decimal,  _
                    ByVal CostWCorr As Decimal,  _
                    ByVal TotalFixedExpense As Decimal,  _
                    ByVal TotalBasicSalary As Decimal,  _
                    ByVal TotalMachMechExplCost As Decimal,  _
                    ByVal TotalMachinistSalary As Decimal,  _
                    ByVal TotalMaterialCost As Decimal,  _
                    ByVal TotalEquipmentCost As Decimal,  _
                    ByVal TotalMaterialReturn As Decimal,  _
                    ByVal TotalMaterialTransport As Decimal,  _
                    ByVal TotalContractSupervision As Decimal,  _
                    ByVal TotalWorkerWork As Decimal,  _
                    ByVal TotalMachinistWork As Decimal,  _
                    ByVal TotalOverheads As Decimal,  _
                    ByVal TotalProfit As Decimal,  _
                    ByVal TotalCost As Decimal,  _
                    ByVal DeterminantABC As Integer,  _
                    ByVal WorkVolume As Decimal,  _
                    ByVal SubNorm As Decimal,  _
                    ByVal NPos As String,  _
                    ByVal NSmeta As String,  _
                    ByVal KROSSPosId As Integer,  _
                    ByVal LastLocalSmetaPosId As Integer,  _
                    ByVal Deleted As Boolean,  _
                    ByVal TypeId As Integer,  _
                    ByVal DirectCosts As Decimal,  _
                    ByVal DirectCostsWCorr As Decimal,  _
                    ByVal TotalDirectCosts As Decimal,  _
                    ByVal PrevScode As String,  _
                    ByVal NextScode As String) As Position_GetByChapterIdRow
            Dim rowPosition_GetByChapterIdRow As Position_GetByChapterIdRow = CType(Me.NewRow,Position_GetByChapterIdRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, scode, chapterId, isResource, prevNotLinkedPosId, prevNotLinkedPosScode, SmetaId, Line, Number, Code, Measure, Name, FixedExpense, BasicSalary, MachMechExplCost, MachinistSalary, MaterialCost, EquipmentCost, MaterialReturn, MaterialTransport, ContractSupervision, WorkerWork, MachinistWork, Overheads, Profit, Cost, FixedExpenseWCorr, BasicSalaryWCorr, MachMechExplCostWCorr, MachinistSalaryWCorr, MaterialCostWCorr, EquipmentCostWCorr, MaterialReturnWCorr, MaterialTransportWCorr, ContractSupervisionWCorr, WorkerWorkWCorr, MachinistWorkWCorr, OverheadsWCorr, ProfitWCorr, CostWCorr, TotalFixedExpense, TotalBasicSalary, TotalMachMechExplCost, TotalMachinistSalary, TotalMaterialCost, TotalEquipmentCost, TotalMaterialReturn, TotalMaterialTransport, TotalContractSupervision, TotalWorkerWork, TotalMachinistWork, TotalOverheads, TotalProfit, TotalCost, DeterminantABC, WorkVolume, SubNorm, NPos, NSmeta, KROSSPosId, LastLocalSmetaPosId, Deleted, TypeId, DirectCosts, DirectCostsWCorr, TotalDirectCosts, PrevScode, NextScode}
            rowPosition_GetByChapterIdRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPosition_GetByChapterIdRow)
            Return rowPosition_GetByChapterIdRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Position_GetByChapterIdDataTable = CType(MyBase.Clone,Position_GetByChapterIdDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Position_GetByChapterIdDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnscode = MyBase.Columns("scode")
            Me.columnchapterId = MyBase.Columns("chapterId")
            Me.columnisResource = MyBase.Columns("isResource")
            Me.columnprevNotLinkedPosId = MyBase.Columns("prevNotLinkedPosId")
            Me.columnprevNotLinkedPosScode = MyBase.Columns("prevNotLinkedPosScode")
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
            Me.columnEquipmentCost = MyBase.Columns("EquipmentCost")
            Me.columnMaterialReturn = MyBase.Columns("MaterialReturn")
            Me.columnMaterialTransport = MyBase.Columns("MaterialTransport")
            Me.columnContractSupervision = MyBase.Columns("ContractSupervision")
            Me.columnWorkerWork = MyBase.Columns("WorkerWork")
            Me.columnMachinistWork = MyBase.Columns("MachinistWork")
            Me.columnOverheads = MyBase.Columns("Overheads")
            Me.columnProfit = MyBase.Columns("Profit")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnFixedExpenseWCorr = MyBase.Columns("FixedExpenseWCorr")
            Me.columnBasicSalaryWCorr = MyBase.Columns("BasicSalaryWCorr")
            Me.columnMachMechExplCostWCorr = MyBase.Columns("MachMechExplCostWCorr")
            Me.columnMachinistSalaryWCorr = MyBase.Columns("MachinistSalaryWCorr")
            Me.columnMaterialCostWCorr = MyBase.Columns("MaterialCostWCorr")
            Me.columnEquipmentCostWCorr = MyBase.Columns("EquipmentCostWCorr")
            Me.columnMaterialReturnWCorr = MyBase.Columns("MaterialReturnWCorr")
            Me.columnMaterialTransportWCorr = MyBase.Columns("MaterialTransportWCorr")
            Me.columnContractSupervisionWCorr = MyBase.Columns("ContractSupervisionWCorr")
            Me.columnWorkerWorkWCorr = MyBase.Columns("WorkerWorkWCorr")
            Me.columnMachinistWorkWCorr = MyBase.Columns("MachinistWorkWCorr")
            Me.columnOverheadsWCorr = MyBase.Columns("OverheadsWCorr")
            Me.columnProfitWCorr = MyBase.Columns("ProfitWCorr")
            Me.columnCostWCorr = MyBase.Columns("CostWCorr")
            Me.columnTotalFixedExpense = MyBase.Columns("TotalFixedExpense")
            Me.columnTotalBasicSalary = MyBase.Columns("TotalBasicSalary")
            Me.columnTotalMachMechExplCost = MyBase.Columns("TotalMachMechExplCost")
            Me.columnTotalMachinistSalary = MyBase.Columns("TotalMachinistSalary")
            Me.columnTotalMaterialCost = MyBase.Columns("TotalMaterialCost")
            Me.columnTotalEquipmentCost = MyBase.Columns("TotalEquipmentCost")
            Me.columnTotalMaterialReturn = MyBase.Columns("TotalMaterialReturn")
            Me.columnTotalMaterialTransport = MyBase.Columns("TotalMaterialTransport")
            Me.columnTotalContractSupervision = MyBase.Columns("TotalContractSupervision")
            Me.columnTotalWorkerWork = MyBase.Columns("TotalWorkerWork")
            Me.columnTotalMachinistWork = MyBase.Columns("TotalMachinistWork")
            Me.columnTotalOverheads = MyBase.Columns("TotalOverheads")
            Me.columnTotalProfit = MyBase.Columns("TotalProfit")
            Me.columnTotalCost = MyBase.Columns("TotalCost")
            Me.columnDeterminantABC = MyBase.Columns("DeterminantABC")
            Me.columnWorkVolume = MyBase.Columns("WorkVolume")
            Me.columnSubNorm = MyBase.Columns("SubNorm")
            Me.columnNPos = MyBase.Columns("NPos")
            Me.columnNSmeta = MyBase.Columns("NSmeta")
            Me.columnKROSSPosId = MyBase.Columns("KROSSPosId")
            Me.columnLastLocalSmetaPosId = MyBase.Columns("LastLocalSmetaPosId")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnTypeId = MyBase.Columns("TypeId")
            Me.columnDirectCosts = MyBase.Columns("DirectCosts")
            Me.columnDirectCostsWCorr = MyBase.Columns("DirectCostsWCorr")
            Me.columnTotalDirectCosts = MyBase.Columns("TotalDirectCosts")
            Me.columnPrevScode = MyBase.Columns("PrevScode")
            Me.columnNextScode = MyBase.Columns("NextScode")
        End Sub
        
    End Class
    
End Class
