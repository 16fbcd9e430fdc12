Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_TIMEPHASED_DATADataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_TIMEPHASED_DATARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_BASE6_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE6_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_BASE7_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE7_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_BASE8_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE8_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_BASE9_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE9_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_BASE10_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE10_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_PEAK_UNITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_PEAK_UNITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TASK_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property change_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchange_flag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_TIMEPHASED_DATARow
            Get
                Return CType(Me.Rows(index),MSP_TIMEPHASED_DATARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddMSP_TIMEPHASED_DATARow(ByVal row As MSP_TIMEPHASED_DATARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMSP_TIMEPHASED_DATARow( _
                    ByVal PROJ_ID As Integer,  _
                    ByVal TASK_UID As Integer,  _
                    ByVal RES_UID As Integer,  _
                    ByVal PERIOD_ID As Integer,  _
                    ByVal TD_START As Date,  _
                    ByVal TD_FINISH As Date,  _
                    ByVal ASSN_WORK As Decimal,  _
                    ByVal ASSN_ACT_WORK As Decimal,  _
                    ByVal ASSN_COST As Decimal,  _
                    ByVal ASSN_ACT_COST As Decimal,  _
                    ByVal ASSN_BASE_WORK As Decimal,  _
                    ByVal ASSN_BASE1_WORK As Decimal,  _
                    ByVal ASSN_BASE2_WORK As Decimal,  _
                    ByVal ASSN_BASE3_WORK As Decimal,  _
                    ByVal ASSN_BASE4_WORK As Decimal,  _
                    ByVal ASSN_BASE5_WORK As Decimal,  _
                    ByVal ASSN_BASE6_WORK As Decimal,  _
                    ByVal ASSN_BASE7_WORK As Decimal,  _
                    ByVal ASSN_BASE8_WORK As Decimal,  _
                    ByVal ASSN_BASE9_WORK As Decimal,  _
                    ByVal ASSN_BASE10_WORK As Decimal,  _
                    ByVal ASSN_BASE_COST As Decimal,  _
                    ByVal ASSN_BASE1_COST As Decimal,  _
                    ByVal ASSN_BASE2_COST As Decimal,  _
                    ByVal ASSN_BASE3_COST As Decimal,  _
                    ByVal ASSN_BASE4_COST As Decimal,  _
                    ByVal ASSN_BASE5_COST As Decimal,  _
                    ByVal ASSN_BASE6_COST As Decimal,  _
                    ByVal ASSN_BASE7_COST As Decimal,  _
                    ByVal ASSN_BASE8_COST As Decimal,  _
                    ByVal ASSN_BASE9_COST As Decimal,  _
                    ByVal ASSN_BASE10_COST As Decimal,  _
                    ByVal ASSN_PEAK_UNITS As Decimal,  _
                    ByVal ASSN_GUID As String,  _
                    ByVal TASK_GUID As String,  _
                    ByVal RES_GUID As String,  _
                    ByVal change_flag As Boolean) As MSP_TIMEPHASED_DATARow
            Dim rowMSP_TIMEPHASED_DATARow As MSP_TIMEPHASED_DATARow = CType(Me.NewRow,MSP_TIMEPHASED_DATARow)
            Dim columnValuesArray() As Object = New Object() {PROJ_ID, TASK_UID, RES_UID, PERIOD_ID, TD_START, TD_FINISH, ASSN_WORK, ASSN_ACT_WORK, ASSN_COST, ASSN_ACT_COST, ASSN_BASE_WORK, ASSN_BASE1_WORK, ASSN_BASE2_WORK, ASSN_BASE3_WORK, ASSN_BASE4_WORK, ASSN_BASE5_WORK, ASSN_BASE6_WORK, ASSN_BASE7_WORK, ASSN_BASE8_WORK, ASSN_BASE9_WORK, ASSN_BASE10_WORK, ASSN_BASE_COST, ASSN_BASE1_COST, ASSN_BASE2_COST, ASSN_BASE3_COST, ASSN_BASE4_COST, ASSN_BASE5_COST, ASSN_BASE6_COST, ASSN_BASE7_COST, ASSN_BASE8_COST, ASSN_BASE9_COST, ASSN_BASE10_COST, ASSN_PEAK_UNITS, ASSN_GUID, TASK_GUID, RES_GUID, change_flag}
            rowMSP_TIMEPHASED_DATARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_TIMEPHASED_DATARow)
            Return rowMSP_TIMEPHASED_DATARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByTD_STARTTD_FINISHASSN_GUID(ByVal TD_START As Date, ByVal TD_FINISH As Date, ByVal ASSN_GUID As String) As MSP_TIMEPHASED_DATARow
            Return CType(Me.Rows.Find(New Object() {TD_START, TD_FINISH, ASSN_GUID}),MSP_TIMEPHASED_DATARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_TIMEPHASED_DATADataTable = CType(MyBase.Clone,MSP_TIMEPHASED_DATADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_TIMEPHASED_DATADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPROJ_ID = MyBase.Columns("PROJ_ID")
            Me.columnTASK_UID = MyBase.Columns("TASK_UID")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnPERIOD_ID = MyBase.Columns("PERIOD_ID")
            Me.columnTD_START = MyBase.Columns("TD_START")
            Me.columnTD_FINISH = MyBase.Columns("TD_FINISH")
            Me.columnASSN_WORK = MyBase.Columns("ASSN_WORK")
            Me.columnASSN_ACT_WORK = MyBase.Columns("ASSN_ACT_WORK")
            Me.columnASSN_COST = MyBase.Columns("ASSN_COST")
            Me.columnASSN_ACT_COST = MyBase.Columns("ASSN_ACT_COST")
            Me.columnASSN_BASE_WORK = MyBase.Columns("ASSN_BASE_WORK")
            Me.columnASSN_BASE1_WORK = MyBase.Columns("ASSN_BASE1_WORK")
            Me.columnASSN_BASE2_WORK = MyBase.Columns("ASSN_BASE2_WORK")
            Me.columnASSN_BASE3_WORK = MyBase.Columns("ASSN_BASE3_WORK")
            Me.columnASSN_BASE4_WORK = MyBase.Columns("ASSN_BASE4_WORK")
            Me.columnASSN_BASE5_WORK = MyBase.Columns("ASSN_BASE5_WORK")
            Me.columnASSN_BASE6_WORK = MyBase.Columns("ASSN_BASE6_WORK")
            Me.columnASSN_BASE7_WORK = MyBase.Columns("ASSN_BASE7_WORK")
            Me.columnASSN_BASE8_WORK = MyBase.Columns("ASSN_BASE8_WORK")
            Me.columnASSN_BASE9_WORK = MyBase.Columns("ASSN_BASE9_WORK")
            Me.columnASSN_BASE10_WORK = MyBase.Columns("ASSN_BASE10_WORK")
            Me.columnASSN_BASE_COST = MyBase.Columns("ASSN_BASE_COST")
            Me.columnASSN_BASE1_COST = MyBase.Columns("ASSN_BASE1_COST")
            Me.columnASSN_BASE2_COST = MyBase.Columns("ASSN_BASE2_COST")
            Me.columnASSN_BASE3_COST = MyBase.Columns("ASSN_BASE3_COST")
            Me.columnASSN_BASE4_COST = MyBase.Columns("ASSN_BASE4_COST")
            Me.columnASSN_BASE5_COST = MyBase.Columns("ASSN_BASE5_COST")
            Me.columnASSN_BASE6_COST = MyBase.Columns("ASSN_BASE6_COST")
            Me.columnASSN_BASE7_COST = MyBase.Columns("ASSN_BASE7_COST")
            Me.columnASSN_BASE8_COST = MyBase.Columns("ASSN_BASE8_COST")
            Me.columnASSN_BASE9_COST = MyBase.Columns("ASSN_BASE9_COST")
            Me.columnASSN_BASE10_COST = MyBase.Columns("ASSN_BASE10_COST")
            Me.columnASSN_PEAK_UNITS = MyBase.Columns("ASSN_PEAK_UNITS")
            Me.columnASSN_GUID = MyBase.Columns("ASSN_GUID")
            Me.columnTASK_GUID = MyBase.Columns("TASK_GUID")
            Me.columnRES_GUID = MyBase.Columns("RES_GUID")
            Me.columnchange_flag = MyBase.Columns("change_flag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPROJ_ID = New Global.System.Data.DataColumn("PROJ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_ID)
            Me.columnTASK_UID = New Global.System.Data.DataColumn("TASK_UID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_UID)
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnPERIOD_ID = New Global.System.Data.DataColumn("PERIOD_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIOD_ID)
            Me.columnTD_START = New Global.System.Data.DataColumn("TD_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTD_START)
            Me.columnTD_FINISH = New Global.System.Data.DataColumn("TD_FINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTD_FINISH)
            Me.columnASSN_WORK = New Global.System.Data.DataColumn("ASSN_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_WORK)
            Me.columnASSN_ACT_WORK = New Global.System.Data.DataColumn("ASSN_ACT_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_WORK)
            Me.columnASSN_COST = New Global.System.Data.DataColumn("ASSN_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_COST)
            Me.columnASSN_ACT_COST = New Global.System.Data.DataColumn("ASSN_ACT_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_ACT_COST)
            Me.columnASSN_BASE_WORK = New Global.System.Data.DataColumn("ASSN_BASE_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE_WORK)
            Me.columnASSN_BASE1_WORK = New Global.System.Data.DataColumn("ASSN_BASE1_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE1_WORK)
            Me.columnASSN_BASE2_WORK = New Global.System.Data.DataColumn("ASSN_BASE2_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE2_WORK)
            Me.columnASSN_BASE3_WORK = New Global.System.Data.DataColumn("ASSN_BASE3_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE3_WORK)
            Me.columnASSN_BASE4_WORK = New Global.System.Data.DataColumn("ASSN_BASE4_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE4_WORK)
            Me.columnASSN_BASE5_WORK = New Global.System.Data.DataColumn("ASSN_BASE5_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE5_WORK)
            Me.columnASSN_BASE6_WORK = New Global.System.Data.DataColumn("ASSN_BASE6_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE6_WORK)
            Me.columnASSN_BASE7_WORK = New Global.System.Data.DataColumn("ASSN_BASE7_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE7_WORK)
            Me.columnASSN_BASE8_WORK = New Global.System.Data.DataColumn("ASSN_BASE8_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE8_WORK)
            Me.columnASSN_BASE9_WORK = New Global.System.Data.DataColumn("ASSN_BASE9_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE9_WORK)
            Me.columnASSN_BASE10_WORK = New Global.System.Data.DataColumn("ASSN_BASE10_WORK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE10_WORK)
            Me.columnASSN_BASE_COST = New Global.System.Data.DataColumn("ASSN_BASE_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE_COST)
            Me.columnASSN_BASE1_COST = New Global.System.Data.DataColumn("ASSN_BASE1_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE1_COST)
            Me.columnASSN_BASE2_COST = New Global.System.Data.DataColumn("ASSN_BASE2_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE2_COST)
            Me.columnASSN_BASE3_COST = New Global.System.Data.DataColumn("ASSN_BASE3_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE3_COST)
            Me.columnASSN_BASE4_COST = New Global.System.Data.DataColumn("ASSN_BASE4_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE4_COST)
            Me.columnASSN_BASE5_COST = New Global.System.Data.DataColumn("ASSN_BASE5_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE5_COST)
            Me.columnASSN_BASE6_COST = New Global.System.Data.DataColumn("ASSN_BASE6_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE6_COST)
            Me.columnASSN_BASE7_COST = New Global.System.Data.DataColumn("ASSN_BASE7_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE7_COST)
            Me.columnASSN_BASE8_COST = New Global.System.Data.DataColumn("ASSN_BASE8_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE8_COST)
            Me.columnASSN_BASE9_COST = New Global.System.Data.DataColumn("ASSN_BASE9_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE9_COST)
            Me.columnASSN_BASE10_COST = New Global.System.Data.DataColumn("ASSN_BASE10_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_BASE10_COST)
            Me.columnASSN_PEAK_UNITS = New Global.System.Data.DataColumn("ASSN_PEAK_UNITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_PEAK_UNITS)
            Me.columnASSN_GUID = New Global.System.Data.DataColumn("ASSN_GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSN_GUID)
            Me.columnTASK_GUID = New Global.System.Data.DataColumn("TASK_GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASK_GUID)
            Me.columnRES_GUID = New Global.System.Data.DataColumn("RES_GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_GUID)
            Me.columnchange_flag = New Global.System.Data.DataColumn("change_flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchange_flag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTD_START, Me.columnTD_FINISH, Me.columnASSN_GUID}, true))
            Me.columnPROJ_ID.AllowDBNull = false
            Me.columnTASK_UID.AllowDBNull = false
            Me.columnRES_UID.AllowDBNull = false
            Me.columnTD_START.AllowDBNull = false
            Me.columnTD_FINISH.AllowDBNull = false
            Me.columnASSN_GUID.AllowDBNull = false
            Me.columnASSN_GUID.MaxLength = 50
            Me.columnTASK_GUID.AllowDBNull = false
            Me.columnTASK_GUID.MaxLength = 50
            Me.columnRES_GUID.AllowDBNull = false
            Me.columnRES_GUID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMSP_TIMEPHASED_DATARow() As MSP_TIMEPHASED_DATARow
            Return CType(Me.NewRow,MSP_TIMEPHASED_DATARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_TIMEPHASED_DATARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_TIMEPHASED_DATARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_TIMEPHASED_DATARowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_TIMEPHASED_DATARowChanged(Me, New MSP_TIMEPHASED_DATARowChangeEvent(CType(e.Row,MSP_TIMEPHASED_DATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_TIMEPHASED_DATARowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_TIMEPHASED_DATARowChanging(Me, New MSP_TIMEPHASED_DATARowChangeEvent(CType(e.Row,MSP_TIMEPHASED_DATARow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
