Option Strict Off
Option Explicit On

Partial Public Class dsSmetaSS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Position_GetByChapterIdRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedExpense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.FixedExpenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'FixedExpense' в таблице 'Position_GetByChapterId' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.FixedExpenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BasicSalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.BasicSalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'BasicSalary' в таблице 'Position_GetByChapterId' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.BasicSalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MachMechExplCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MachMechExplCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MachMechExplCost' в таблице 'Position_GetByChapterId' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MachMechExplCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MachinistSalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MachinistSalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MachinistSalary' в таблице 'Position_GetByChapterId' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MachinistSalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaterialCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MaterialCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MaterialCost' в таблице 'Position_GetByChapterId' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MaterialCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.EquipmentCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'EquipmentCost' в таблице 'Position_GetByChapterId' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.EquipmentCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaterialReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MaterialReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MaterialReturn' в таблице 'Position_GetByChapterId' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MaterialReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaterialTransport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MaterialTransportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MaterialTransport' в таблице 'Position_GetByChapterId' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MaterialTransportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractSupervision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.ContractSupervisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ContractSupervision' в таблице 'Position_GetByChapterId' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.ContractSupervisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WorkerWork() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.WorkerWorkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'WorkerWork' в таблице 'Position_GetByChapterId' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.WorkerWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MachinistWork() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MachinistWorkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MachinistWork' в таблице 'Position_GetByChapterId' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MachinistWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Overheads() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.OverheadsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Overheads' в таблице 'Position_GetByChapterId' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.OverheadsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Profit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.ProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Profit' в таблице 'Position_GetByChapterId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.ProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Cost' в таблице 'Position_GetByChapterId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedExpenseWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.FixedExpenseWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'FixedExpenseWCorr' в таблице 'Position_GetByChapterId' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.FixedExpenseWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BasicSalaryWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.BasicSalaryWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'BasicSalaryWCorr' в таблице 'Position_GetByChapterId' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.BasicSalaryWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MachMechExplCostWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MachMechExplCostWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MachMechExplCostWCorr' в таблице 'Position_GetByChapterId' "& _ 
                            "равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MachMechExplCostWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MachinistSalaryWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MachinistSalaryWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MachinistSalaryWCorr' в таблице 'Position_GetByChapterId' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MachinistSalaryWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaterialCostWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MaterialCostWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MaterialCostWCorr' в таблице 'Position_GetByChapterId' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MaterialCostWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCostWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.EquipmentCostWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'EquipmentCostWCorr' в таблице 'Position_GetByChapterId' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.EquipmentCostWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaterialReturnWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MaterialReturnWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MaterialReturnWCorr' в таблице 'Position_GetByChapterId' ра"& _ 
                            "вно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MaterialReturnWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaterialTransportWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MaterialTransportWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MaterialTransportWCorr' в таблице 'Position_GetByChapterId'"& _ 
                            " равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MaterialTransportWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractSupervisionWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.ContractSupervisionWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ContractSupervisionWCorr' в таблице 'Position_GetByChapterId"& _ 
                            "' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.ContractSupervisionWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WorkerWorkWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.WorkerWorkWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'WorkerWorkWCorr' в таблице 'Position_GetByChapterId' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.WorkerWorkWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MachinistWorkWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.MachinistWorkWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MachinistWorkWCorr' в таблице 'Position_GetByChapterId' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.MachinistWorkWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverheadsWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.OverheadsWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'OverheadsWCorr' в таблице 'Position_GetByChapterId' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.OverheadsWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProfitWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.ProfitWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ProfitWCorr' в таблице 'Position_GetByChapterId' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.ProfitWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostWCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.CostWCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'CostWCorr' в таблице 'Position_GetByChapterId' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.CostWCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalFixedExpense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.TotalFixedExpenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TotalFixedExpense' в таблице 'Position_GetByChapterId' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.TotalFixedExpenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalBasicSalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.TotalBasicSalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TotalBasicSalary' в таблице 'Position_GetByChapterId' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.TotalBasicSalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalMachMechExplCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.TotalMachMechExplCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TotalMachMechExplCost' в таблице 'Position_GetByChapterId' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.TotalMachMechExplCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalMachinistSalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.TotalMachinistSalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TotalMachinistSalary' в таблице 'Position_GetByChapterId' ра"& _ 
                            "вно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.TotalMachinistSalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalMaterialCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.TotalMaterialCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TotalMaterialCost' в таблице 'Position_GetByChapterId' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.TotalMaterialCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalEquipmentCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosition_GetByChapterId.TotalEquipmentCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TotalEquipmentCost' в таблице 'Position_GetByChapterId' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosition_GetByChapterId.TotalEquipmentCostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
