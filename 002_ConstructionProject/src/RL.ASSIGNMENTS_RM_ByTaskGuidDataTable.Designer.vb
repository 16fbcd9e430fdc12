Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ASSIGNMENTS_RM_ByTaskGuidDataTable
        Inherits Global.System.Data.TypedTableBase(Of ASSIGNMENTS_RM_ByTaskGuidRow)
        
        Private columnPROJ_ID As Global.System.Data.DataColumn
        
        Private columnTASK_UID As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnASSN_GUID As Global.System.Data.DataColumn
        
        Private columnASSN_START_DATE As Global.System.Data.DataColumn
        
        Private columnASSN_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnASSN_WBS As Global.System.Data.DataColumn
        
        Private columnASSN_TASK_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_SUMTASK_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_RES_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_OUTLINE_NUM As Global.System.Data.DataColumn
        
        Private columnASSN_PCT_WORK_COMP As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_START As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_FINISH As Global.System.Data.DataColumn
        
        Private columnASSN_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_REM_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_COST As Global.System.Data.DataColumn
        
        Private columnASSN_COST1 As Global.System.Data.DataColumn
        
        Private columnASSN_COST2 As Global.System.Data.DataColumn
        
        Private columnASSN_COST3 As Global.System.Data.DataColumn
        
        Private columnASSN_COST4 As Global.System.Data.DataColumn
        
        Private columnASSN_COST5 As Global.System.Data.DataColumn
        
        Private columnASSN_COST6 As Global.System.Data.DataColumn
        
        Private columnASSN_COST7 As Global.System.Data.DataColumn
        
        Private columnASSN_COST8 As Global.System.Data.DataColumn
        
        Private columnASSN_COST9 As Global.System.Data.DataColumn
        
        Private columnASSN_COST10 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG1 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG2 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG3 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG4 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG5 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG6 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG7 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG8 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG9 As Global.System.Data.DataColumn
        
        Private columnASSN_FLAG10 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM1 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM2 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM3 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM4 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM5 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM6 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM7 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM8 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM9 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM10 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM11 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM12 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM13 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM14 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM15 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM16 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM17 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM18 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM19 As Global.System.Data.DataColumn
        
        Private columnASSN_NUM20 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE1 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE2 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE3 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE4 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE5 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE6 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE7 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE8 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE9 As Global.System.Data.DataColumn
        
        Private columnASSN_DATE10 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT1 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT2 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT3 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT4 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT5 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT6 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT7 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT8 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT9 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT10 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT11 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT12 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT13 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT14 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT15 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT16 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT17 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT18 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT19 As Global.System.Data.DataColumn
        
        Private columnASSN_TEXT20 As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_START As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_FINISH As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_BASE_COST As Global.System.Data.DataColumn
        
        Private columnASSN_NOTES As Global.System.Data.DataColumn
        
        Private columnASSN_UNITS As Global.System.Data.DataColumn
        
        Private columnchange_flag As Global.System.Data.DataColumn
        
        Private columnPROJ_ID1 As Global.System.Data.DataColumn
        
        Private columnRES_UID1 As Global.System.Data.DataColumn
        
        Private columnRES_GUID As Global.System.Data.DataColumn
        
        Private columnRES_ID As Global.System.Data.DataColumn
        
        Private columnRES_NAME As Global.System.Data.DataColumn
        
        Private columnRES_RTYPE As Global.System.Data.DataColumn
        
        Private columnchange_flag1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ASSIGNMENTS_RM_ByTaskGuid"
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
        Public ReadOnly Property TASK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASK_UID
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
        Public ReadOnly Property ASSN_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_START_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_START_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FINISH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FINISH_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_WBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_WBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_TASK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TASK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_SUMTASK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_SUMTASK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_RES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_RES_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_OUTLINE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_OUTLINE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_PCT_WORK_COMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_PCT_WORK_COMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_ACT_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_ACT_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_ACT_FINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_ACT_FINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_ACT_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_ACT_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_REM_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_REM_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_COST10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_COST10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_FLAG10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_FLAG10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_NUM20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_NUM20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_DATE10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_DATE10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_TEXT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_TEXT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_TEXT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSN_TEXT4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSN_TEXT4
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ASSIGNMENTS_RM_ByTaskGuidRowChanging As ASSIGNMENTS_RM_ByTaskGuidRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ASSIGNMENTS_RM_ByTaskGuidRowChanged As ASSIGNMENTS_RM_ByTaskGuidRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ASSIGNMENTS_RM_ByTaskGuidRowDeleting As ASSIGNMENTS_RM_ByTaskGuidRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ASSIGNMENTS_RM_ByTaskGuidRowDeleted As ASSIGNMENTS_RM_ByTaskGuidRowChangeEventHandler
        
    End Class
    
End Class
