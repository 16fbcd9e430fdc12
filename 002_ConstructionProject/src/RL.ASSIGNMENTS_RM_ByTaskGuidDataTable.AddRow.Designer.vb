Option Strict Off
Option Explicit On

Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ASSIGNMENTS_RM_ByTaskGuidDataTable
        Inherits Global.System.Data.TypedTableBase(Of ASSIGNMENTS_RM_ByTaskGuidRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_TEXT20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_BASE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE_START
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_BASE_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE_FINISH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_BASE_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE_WORK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_BASE_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_BASE_COST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NOTES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ASSN_UNITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_UNITS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property change_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchange_flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PROJ_ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_ID1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RES_UID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_UID1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RES_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_GUID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RES_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RES_RTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_RTYPE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property change_flag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnchange_flag1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ASSIGNMENTS_RM_ByTaskGuidRow
            Get
                Return CType(Me.Rows(index), ASSIGNMENTS_RM_ByTaskGuidRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddASSIGNMENTS_RM_ByTaskGuidRow(ByVal row As ASSIGNMENTS_RM_ByTaskGuidRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddASSIGNMENTS_RM_ByTaskGuidRow( _
                    ByVal PROJ_ID As Integer, _
                    ByVal TASK_UID As Integer, _
                    ByVal RES_UID As Integer, _
                    ByVal ASSN_GUID As String, _
                    ByVal ASSN_START_DATE As Date, _
                    ByVal ASSN_FINISH_DATE As Date, _
                    ByVal ASSN_WBS As String, _
                    ByVal ASSN_TASK_NAME As String, _
                    ByVal ASSN_SUMTASK_NAME As String, _
                    ByVal ASSN_RES_NAME As String, _
                    ByVal ASSN_OUTLINE_NUM As String, _
                    ByVal ASSN_PCT_WORK_COMP As Short, _
                    ByVal ASSN_ACT_START As Date, _
                    ByVal ASSN_ACT_FINISH As Date, _
                    ByVal ASSN_WORK As Decimal, _
                    ByVal ASSN_ACT_WORK As Decimal, _
                    ByVal ASSN_REM_WORK As Decimal, _
                    ByVal ASSN_COST As Decimal, _
                    ByVal ASSN_COST1 As Decimal, _
                    ByVal ASSN_COST2 As Decimal, _
                    ByVal ASSN_COST3 As Decimal, _
                    ByVal ASSN_COST4 As Decimal, _
                    ByVal ASSN_COST5 As Decimal, _
                    ByVal ASSN_COST6 As Decimal, _
                    ByVal ASSN_COST7 As Decimal, _
                    ByVal ASSN_COST8 As Decimal, _
                    ByVal ASSN_COST9 As Decimal, _
                    ByVal ASSN_COST10 As Decimal, _
                    ByVal ASSN_FLAG1 As Boolean, _
                    ByVal ASSN_FLAG2 As Boolean, _
                    ByVal ASSN_FLAG3 As Boolean, _
                    ByVal ASSN_FLAG4 As Boolean, _
                    ByVal ASSN_FLAG5 As Boolean, _
                    ByVal ASSN_FLAG6 As Boolean, _
                    ByVal ASSN_FLAG7 As Boolean, _
                    ByVal ASSN_FLAG8 As Boolean, _
                    ByVal ASSN_FLAG9 As Boolean, _
                    ByVal ASSN_FLAG10 As Boolean, _
                    ByVal ASSN_NUM1 As Decimal, _
                    ByVal ASSN_NUM2 As Decimal, _
                    ByVal ASSN_NUM3 As Decimal, _
                    ByVal ASSN_NUM4 As Decimal, _
                    ByVal ASSN_NUM5 As Decimal, _
                    ByVal ASSN_NUM6 As Decimal, _
                    ByVal ASSN_NUM7 As Decimal, _
                    ByVal ASSN_NUM8 As Decimal, _
                    ByVal ASSN_NUM9 As Decimal, _
                    ByVal ASSN_NUM10 As Decimal, _
                    ByVal ASSN_NUM11 As Decimal, _
                    ByVal ASSN_NUM12 As Decimal, _
                    ByVal ASSN_NUM13 As Decimal, _
                    ByVal ASSN_NUM14 As Decimal, _
                    ByVal ASSN_NUM15 As Decimal, _
                    ByVal ASSN_NUM16 As Decimal, _
                    ByVal ASSN_NUM17 As Decimal, _
                    ByVal ASSN_NUM18 As Decimal, _
                    ByVal ASSN_NUM19 As Decimal, _
                    ByVal ASSN_NUM20 As Decimal, _
                    ByVal ASSN_DATE1 As Date, _
                    ByVal ASSN_DATE2 As Date, _
                    ByVal ASSN_DATE3 As Date, _
                    ByVal ASSN_DATE4 As Date, _
                    ByVal ASSN_DATE5 As Date, _
                    ByVal ASSN_DATE6 As Date, _
                    ByVal ASSN_DATE7 As Date, _
                    ByVal ASSN_DATE8 As Date, _
                    ByVal ASSN_DATE9 As Date, _
                    ByVal ASSN_DATE10 As Date, _
                    ByVal ASSN_TEXT1 As String, _
                    ByVal ASSN_TEXT2 As String, _
                    ByVal ASSN_TEXT3 As String, _
                    ByVal ASSN_TEXT4 As String, _
                    ByVal ASSN_TEXT5 As String, _
                    ByVal ASSN_TEXT6 As String, _
                    ByVal ASSN_TEXT7 As String, _
                    ByVal ASSN_TEXT8 As String, _
                    ByVal ASSN_TEXT9 As String, _
                    ByVal ASSN_TEXT10 As String, _
                    ByVal ASSN_TEXT11 As String, _
                    ByVal ASSN_TEXT12 As String, _
                    ByVal ASSN_TEXT13 As String, _
                    ByVal ASSN_TEXT14 As String, _
                    ByVal ASSN_TEXT15 As String, _
                    ByVal ASSN_TEXT16 As String, _
                    ByVal ASSN_TEXT17 As String, _
                    ByVal ASSN_TEXT18 As String, _
                    ByVal ASSN_TEXT19 As String, _
                    ByVal ASSN_TEXT20 As String, _
                    ByVal ASSN_BASE_START As Date, _
                    ByVal ASSN_BASE_FINISH As Date, _
                    ByVal ASSN_BASE_WORK As Decimal, _
                    ByVal ASSN_BASE_COST As Decimal, _
                    ByVal ASSN_NOTES As String, _
                    ByVal ASSN_UNITS As Decimal, _
                    ByVal change_flag As Boolean, _
                    ByVal PROJ_ID1 As Integer, _
                    ByVal RES_UID1 As Integer, _
                    ByVal RES_GUID As String, _
                    ByVal RES_ID As Integer, _
                    ByVal RES_NAME As String, _
                    ByVal RES_RTYPE As Short, _
                    ByVal change_flag1 As Boolean) As ASSIGNMENTS_RM_ByTaskGuidRow
            Dim rowASSIGNMENTS_RM_ByTaskGuidRow As ASSIGNMENTS_RM_ByTaskGuidRow = CType(Me.NewRow, ASSIGNMENTS_RM_ByTaskGuidRow)
            Dim columnValuesArray() As Object = New Object() {PROJ_ID, TASK_UID, RES_UID, ASSN_GUID, ASSN_START_DATE, ASSN_FINISH_DATE, ASSN_WBS, ASSN_TASK_NAME, ASSN_SUMTASK_NAME, ASSN_RES_NAME, ASSN_OUTLINE_NUM, ASSN_PCT_WORK_COMP, ASSN_ACT_START, ASSN_ACT_FINISH, ASSN_WORK, ASSN_ACT_WORK, ASSN_REM_WORK, ASSN_COST, ASSN_COST1, ASSN_COST2, ASSN_COST3, ASSN_COST4, ASSN_COST5, ASSN_COST6, ASSN_COST7, ASSN_COST8, ASSN_COST9, ASSN_COST10, ASSN_FLAG1, ASSN_FLAG2, ASSN_FLAG3, ASSN_FLAG4, ASSN_FLAG5, ASSN_FLAG6, ASSN_FLAG7, ASSN_FLAG8, ASSN_FLAG9, ASSN_FLAG10, ASSN_NUM1, ASSN_NUM2, ASSN_NUM3, ASSN_NUM4, ASSN_NUM5, ASSN_NUM6, ASSN_NUM7, ASSN_NUM8, ASSN_NUM9, ASSN_NUM10, ASSN_NUM11, ASSN_NUM12, ASSN_NUM13, ASSN_NUM14, ASSN_NUM15, ASSN_NUM16, ASSN_NUM17, ASSN_NUM18, ASSN_NUM19, ASSN_NUM20, ASSN_DATE1, ASSN_DATE2, ASSN_DATE3, ASSN_DATE4, ASSN_DATE5, ASSN_DATE6, ASSN_DATE7, ASSN_DATE8, ASSN_DATE9, ASSN_DATE10, ASSN_TEXT1, ASSN_TEXT2, ASSN_TEXT3, ASSN_TEXT4, ASSN_TEXT5, ASSN_TEXT6, ASSN_TEXT7, ASSN_TEXT8, ASSN_TEXT9, ASSN_TEXT10, ASSN_TEXT11, ASSN_TEXT12, ASSN_TEXT13, ASSN_TEXT14, ASSN_TEXT15, ASSN_TEXT16, ASSN_TEXT17, ASSN_TEXT18, ASSN_TEXT19, ASSN_TEXT20, ASSN_BASE_START, ASSN_BASE_FINISH, ASSN_BASE_WORK, ASSN_BASE_COST, ASSN_NOTES, ASSN_UNITS, change_flag, PROJ_ID1, _
                        RES_UID1, RES_GUID, RES_ID, RES_NAME, RES_RTYPE, change_flag1}
            rowASSIGNMENTS_RM_ByTaskGuidRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowASSIGNMENTS_RM_ByTaskGuidRow)
            Return rowASSIGNMENTS_RM_ByTaskGuidRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByASSN_GUID(ByVal ASSN_GUID As String) As ASSIGNMENTS_RM_ByTaskGuidRow
            Return CType(Me.Rows.Find(New Object() {ASSN_GUID}), ASSIGNMENTS_RM_ByTaskGuidRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ASSIGNMENTS_RM_ByTaskGuidDataTable = CType(MyBase.Clone, ASSIGNMENTS_RM_ByTaskGuidDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ASSIGNMENTS_RM_ByTaskGuidDataTable()
        End Function

    End Class

End Class
