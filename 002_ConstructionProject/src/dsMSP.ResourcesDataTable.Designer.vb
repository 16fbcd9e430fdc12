Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MSP_RESOURCESDataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_RESOURCESRow)
        
        Private columnPROJ_ID As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnRES_GUID As Global.System.Data.DataColumn
        
        Private columnRES_ID As Global.System.Data.DataColumn
        
        Private columnRES_NAME As Global.System.Data.DataColumn
        
        Private columnRES_RTYPE As Global.System.Data.DataColumn
        
        Private columnchange_flag As Global.System.Data.DataColumn
        
        Private columnRES_CODE As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE1_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE2_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE3_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE4_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE5_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE6_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE7_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE8_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE9_GUID As Global.System.Data.DataColumn
        
        Private columnRES_OUTLINECODE10_GUID As Global.System.Data.DataColumn
        
        Private columnRES_STANDARD_RATE As Global.System.Data.DataColumn
        
        Private columnRES_OVERTIME_RATE As Global.System.Data.DataColumn
        
        Private columnRES_COST_PER_USE As Global.System.Data.DataColumn
        
        Private columnRES_EMAIL_ADDRESS As Global.System.Data.DataColumn
        
        Private columnRES_MATERIAL_LABEL As Global.System.Data.DataColumn
        
        Private columnRES_GROUP As Global.System.Data.DataColumn
        
        Private columnRES_MAX_UNITS As Global.System.Data.DataColumn
        
        Private columnRES_BOOKING_TYPE As Global.System.Data.DataColumn
        
        Private columnRES_CANLEVEL As Global.System.Data.DataColumn
        
        Private columnRES_HYPERLINK As Global.System.Data.DataColumn
        
        Private columnRES_HYPERLINK_HREF As Global.System.Data.DataColumn
        
        Private columnRES_NTACCOUNT As Global.System.Data.DataColumn
        
        Private columnRES_IS_GENERIC As Global.System.Data.DataColumn
        
        Private columnRES_IS_TEAM As Global.System.Data.DataColumn
        
        Private columnRES_BASE_CALENDAR As Global.System.Data.DataColumn
        
        Private columnRES_COST_CENTER As Global.System.Data.DataColumn
        
        Private columnRES_WORK As Global.System.Data.DataColumn
        
        Private columnRES_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnRES_REM_WORK As Global.System.Data.DataColumn
        
        Private columnRES_ACT_COST As Global.System.Data.DataColumn
        
        Private columnRES_ACT_OVERTIME_COST As Global.System.Data.DataColumn
        
        Private columnRES_ACT_OVERTIME_WORK As Global.System.Data.DataColumn
        
        Private columnRES_COST_VARIANCE As Global.System.Data.DataColumn
        
        Private columnRES_WORK_VARIANCE As Global.System.Data.DataColumn
        
        Private columnRES_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BCWP As Global.System.Data.DataColumn
        
        Private columnRES_BCWS As Global.System.Data.DataColumn
        
        Private columnRES_DUR1 As Global.System.Data.DataColumn
        
        Private columnRES_DUR2 As Global.System.Data.DataColumn
        
        Private columnRES_DUR3 As Global.System.Data.DataColumn
        
        Private columnRES_DUR4 As Global.System.Data.DataColumn
        
        Private columnRES_DUR5 As Global.System.Data.DataColumn
        
        Private columnRES_DUR6 As Global.System.Data.DataColumn
        
        Private columnRES_DUR7 As Global.System.Data.DataColumn
        
        Private columnRES_DUR8 As Global.System.Data.DataColumn
        
        Private columnRES_DUR9 As Global.System.Data.DataColumn
        
        Private columnRES_DUR10 As Global.System.Data.DataColumn
        
        Private columnRES_COST As Global.System.Data.DataColumn
        
        Private columnRES_COST1 As Global.System.Data.DataColumn
        
        Private columnRES_COST2 As Global.System.Data.DataColumn
        
        Private columnRES_COST3 As Global.System.Data.DataColumn
        
        Private columnRES_COST4 As Global.System.Data.DataColumn
        
        Private columnRES_COST5 As Global.System.Data.DataColumn
        
        Private columnRES_COST6 As Global.System.Data.DataColumn
        
        Private columnRES_COST7 As Global.System.Data.DataColumn
        
        Private columnRES_COST8 As Global.System.Data.DataColumn
        
        Private columnRES_COST9 As Global.System.Data.DataColumn
        
        Private columnRES_COST10 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG1 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG2 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG3 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG4 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG5 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG6 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG7 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG8 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG9 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG10 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG11 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG12 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG13 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG14 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG15 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG16 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG17 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG18 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG19 As Global.System.Data.DataColumn
        
        Private columnRES_FLAG20 As Global.System.Data.DataColumn
        
        Private columnRES_NUM1 As Global.System.Data.DataColumn
        
        Private columnRES_NUM2 As Global.System.Data.DataColumn
        
        Private columnRES_NUM3 As Global.System.Data.DataColumn
        
        Private columnRES_NUM4 As Global.System.Data.DataColumn
        
        Private columnRES_NUM5 As Global.System.Data.DataColumn
        
        Private columnRES_NUM6 As Global.System.Data.DataColumn
        
        Private columnRES_NUM7 As Global.System.Data.DataColumn
        
        Private columnRES_NUM8 As Global.System.Data.DataColumn
        
        Private columnRES_NUM9 As Global.System.Data.DataColumn
        
        Private columnRES_NUM10 As Global.System.Data.DataColumn
        
        Private columnRES_NUM11 As Global.System.Data.DataColumn
        
        Private columnRES_NUM12 As Global.System.Data.DataColumn
        
        Private columnRES_NUM13 As Global.System.Data.DataColumn
        
        Private columnRES_NUM14 As Global.System.Data.DataColumn
        
        Private columnRES_NUM15 As Global.System.Data.DataColumn
        
        Private columnRES_NUM16 As Global.System.Data.DataColumn
        
        Private columnRES_NUM17 As Global.System.Data.DataColumn
        
        Private columnRES_NUM18 As Global.System.Data.DataColumn
        
        Private columnRES_NUM19 As Global.System.Data.DataColumn
        
        Private columnRES_NUM20 As Global.System.Data.DataColumn
        
        Private columnRES_DATE1 As Global.System.Data.DataColumn
        
        Private columnRES_DATE2 As Global.System.Data.DataColumn
        
        Private columnRES_DATE3 As Global.System.Data.DataColumn
        
        Private columnRES_DATE4 As Global.System.Data.DataColumn
        
        Private columnRES_DATE5 As Global.System.Data.DataColumn
        
        Private columnRES_DATE6 As Global.System.Data.DataColumn
        
        Private columnRES_DATE7 As Global.System.Data.DataColumn
        
        Private columnRES_DATE8 As Global.System.Data.DataColumn
        
        Private columnRES_DATE9 As Global.System.Data.DataColumn
        
        Private columnRES_DATE10 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT1 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT2 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT3 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT4 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT5 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT6 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT7 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT8 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT9 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT10 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT11 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT12 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT13 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT14 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT15 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT16 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT17 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT18 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT19 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT20 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT21 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT22 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT23 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT24 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT25 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT26 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT27 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT28 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT29 As Global.System.Data.DataColumn
        
        Private columnRES_TEXT30 As Global.System.Data.DataColumn
        
        Private columnRES_BASE_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE1_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE2_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE3_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE4_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE5_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE6_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE7_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE8_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE9_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE10_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE1_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE2_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE3_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE4_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE5_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE6_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE7_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE8_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE9_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE10_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE1_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE2_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE3_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE4_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE5_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE6_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE7_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE8_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE9_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE10_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnRES_BASE_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE1_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE2_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE3_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE4_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE5_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE6_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE7_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE8_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE9_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnRES_BASE10_BUDGET_COST As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_RESOURCES"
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
        Public ReadOnly Property PROJ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_UID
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
        Public ReadOnly Property RES_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_RTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_RTYPE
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE1_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE1_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE2_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE2_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE3_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE3_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE4_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE4_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE5_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE5_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE6_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE6_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE7_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE7_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE8_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE8_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE9_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE9_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OUTLINECODE10_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OUTLINECODE10_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_STANDARD_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_STANDARD_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_OVERTIME_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_OVERTIME_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_COST_PER_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_PER_USE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_EMAIL_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_EMAIL_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_MATERIAL_LABELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_MATERIAL_LABEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_GROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_MAX_UNITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_MAX_UNITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_BOOKING_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BOOKING_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_CANLEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_CANLEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_HYPERLINKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HYPERLINK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_HYPERLINK_HREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HYPERLINK_HREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_NTACCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_NTACCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_IS_GENERICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_IS_GENERIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_IS_TEAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_IS_TEAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_BASE_CALENDARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BASE_CALENDAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_COST_CENTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_CENTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_ACT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_REM_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_REM_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_ACT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_ACT_OVERTIME_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_OVERTIME_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_ACT_OVERTIME_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ACT_OVERTIME_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_COST_VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_VARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_WORK_VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_WORK_VARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_BUDGET_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BUDGET_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_BUDGET_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BUDGET_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_BCWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BCWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_BCWSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_BCWS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_DUR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DUR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_DUR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DUR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_DUR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DUR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_DUR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DUR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_DUR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DUR5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_DUR6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DUR6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_DUR7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DUR7
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_RESOURCESRowChanging As MSP_RESOURCESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_RESOURCESRowChanged As MSP_RESOURCESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_RESOURCESRowDeleting As MSP_RESOURCESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MSP_RESOURCESRowDeleted As MSP_RESOURCESRowChangeEventHandler
        
    End Class
    
End Class
