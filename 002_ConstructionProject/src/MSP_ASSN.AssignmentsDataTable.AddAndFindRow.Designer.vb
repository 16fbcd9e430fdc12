Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_ASSIGNMENTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_ASSIGNMENTSRow)
        
        Private columnASSN_BASE7_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE8_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE9_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BASE10_COST As Global.System.Data.DataColumn
        
        Private columnASSN_NOTES As Global.System.Data.DataColumn
        
        Private columnASSN_UNITS As Global.System.Data.DataColumn
        
        Private columnchange_flag As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_ASSIGNMENTSRowChanging As MSP_ASSIGNMENTSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_ASSIGNMENTSRowChanged As MSP_ASSIGNMENTSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_ASSIGNMENTSRowDeleting As MSP_ASSIGNMENTSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_ASSIGNMENTSRowDeleted As MSP_ASSIGNMENTSRowChangeEventHandler
        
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
        Public ReadOnly Property ASSN_NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_UNITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_UNITS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_ASSIGNMENTSRow
            Get
                Return CType(Me.Rows(index),MSP_ASSIGNMENTSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddMSP_ASSIGNMENTSRow(ByVal row As MSP_ASSIGNMENTSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMSP_ASSIGNMENTSRow( _
                    ByVal PROJ_ID As Integer,  _
                    ByVal TASK_UID As Integer,  _
                    ByVal RES_UID As Integer,  _
                    ByVal TASK_GUID As String,  _
                    ByVal RES_GUID As String,  _
                    ByVal ASSN_GUID As String,  _
                    ByVal ASSN_START_DATE As Date,  _
                    ByVal ASSN_FINISH_DATE As Date,  _
                    ByVal ASSN_WBS As String,  _
                    ByVal ASSN_TASK_NAME As String,  _
                    ByVal ASSN_SUMTASK_NAME As String,  _
                    ByVal ASSN_RES_NAME As String,  _
                    ByVal ASSN_OUTLINE_NUM As String,  _
                    ByVal ASSN_PCT_WORK_COMP As Short,  _
                    ByVal ASSN_ACT_START As Date,  _
                    ByVal ASSN_ACT_FINISH As Date,  _
                    ByVal ASSN_WORK As Decimal,  _
                    ByVal ASSN_ACT_WORK As Decimal,  _
                    ByVal ASSN_REM_WORK As Decimal,  _
                    ByVal ASSN_COST As Decimal,  _
                    ByVal ASSN_COST1 As Decimal,  _
                    ByVal ASSN_COST2 As Decimal,  _
                    ByVal ASSN_COST3 As Decimal,  _
                    ByVal ASSN_COST4 As Decimal,  _
                    ByVal ASSN_COST5 As Decimal,  _
                    ByVal ASSN_COST6 As Decimal,  _
                    ByVal ASSN_COST7 As Decimal,  _
                    ByVal ASSN_COST8 As Decimal,  _
                    ByVal ASSN_COST9 As Decimal,  _
                    ByVal ASSN_COST10 As Decimal,  _
                    ByVal ASSN_FLAG1 As Boolean,  _
                    ByVal ASSN_FLAG2 As Boolean,  _
                    ByVal ASSN_FLAG3 As Boolean,  _
                    ByVal ASSN_FLAG4 As Boolean,  _
                    ByVal ASSN_FLAG5 As Boolean,  _
                    ByVal ASSN_FLAG6 As Boolean,  _
                    ByVal ASSN_FLAG7 As Boolean,  _
                    ByVal ASSN_FLAG8 As Boolean,  _
                    ByVal ASSN_FLAG9 As Boolean,  _
                    ByVal ASSN_FLAG10 As Boolean,  _
                    ByVal ASSN_FLAG11 As Boolean,  _
                    ByVal ASSN_FLAG12 As Boolean,  _
                    ByVal ASSN_FLAG13 As Boolean,  _
                    ByVal ASSN_FLAG14 As Boolean,  _
                    ByVal ASSN_FLAG15 As Boolean,  _
                    ByVal ASSN_FLAG16 As Boolean,  _
                    ByVal ASSN_FLAG17 As Boolean,  _
                    ByVal ASSN_FLAG18 As Boolean,  _
                    ByVal ASSN_FLAG19 As Boolean,  _
                    ByVal ASSN_FLAG20 As Boolean,  _
                    ByVal ASSN_NUM1 As Decimal,  _
                    ByVal ASSN_NUM2 As Decimal,  _
                    ByVal ASSN_NUM3 As Decimal,  _
                    ByVal ASSN_NUM4 As Decimal,  _
                    ByVal ASSN_NUM5 As Decimal,  _
                    ByVal ASSN_NUM6 As Decimal,  _
                    ByVal ASSN_NUM7 As Decimal,  _
                    ByVal ASSN_NUM8 As Decimal,  _
                    ByVal ASSN_NUM9 As Decimal,  _
                    ByVal ASSN_NUM10 As Decimal,  _
                    ByVal ASSN_NUM11 As Decimal,  _
                    ByVal ASSN_NUM12 As Decimal,  _
                    ByVal ASSN_NUM13 As Decimal,  _
                    ByVal ASSN_NUM14 As Decimal,  _
                    ByVal ASSN_NUM15 As Decimal,  _
                    ByVal ASSN_NUM16 As Decimal,  _
                    ByVal ASSN_NUM17 As Decimal,  _
                    ByVal ASSN_NUM18 As Decimal,  _
                    ByVal ASSN_NUM19 As Decimal,  _
                    ByVal ASSN_NUM20 As Decimal,  _
                    ByVal ASSN_DATE1 As Date,  _
                    ByVal ASSN_DATE2 As Date,  _
                    ByVal ASSN_DATE3 As Date,  _
                    ByVal ASSN_DATE4 As Date,  _
                    ByVal ASSN_DATE5 As Date,  _
                    ByVal ASSN_DATE6 As Date,  _
                    ByVal ASSN_DATE7 As Date,  _
                    ByVal ASSN_DATE8 As Date,  _
                    ByVal ASSN_DATE9 As Date,  _
                    ByVal ASSN_DATE10 As Date,  _
                    ByVal ASSN_TEXT1 As String,  _
                    ByVal ASSN_TEXT2 As String,  _
                    ByVal ASSN_TEXT3 As String,  _
                    ByVal ASSN_TEXT4 As String,  _
                    ByVal ASSN_TEXT5 As String,  _
                    ByVal ASSN_TEXT6 As String,  _
                    ByVal ASSN_TEXT7 As String,  _
                    ByVal ASSN_TEXT8 As String,  _
                    ByVal ASSN_TEXT9 As String,  _
                    ByVal ASSN_TEXT10 As String,  _
                    ByVal ASSN_TEXT11 As String,  _
                    ByVal ASSN_TEXT12 As String,  _
                    ByVal ASSN_TEXT13 As String,  _
                    ByVal ASSN_TEXT14 As String,  _
                    ByVal ASSN_TEXT15 As String,  _
                    ByVal ASSN_TEXT16 As String,  _
                    ByVal ASSN_TEXT17 As String,  _
                    ByVal ASSN_TEXT18 As String,  _
                    ByVal ASSN_TEXT19 As String,  _
                    ByVal ASSN_TEXT20 As String,  _
                    ByVal ASSN_TEXT21 As String,  _
                    ByVal ASSN_TEXT22 As String,  _
                    ByVal ASSN_TEXT23 As String,  _
                    ByVal ASSN_TEXT24 As String,  _
                    ByVal ASSN_TEXT25 As String,  _
                    ByVal ASSN_TEXT26 As String,  _
                    ByVal ASSN_TEXT27 As String,  _
                    ByVal ASSN_TEXT28 As String,  _
                    ByVal ASSN_TEXT29 As String,  _
                    ByVal ASSN_TEXT30 As String,  _
                    ByVal ASSN_BASE_START As Date,  _
                    ByVal ASSN_BASE_FINISH As Date,  _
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
                    ByVal ASSN_NOTES As String,  _
                    ByVal ASSN_UNITS As Decimal,  _
                    ByVal change_flag As Boolean) As MSP_ASSIGNMENTSRow
            Dim rowMSP_ASSIGNMENTSRow As MSP_ASSIGNMENTSRow = CType(Me.NewRow,MSP_ASSIGNMENTSRow)
            Dim columnValuesArray() As Object = New Object() {PROJ_ID, TASK_UID, RES_UID, TASK_GUID, RES_GUID, ASSN_GUID, ASSN_START_DATE, ASSN_FINISH_DATE, ASSN_WBS, ASSN_TASK_NAME, ASSN_SUMTASK_NAME, ASSN_RES_NAME, ASSN_OUTLINE_NUM, ASSN_PCT_WORK_COMP, ASSN_ACT_START, ASSN_ACT_FINISH, ASSN_WORK, ASSN_ACT_WORK, ASSN_REM_WORK, ASSN_COST, ASSN_COST1, ASSN_COST2, ASSN_COST3, ASSN_COST4, ASSN_COST5, ASSN_COST6, ASSN_COST7, ASSN_COST8, ASSN_COST9, ASSN_COST10, ASSN_FLAG1, ASSN_FLAG2, ASSN_FLAG3, ASSN_FLAG4, ASSN_FLAG5, ASSN_FLAG6, ASSN_FLAG7, ASSN_FLAG8, ASSN_FLAG9, ASSN_FLAG10, ASSN_FLAG11, ASSN_FLAG12, ASSN_FLAG13, ASSN_FLAG14, ASSN_FLAG15, ASSN_FLAG16, ASSN_FLAG17, ASSN_FLAG18, ASSN_FLAG19, ASSN_FLAG20, ASSN_NUM1, ASSN_NUM2, ASSN_NUM3, ASSN_NUM4, ASSN_NUM5, ASSN_NUM6, ASSN_NUM7, ASSN_NUM8, ASSN_NUM9, ASSN_NUM10, ASSN_NUM11, ASSN_NUM12, ASSN_NUM13, ASSN_NUM14, ASSN_NUM15, ASSN_NUM16, ASSN_NUM17, ASSN_NUM18, ASSN_NUM19, ASSN_NUM20, ASSN_DATE1, ASSN_DATE2, ASSN_DATE3, ASSN_DATE4, ASSN_DATE5, ASSN_DATE6, ASSN_DATE7, ASSN_DATE8, ASSN_DATE9, ASSN_DATE10, ASSN_TEXT1, ASSN_TEXT2, ASSN_TEXT3, ASSN_TEXT4, ASSN_TEXT5, ASSN_TEXT6, ASSN_TEXT7, ASSN_TEXT8, ASSN_TEXT9, ASSN_TEXT10, ASSN_TEXT11, ASSN_TEXT12, ASSN_TEXT13, ASSN_TEXT14, ASSN_TEXT15, ASSN_TEXT16, ASSN_TEXT17, ASSN_TEXT18, ASSN_TEXT19, ASSN_TEXT20, ASSN_TEXT21, ASSN_TEXT22, ASSN_TEXT23, ASSN_TEXT24, ASSN_TEXT25, ASSN_TEXT26, ASSN_TEXT27, ASSN_TEXT28, ASSN_TEXT29, ASSN_TEXT30, ASSN_BASE_START, ASSN_BASE_FINISH, ASSN_BASE_WORK, ASSN_BASE1_WORK, ASSN_BASE2_WORK, ASSN_BASE3_WORK, ASSN_BASE4_WORK, ASSN_BASE5_WORK, ASSN_BASE6_WORK, ASSN_BASE7_WORK, ASSN_BASE8_WORK, ASSN_BASE9_WORK, ASSN_BASE10_WORK, ASSN_BASE_COST, ASSN_BASE1_COST, ASSN_BASE2_COST, ASSN_BASE3_COST, ASSN_BASE4_COST, ASSN_BASE5_COST, ASSN_BASE6_COST, ASSN_BASE7_COST, ASSN_BASE8_COST, ASSN_BASE9_COST, ASSN_BASE10_COST, ASSN_NOTES, ASSN_UNITS, change_flag}
            rowMSP_ASSIGNMENTSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_ASSIGNMENTSRow)
            Return rowMSP_ASSIGNMENTSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByASSN_GUID(ByVal ASSN_GUID As String) As MSP_ASSIGNMENTSRow
            Return CType(Me.Rows.Find(New Object() {ASSN_GUID}),MSP_ASSIGNMENTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_ASSIGNMENTSDataTable = CType(MyBase.Clone,MSP_ASSIGNMENTSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_ASSIGNMENTSDataTable()
        End Function
        
    End Class
    
End Class
